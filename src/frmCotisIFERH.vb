' A form that shows contribution data on three tabs and fills its fields from the memo records of
' MDIDGI.entiteTPCotisIFERH. On load, it sets input limits for the TP record codes P1 to P4, C1
' and C2. PostTraitement then loads the rates, the C1 record, and the P3 and P4 footer records,
' each field paired with its description. Next it shows the frame for the selected tab and blanks
' fields according to DestinataireCD. Every tab change reruns privGestionTPCFE, so fields blanked
' for the recipient stay blank.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCotisIFERH
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' tbInfo_SelectedIndexChanged compares tbInfo.SelectedIndex with each page's TabIndex, so a
	''' page's TabIndex must equal its position in tbInfo for its frame to show.
	''' </summary>
	Friend WithEvents TabIFERHtotal As System.Windows.Forms.TabPage
	Friend WithEvents TabIFERHdroitcommun As System.Windows.Forms.TabPage
	Friend WithEvents TabIFERHtotalzb As System.Windows.Forms.TabPage
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label

	'Blocage du redim de grille en cas de fonction
	Dim redimFait As Boolean

	'Init des libelles
    Private Sub frmCotisIFERH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Reset on every load, before being passed to each MajCtrlTexte call below.
		redimFait = False
		
		'Limite des zones de saisie
		MajCtrlTexte(Me, "TP", "P1", False, redimFait, False)
		' One call per TP record code, all with the same three flag arguments.
		MajCtrlTexte(Me, "TP", "P2", False, redimFait, False)
		MajCtrlTexte(Me, "TP", "P3", False, redimFait, False)
		MajCtrlTexte(Me, "TP", "P4", False, redimFait, False)
		MajCtrlTexte(Me, "TP", "C1", False, redimFait, False)
		MajCtrlTexte(Me, "TP", "C2", False, redimFait, False)
		
	End Sub

    ''' <summary>
    ''' The order matters: rates first, then C1 through ChargerForm, then the P3 and P4 footers.
    ''' Resume Next lets failures in the first block pass silently.
    ''' </summary>
    Public Sub PostTraitement()
        On Error Resume Next
        Dim Tableau() As TypeTbMemo
        Dim lhCodeTP As Short
        ChargerTauxTP(Me)
        Tableau = VB6.CopyArray(MDIDGI.entiteTPCotisIFERH.memo)
        lhCodeTP = ChercherDescription("C1", "TP")
        ChargerForm(lhCodeTP, 0, Me, Tableau, Nothing)
        'Chargement des page TP de pied
        On Error GoTo L0
        Dim Rang As Integer
        Dim i As Integer
        Dim lhControle As Windows.Forms.Control
        Dim FormatChamps As String
        Dim NatureChamps As String
        ' This description index selects the lists of control names, formats and natures used in
        ' the loop for P3.
        lhCodeTP = ChercherDescription("P3", "TP")
        Rang = -1
        ' If several records carry P3, the last one wins. If none does, the P3 fields are not
        ' loaded.
        For i = 0 To UBound(Tableau)
            If Tableau(i).CodeEnreg = "P3" Then Rang = i
        Next i
        ' An empty or missing Tableau also lands on L0, through the error handler raised by
        ' UBound.
        If Rang < 0 Then GoTo L0
        On Error GoTo 0
        ' Value i of the chosen record goes to the i-th control named in the P3 description. With
        ' On Error GoTo 0, an error here, such as tbVal having fewer entries than TbParam, leaves
        ' the sub and reaches the caller.
        For i = 0 To UBound(TbNomChamps(lhCodeTP).TbParam)
            lhControle = Nothing
            lhControle = FindControl(Me, TbNomChamps(lhCodeTP).TbParam(i))
            FormatChamps = TbFormatChamps(lhCodeTP).TbParam(i)
            NatureChamps = TbNatureChamps(lhCodeTP).TbParam(i)
            ChargerTypeCtrl(lhControle, Tableau(Rang).tbVal(i), NatureChamps, FormatChamps, TbNomChamps(lhCodeTP).CodeEnreg, TbNomChamps(lhCodeTP).CodeFic)
        Next i

L0:
        'Chargement des page TP de pied
        On Error GoTo -1
        ' The GoTo -1 just above clears the error state left by the P3 part, so that this new
        ' handler can take effect.
        On Error GoTo L1
        ' The same matching as for P3: the last P4 record wins, and if there is none the P4 fields
        ' are skipped.
        lhCodeTP = ChercherDescription("P4", "TP")
        Rang = -1
        For i = 0 To UBound(Tableau)
            If Tableau(i).CodeEnreg = "P4" Then Rang = i
        Next i
        If Rang < 0 Then GoTo L1
        On Error GoTo 0
        For i = 0 To UBound(TbNomChamps(lhCodeTP).TbParam)
            lhControle = Nothing
            lhControle = FindControl(Me, TbNomChamps(lhCodeTP).TbParam(i))
            FormatChamps = TbFormatChamps(lhCodeTP).TbParam(i)
            NatureChamps = TbNatureChamps(lhCodeTP).TbParam(i)
            ChargerTypeCtrl(lhControle, Tableau(Rang).tbVal(i), NatureChamps, FormatChamps, TbNomChamps(lhCodeTP).CodeEnreg, TbNomChamps(lhCodeTP).CodeFic)
        Next i
L1:
        ' Reuses the tab handler to show the right frame and to blank fields before GestionTPCFE
        ' runs.
        Call tbInfo_ClickEvent(tbInfo, New System.EventArgs())
        If BdService Then
        End If
        Call GestionTPCFE(Me)
        On Error Resume Next

    End Sub

    ''' <summary>
    ''' A public wrapper so that other code can refresh the tab display.
    ''' </summary>
    Public Sub tbInfo_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        tbInfo_SelectedIndexChanged(eventSender, eventArgs)
    End Sub
    Private Sub tbInfo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbInfo.SelectedIndexChanged

        ' All three frames are hidden first. If the selected index matches no page's TabIndex,
        ' they all stay hidden.
        frmIFERH.Visible = False
        frmIFERtotal.Visible = False
        frmIFERHzb.Visible = False
        Select Case tbInfo.SelectedIndex
            Case TabIFERHtotal.TabIndex
                frmIFERtotal.Visible = True
            Case TabIFERHdroitcommun.TabIndex
                frmIFERH.Visible = True
            Case TabIFERHtotalzb.TabIndex
                frmIFERHzb.Visible = True
        End Select
        Call privGestionTPCFE()

    End Sub

    ''' <summary>
    ''' Has no body, so a call leaves droitCommun unchanged.
    ''' </summary>
    Public Sub gestionIFERDroitCommun(ByRef droitCommun As Boolean)
    End Sub

    ''' <summary>
    ''' Blanks text boxes by exact, case-sensitive match on DestinataireCD. Example, REGION:
    ''' bn10acp4, the 39-row set and its listed fields, mocnh1 and mocuh1 are cleared, the 7-row
    ''' loop is skipped, and the footer totals are cleared. DEPARTEMENT reverses both loops. Values
    ''' such as SERVICE clear nothing.
    ''' </summary>
    Public Sub privGestionTPCFE()

        Dim i As Integer
        Dim lhControle As String

        If DestinataireCD = "SERVICE" Then
        End If
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            bn10acp4.Text = ""
            If DestinataireCD = "REGION" Then
            End If
            If DestinataireCD = "DEPARTEMENT" Then
            Else
                On Error Resume Next
                ' Names run from cotpsr1 to cotpsr39, for example i = 12 gives "cotpsr12". Resume
                ' Next skips any name that FindControl cannot resolve to a TextBox.
                For i = 1 To 39
                    lhControle = "cotpsr" & CStr(i)
                    CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                    lhControle = "qurpsr" & CStr(i)
                    CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                    lhControle = "qutpsr" & CStr(i)
                    CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                    lhControle = "mntpsj" & CStr(i)
                    CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                Next
                On Error GoTo 0
                bn10a.Text = ""
                bn10abp3.Text = ""
                modph1.Text = ""
                nbtpsn.Text = ""
                motpsr.Text = ""
                bn10aap3.Text = ""
                mntpmr.Text = ""
                bn10aep4.Text = ""
                bn10ab.Text = ""
                bn10aap2.Text = ""
            End If
            mocnh1.Text = ""
            mocuh1.Text = ""
            If DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            Else
                On Error Resume Next
                ' "nbsn0" & CStr(i) yields nbsn01 to nbsn07.
                For i = 1 To 7
                    lhControle = "nbsn0" & CStr(i)
                    CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                    lhControle = "mntpm" & CStr(i)
                    CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                Next
                On Error GoTo 0
            End If
            mntpmr.Text = ""
            mntpmr.Text = ""
            nbtpr3.Text = ""
            nbtpr4.Text = ""
            mntpr3.Text = ""
            mntpr4.Text = ""
            If DestinataireCD = "DEPARTEMENT" Then
            End If
            bn10ab.Text = ""
        ElseIf DestinataireCD = "COMMUNE" Or DestinataireCD = "CGRP" Then
            modph1.Text = ""
            On Error Resume Next
            For i = 1 To 7
                lhControle = "nbsn0" & CStr(i)
                CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
                lhControle = "mntpm" & CStr(i)
                CType(FindControl(Me, lhControle), System.Windows.Forms.TextBox).Text = ""
            Next
            On Error GoTo 0
            mntpmr.Text = ""
            nbtpr3.Text = ""
            nbtpr4.Text = ""
            mntpr3.Text = ""
            mntpr4.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Scans the memo of MDIDGI.entiteTHCommune, not the TP entity, and returns the index of the
    ''' first record whose code equals Cenr. It returns -1 when there is no match, and also when any
    ''' error occurs, such as an empty array or an index past the Short range.
    ''' </summary>
    Private Function ChercherTbEntite(ByRef Cenr As String) As Short
        'Sort la ligne ou se trouve le code enregistrement Cenr
        On Error GoTo Erreur
        Dim TbTemporaire() As TypeTbMemo
        TbTemporaire = VB6.CopyArray(MDIDGI.entiteTHCommune.memo)
        Dim Trouve As Boolean
        Dim Rang As Short
        Dim i As Short
        Trouve = False
        Rang = UBound(TbTemporaire)
        For i = 0 To Rang
            If TbTemporaire(i).CodeEnreg = Cenr Then
                Trouve = True
                Exit For
            End If
        Next i
        If Trouve Then
            ' After Exit For, i still holds the index of the match.
            ChercherTbEntite = i
        Else
            'Enreg vierge
            ChercherTbEntite = -1
        End If
         Exit Function
Erreur:
        ChercherTbEntite = -1
    End Function
End Class
