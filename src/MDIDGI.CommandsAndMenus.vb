' Handles the main window's command bar, its menus and the Enter key in the search fields, for
' each tax type selected in Var_globales.TypeCD. Nearly every search field sends Enter to
' CommandBar_Click as a click on button 0, which runs the search. Choosing a commune in IRCommune
' switches the database connection and then clears the search through button 1. The recipient
' menus set Var_globales.DestinataireCD and reload the current screen. Timer1 is stopped while a
' command runs and is restarted with compteurTimer reset to 0, both on the normal exit and on the
' error exit.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIDGI
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The buttons form one control array, and GetIndex turns the sender into its position. The
	''' checks are separate Ifs rather than ElseIf, but each index and TypeCD pair matches at most
	''' one block. Index 2 behaves differently for each TypeCD. Any index that matches no block
	''' still clears lblInfo, hides button 6 and restores the cursor.
	''' </summary>
	Sub CommandBar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBar.Click
    Dim Index As Short = CommandBar.GetIndex (eventSender)
		
		' Stops Timer1 for the length of the command. Every way out, RelancerTimer or L0, enables
		' it again and resets compteurTimer.
		Timer1.Enabled = False

		' A run-time error jumps to L0. L0 enables button 2 again, so a failure inside an edit
		' cannot leave that button disabled.
		On Error GoTo L0
    ' Index 5 shows frmAbout modally. After the dialog closes, the shared cleanup still runs.
    If Index = 5 Then 'Notes de version
      frmAbout.ShowDialog()
		End If
		
		If Index = 0 Then  'Recherche
        ' UBound raises an error when TbHistoRech has never been dimensioned, so errors are
        ' ignored here. In that case IdRech keeps its previous value. If the upper bound is 3,
        ' IdRech becomes 4, the slot just after the last history entry.
        On Error Resume Next
        pctCacher.Visible = True
        IdRech = UBound(mdlDeclare.TbHistoRech, 1) + 1
        ' Puts the L0 handler back before the search, so errors raised by RechercheEntite are
        ' shown to the user.
        On Error GoTo L0
		RechercheEntite()
		End If
		
		' Index 1 empties the search fields and resets the navigator.
		' IRCommune_SelectedIndexChanged also triggers this after it switches database.
		If Index = 1 Then  'Vide
        ViderChampRech()
        initNavigateur()
		End If
		
		' Index 2 with a tax type needs a previous search to have filled lstEnreg. Without one,
		' the user sees a message and control jumps to RelancerTimer, which skips the lblInfo and
		' cursor cleanup. Button 2 stays disabled while the edit runs.
		If Index = 2 AndAlso Var_globales.TypeCD = "TF" Then
        If entiteTFRedevable.lstEnreg Is Nothing Then
          MsgBox("Vous devez effectuer une recherche")
          GoTo RelancerTimer
        End If
        CommandBar.Item((2)).Enabled = False
        EditerFicheRoleTF()
        CommandBar.Item((2)).Enabled = True
		End If
		
		If Index = 2 And Var_globales.TypeCD = "TH" Then
        If entiteTHRedevable.lstEnreg Is Nothing Then
          MsgBox("Vous devez effectuer une recherche")
          GoTo RelancerTimer
        End If
        CommandBar.Item((2)).Enabled = False
        ' When ChercherTbEntiteTHLV returns anything other than -1, the edit also depends on
        ' DORROREL_Util.AfficherTHLV. When it returns -1, the edit runs with False and no extra
        ' check.
        If ChercherTbEntiteTHLV("P5") <> -1 Then
          If DORROREL_Util.AfficherTHLV Then
            'Hors droit THLV intégral
            EditerFicheRoleTH(True)
          Else
            MsgBox("Vous n'avez pas accès à cette fonctionnalité ou il n'y a pas de données à consulter.", MsgBoxStyle.Information, "THLV")
          End If
        Else
          'Droit THLV intégral
          EditerFicheRoleTH(False)
        End If
        CommandBar.Item((2)).Enabled = True
		End If
		
		If Index = 2 And Var_globales.TypeCD = "TP" Then
        If entiteTPContribuable.lstEnreg Is Nothing Then
          MsgBox("Vous devez effectuer une recherche")
          GoTo RelancerTimer
        End If
        CommandBar.Item((2)).Enabled = False
        EditerFicheRoleTP(AFFICHER_CFE)
        CommandBar.Item((2)).Enabled = True
		End If
		
		' CAD is the only index 2 case with no search check. It opens frmEditCAD modally.
		If Index = 2 And Var_globales.TypeCD = "CAD" Then
        CommandBar.Item((2)).Enabled = False
        frmEditCAD.ShowDialog()
        CommandBar.Item((2)).Enabled = True
		End If

		'Public
		
		If Index = 2 And Var_globales.TypeCD = "PUB" Then
        If entitePUBRedevable.lstEnreg Is Nothing Then
          MsgBox("Vous devez effectuer une recherche")
          GoTo RelancerTimer
        End If
        CommandBar.Item((2)).Enabled = False
        CommandBar.Item((2)).Enabled = True
		End If

    If Index = 2 And Var_globales.TypeCD = "IR" Then
      If entiteIRRedevable.lstEnreg Is Nothing Then
        MsgBox("Vous devez effectuer une recherche")
        GoTo RelancerTimer
      End If
      CommandBar.Item((2)).Enabled = False
      EditerIR()
      CommandBar.Item((2)).Enabled = True
    End If
		
    ' Runs for every index that did not jump to RelancerTimer.
    lblInfo.Text = ""

    ' The return value of ShellExecute is ignored, so a missing PDF gives the user no message
    ' here.
    If Index = 4 Or Index = 3 Then
      ' Index 3 and 4 open the same manual, named after the tax type. For example, TypeCD "TF"
      ' opens MU_ZALMETRA_TF.pdf in the application folder.
      ShellExecute(Me.Handle.ToInt32, "open", My.Application.Info.DirectoryPath & "\MU_ZALMETRA_" & Var_globales.TypeCD & ".pdf", vbNullString, vbNullString, SW_SHOWNORMAL)
    End If
		
		' Button 6 is hidden after every command that ends normally, as it is at load.
		CommandBar.Item((6)).Visible = False
    lblInfo.Text = ""
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
' Early exits that need a search land here. Timer1 stays off in the designer.
RelancerTimer:
		If Not Me.DesignMode Then Timer1.Enabled = True
		compteurTimer = 0
		Exit Sub
		
' Restores the state the normal path would have left, then shows Err.Description. Code after the
' error line in the failing block does not run.
L0: 
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
		lblInfo.Text = ""
		CommandBar.Item((2)).Enabled = True
		MsgBox(Err.Description)
		If Not Me.DesignMode Then Timer1.Enabled = True
		compteurTimer = 0
		
	End Sub
	
  ''' <summary>
  ''' Enter (13) runs a search, just as a click on button 0 would. This method has no Handles
  ''' clause, so it runs only when something calls it.
  ''' </summary>
  Private Sub dnomlp_KeyPress(ByRef KeyAscii As Short)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

  End Sub

  Private Sub DNUPLA_KeyPress(ByRef KeyAscii As Short)
    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

  End Sub

  Private Sub CCOPRE_KeyPress(ByRef KeyAscii As Short)
    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

  End Sub

  Private Sub DNUPRO_KeyPress(ByRef KeyAscii As Short)
    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

  End Sub

  Private Sub Libelle_KeyPress(ByRef KeyAscii As Short)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

  End Sub

	
  ''' <summary>
  ''' Passing CommandBar.Item(0) as the sender makes GetIndex return 0, the search branch. KeyChar
  ''' is written back unchanged, and Handled is set only when the code is 0. Nothing here sets it to
  ''' 0, so Enter still reaches the control. The same pattern repeats in the KeyPress handlers
  ''' below.
  ''' </summary>
  Private Sub HCNT_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HCNT.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
  Private Sub IRCdi_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRCdi.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Does nothing when no item is selected. When cnn is Nothing, the selection switches the
	''' database. When a connection already exists, it only reloads the commune's street list.
	''' </summary>
	Private Sub IRCommune_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IRCommune.SelectedIndexChanged
    If IRCommune.SelectedIndex <> -1 Then
    If mdlDeclare.cnn Is Nothing Then
      Dim ComID, codeCommune, NomCommune As String

      ' L'identifiant commune est stoké dans un ListeBox (sa valeur est cachée à l'utilisateur)
      ComID = VB6.GetItemData(IRCommune, IRCommune.SelectedIndex)
      ' ItemData holds the hidden commune id. Formatting with "0####" pads the code to five
      ' digits, so 1234 becomes "01234". NumCommune is then the text after the department prefix.
      ' With DptCD "012" and code "01234", the prefix "01" is found at position 1, Mid starts at 1
      ' + 3 - 1 = 3, and NumCommune is "234".
      codeCommune = VB6.Format(RecupCodeCommune(ComID), "0####")
      ' tabCommune is keyed by the displayed commune name, not by the id.
      NomCommune = mdlDeclare.tabCommune(IRCommune.Text)

      ' Changer de base (vers la commune sélectionnée)
      If BD_ChangeConnection(codeCommune, NomCommune) = True Then
        ' Changement OK
        ' Recupération des informations sur la commune
        NumCommune = Mid(codeCommune, InStr(codeCommune, VB.Left(DptCD, 2)) + Len(DptCD) - 1)
        ' The navigator gets the new connection first, then button 1 clears the fields so that
        ' nothing from the previous commune remains.
        Navigateur.BD = cnn
        CommandBar_Click(CommandBar.Item(1), New System.EventArgs())
      Else
        ' If the switch fails, nothing else changes: no navigator update and no clearing.
        Exit Sub
      End If

    Else
      ' With an existing connection, only the street list for the selected name is reloaded.
      ChargeListeVoieCommuneIR(IRCommune.Text)
    End If
    End If
	End Sub

	
  Private Sub IRnsco_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRnsco.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
  Private Sub IRPrenom_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRPrenom.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Sets the form's starting position and starts Timer1 with a zero counter. It also hides
	''' button 6, which CommandBar_Click hides again after each command.
	''' </summary>
	Private Sub MDIDGI_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    IdRech = 0
    Me.Top = VB6.TwipsToPixelsY(40)
    Me.Left = 0

    Var_globales.nbConnexion = 0
    Var_globales.compteurTimer = 0
    If Not Me.DesignMode Then Timer1.Enabled = True
    Var_globales.compteurTimer = 0
    CommandBar.Item(6).Visible = False

	End Sub
	
  ''' <summary>
  ''' Keeps the form at a fixed size stored in twips, MDIDGI_Height by MDIDGI_Width. A maximize is
  ''' undone. The sizes are compared after converting pixels to twips, and any difference is reset.
  ''' </summary>
  Private Sub MDIDGI_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
    On Error Resume Next

    If Me.WindowState = System.Windows.Forms.FormWindowState.Maximized Then
      Me.WindowState = FormWindowState.Normal
    End If
    If VB6.PixelsToTwipsY(Me.Height) <> MDIDGI_Height Then
      Me.Height = VB6.TwipsToPixelsY(MDIDGI_Height)
    End If
    If VB6.PixelsToTwipsX(Me.Width) <> MDIDGI_Width Then
      Me.Width = VB6.TwipsToPixelsX(MDIDGI_Width)
    End If
	End Sub
	
  ''' <summary>
  ''' End stops the whole application at once, so closing this form ends the program.
  ''' </summary>
  Private Sub MDIDGI_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    On Error Resume Next
    BdADmin = Nothing
    End
  End Sub
	
	''' <summary>
	''' The trailing backslash of the application folder is removed before "\MUVISDGI.htm" is
	''' appended, so the path never has a double separator. Dir returns "" for a missing file, so
	''' the help opens only when the file exists.
	''' </summary>
	Private Sub mnuAide_Click()
		If Dir((IIf(VB.Right(My.Application.Info.DirectoryPath, 1) = "\", Mid(My.Application.Info.DirectoryPath, 1, Len(My.Application.Info.DirectoryPath) - 1), My.Application.Info.DirectoryPath) & "\MUVISDGI.htm")) <> "" Then
    HTML_OuvreDoc(My.Application.Info.DirectoryPath, "MUVISDGI.htm", "")
		End If
	End Sub

	''' <summary>
	''' The menu passes form number "6034" or "6035" to the shared opener.
	''' </summary>
	Sub mnu6034_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu6034.Click
		Ouvrir60346035("6034")
	End Sub
	
	Sub mnu6035_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu6035.Click
		Ouvrir60346035("6035")
	End Sub

	Sub mnuApropos_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuApropos.Click
		frmAbout.Show()
	End Sub
	
	
	''' <summary>
	''' Clears the check marks of all five recipient menus. Each recipient handler calls this first,
	''' so only its own item ends up checked.
	''' </summary>
	Private Sub initMenusInternes()
    mnuService.Checked = False
    mnuVille.Checked = False
    mnuColloc.Checked = False
    mnuDepart.Checked = False
    mnuRegion.Checked = False
	End Sub
	
	''' <summary>
	''' Rebuilds the screen currently shown, with its record number, so it reflects a new
	''' DestinataireCD.
	''' </summary>
	Private Sub reloadCurEcran()
    ChargeEcran(curNomEcran, curNumEnr)
	End Sub
	
	''' <summary>
	''' Recipient handlers follow one order: clear the checks, set DestinataireCD, check their own
	''' item, reload. The reload has to come last, because the screen is rebuilt from the new
	''' DestinataireCD.
	''' </summary>
	Sub mnuColloc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuColloc.Click
    initMenusInternes()
    Var_globales.DestinataireCD = "CGRP"

    mnuColloc.Checked = True

    reloadCurEcran()
	End Sub
	
	Sub mnuDepart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDepart.Click
    initMenusInternes()
    Var_globales.DestinataireCD = "DEPARTEMENT"

    mnuDepart.Checked = True

    reloadCurEcran()
	End Sub
	
	''' <summary>
	''' Only clears the checks. DestinataireCD keeps its previous value and no screen is reloaded.
	''' </summary>
	Sub mnuInterneSolmeVan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuInterneSolmeVan.Click
		initMenusInternes()
	End Sub

	Sub mnuInterneDGFiP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuInterneDGFiP.Click
		initMenusInternes()
	End Sub
	
	Sub mnuRegion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRegion.Click
    initMenusInternes()
    Var_globales.DestinataireCD = "REGION"

    mnuRegion.Checked = True

    reloadCurEcran()
	End Sub
	
	Sub mnuService_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuService.Click
    initMenusInternes()
    Var_globales.DestinataireCD = "SERVICE"

    mnuService.Checked = True

    reloadCurEcran()
	End Sub
	
	Sub mnuVille_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuVille.Click
    initMenusInternes()
    Var_globales.DestinataireCD = "COMMUNE"

    mnuVille.Checked = True

    reloadCurEcran()
	End Sub
	
	
	Private Sub ParcCCOPRE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ParcCCOPRE.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
	End Sub
	
	Private Sub ParcCCORIV_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ParcCCORIV.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub ParcCCOSEC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ParcCCOSEC.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub ParcDNUPLA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ParcDNUPLA.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then

      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Enter does not move focus, so Leave is called first. This formats DNUPRO before the search
	''' reads it.
	''' </summary>
	Private Sub ParcDNUPRO_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ParcDNUPRO.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      ParcDNUPRO_Leave(ParcDNUPRO, New System.EventArgs())
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Text longer than 6 characters gets a warning and is left as typed. When Leave is called from
	''' Enter, the search still runs afterwards with that raw text.
	''' </summary>
	Private Sub ParcDNUPRO_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ParcDNUPRO.Leave
    If Len(ParcDNUPRO.Text) > 6 Then
      MsgBox("Vous ne pouvez pas saisir plus de 6 caractères")
    Else
      ParcDNUPRO.Text = FormaterDNUPRO(ParcDNUPRO.Text)
    End If
  End Sub
	
	Private Sub ParcLibVoie_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ParcLibVoie.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      ParcLibVoie_Leave(ParcLibVoie, New System.EventArgs())
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
  ''' <summary>
  ''' Extracts the code between the last "(" and the final character. "AB (12)" has length 7 with
  ''' "(" at 4, so Mid takes 2 characters from position 5, giving "12". With no "(", atpos is 0 and
  ''' everything but the last character is taken. For text ending in "(", the length is -1, Mid
  ''' raises an error, and Resume Next leaves ParcCCORIV unchanged.
  ''' </summary>
  Private Sub ParcLibVoie_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ParcLibVoie.Leave
    On Error Resume Next
    Dim atpos As Short
    Dim cotes As String
    If ParcLibVoie.Text = "" Then
      ParcCCORIV.Text = ""
    Else
      atpos = InStrRev(ParcLibVoie.Text, "(")
      cotes = Mid(ParcLibVoie.Text, atpos + 1, Len(ParcLibVoie.Text) - atpos - 1)
      ParcCCORIV.Text = cotes
    End If
  End Sub
	
	Private Sub PDLCCOPRE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PDLCCOPRE.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then

      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PDLCCOSEC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PDLCCOSEC.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then

      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PDLdnupdl_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PDLdnupdl.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PDLDNUPLA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PDLDNUPLA.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Same order as ParcDNUPRO: format, then search.
	''' </summary>
	Private Sub PDLDNUPRO_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PDLDNUPRO.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      PDLDNUPRO_Leave(PDLDNUPRO, New System.EventArgs())
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Same 6-character rule as ParcDNUPRO_Leave.
	''' </summary>
	Private Sub PDLDNUPRO_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PDLDNUPRO.Leave
    If Len(PDLDNUPRO.Text) > 6 Then
      MsgBox("Vous ne pouvez pas saisir plus de 6 caractères")
    Else
      PDLDNUPRO.Text = FormaterDNUPRO(PDLDNUPRO.Text)
    End If
  End Sub
	
	Private Sub PropDNOMLP_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PropDNOMLP.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then

      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PropDNUPER_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PropDNUPER.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      ' Formats the field with FormaterDNUPER before the search reads it.
      PropDNUPER_Leave(PropDNUPER, New System.EventArgs())
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	''' <summary>
	''' Same 6-character limit, but this field is formatted with FormaterDNUPER rather than
	''' FormaterDNUPRO.
	''' </summary>
	Private Sub PropDNUPER_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PropDNUPER.Leave
    If Len(PropDNUPER.Text) > 6 Then
      MsgBox("Vous ne pouvez pas saisir plus de 6 caractères")
    Else
      PropDNUPER.Text = FormaterDNUPER(PropDNUPER.Text)
    End If
  End Sub
	
	Private Sub PropDNUPRO_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PropDNUPRO.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      PropDNUPRO_Leave(PropDNUPRO, New System.EventArgs())
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PropDNUPRO_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PropDNUPRO.Leave
    If Len(PropDNUPRO.Text) > 6 Then
      MsgBox("Vous ne pouvez pas saisir plus de 6 caractères")
    Else
      PropDNUPRO.Text = FormaterDNUPRO(PropDNUPRO.Text)
    End If
  End Sub
	
	Private Sub PUBbtq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUBbtq.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PUBCodVoie_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUBCodVoie.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PUBCommune_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUBCommune.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PUBNumVoie_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUBNumVoie.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PUBprenom_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUBprenom.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub PUBRedevable_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles PUBRedevable.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub IRbtq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRbtq.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub IRCodeVoie_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRCodeVoie.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub IRNumVoie_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRNumVoie.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
	
	Private Sub IRRedevable_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles IRRedevable.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

    If KeyAscii = 13 Then
      CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End If

    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub

  ''' <summary>
  ''' Hides the nine search frames. Resume Next lets each assignment run even if an earlier one
  ''' fails.
  ''' </summary>
  Public Sub CacherfrmRecherche()
    On Error Resume Next
    frmRechentiteProp.Visible = False
    frmRechentiteBati.Visible = False
    frmRechentiteParc.Visible = False
    frmRechentitePDL.Visible = False
    frmRechentiteVoie.Visible = False
    frmRechentiteTF.Visible = False
    frmRechentiteTH.Visible = False
    frmRechentiteTP.Visible = False
    frmRechentitePub.Visible = False
  End Sub

  ''' <summary>
  ''' In MODE_1024, both panels are adjusted with Frame1 brought to the front between the two calls.
  ''' </summary>
  Public Sub MajTousCtrlRecherche()
    If MODE_1024 Then
      MajCtrlRecherche(Me.pctRech)
      Frame1.BringToFront()
      MajCtrlRecherche(Me.pctHisto)
    End If

    ' The Stats button appears for CAD when a service database is paired with recipient SERVICE,
    ' or a non-service database with COMMUNE. Otherwise this method leaves button 3 as it was.
    If (Var_globales.TypeCD = "CAD") And ((Var_globales.BdService And Var_globales.DestinataireCD = "SERVICE") Or (Not Var_globales.BdService And Var_globales.DestinataireCD = "COMMUNE")) Then
      Me.cmdRechPlus(3).Text = "Stats"
      Me.ToolTip1.SetToolTip(Me.cmdRechPlus(3), "Fiches 6034/6035")
      Me.cmdRechPlus(3).Visible = True
      Me.cmdRechPlus(3).Tag = ("6034/6035")
    End If
  End Sub
End Class
