' Fills this form from memo tables held by MDIDGI and decides whether to cover it with the
' frm_thlv panel and lbl_CGRP label. Load sets the controls for six record codes. PostTraitement
' then loads A1 and A4, sets the concerneTH flag from whether a P5 record exists, and formats
' several fields. majAffichageTHLV combines that flag with DestinataireCD and two text fields. It
' runs on focus, via privGestionTHLV and from PostTraitement, so PostTraitement should run first
' or concerneTH is still False.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmRedevableTH
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set by PostTraitement: True when no P5 record is found. Read by majAffichageTHLV.
	''' </summary>
	Private concerneTH As Boolean
	''' <summary>
	''' After PostTraitement this always holds the opposite of concerneTH.
	''' </summary>
	Private concerneTHLV As Boolean

	Public redimFait As Boolean
	
	''' <summary>
	''' Re-evaluates the overlay each time the form gains focus.
	''' </summary>
	Private Sub frmRedevableTH_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus
		majAffichageTHLV(AfficherTHLV)
	End Sub

    Private Sub frmRedevableTH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Reset before the first MajCtrlTexte call, so the sequence of record codes starts from
        ' False.
        redimFait = False

        MajCtrlTexte(Me, "TH", "C1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "P1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "P2", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "P3", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A4", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A1", False, redimFait, False)
    End Sub

	Public Sub PostTraitement()
        Dim TbMemo() As TypeTbMemo
        Dim indMemo As Short
        Dim indTbEntite As Integer
        TbMemo = VB6.CopyArray(MDIDGI.entiteTHCommune.memo)
        indMemo = ChercherDescription("A1", "TH")
        ChargerForm(indMemo, 0, Me, TbMemo, Nothing)
        ' Errors from here through the A4 load jump to suite. That skips the overlay update, but
        ' the field formatting below still runs.
        On Error GoTo suite
        ' Detection du THLV
        TbMemo = VB6.CopyArray(MDIDGI.entiteTHDetailTHLV.memo)
        ' A result of -1 means no P5 record exists.
        If MDIDGI.ChercherTbEntiteTHLV("P5") <> -1 Then
            concerneTHLV = True
            concerneTH = False
        Else
            concerneTHLV = False
            concerneTH = True
        End If
        TbMemo = VB6.CopyArray(MDIDGI.entiteTHCommuneAgregat.memo)
        indMemo = ChercherDescription("A4", "TH")
        ' A result of -1 means A4 is absent or the search failed.
        indTbEntite = Me.ChercherTbEntite("A4")

        ChargerForm(indMemo, indTbEntite, Me, TbMemo, Nothing)
        majAffichageTHLV(AfficherTHLV)

suite:
        ' From here on, errors are ignored, so each later statement runs even if an earlier one
        ' fails.
        On Error Resume Next
        libcom.Text = MDIDGI.ComboVille.Text
        ' Pads numeric text with zeros: "7" becomes "007", and ccdif pads to four digits, so "42"
        ' becomes "0042".
        If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")
        If ccdif.Text <> "" Then ccdif.Text = VB6.Format(ccdif.Text, "0000")
        If csect.Text <> "" Then csect.Text = VB6.Format(csect.Text, "000")
        If ctresor.Text <> "" Then ctresor.Text = VB6.Format(ctresor.Text, "000")
        degmug.Text = ""
        plafth.Text = ""
        ' The lookup key is "THcodrolP1" followed by the current code.
        Me.codrol.Text = MDIDGI.RecupEquivListe(Me.codrol.Text, "THcodrolP1" & Me.codrol.Text)

        ' Both fields were cleared above, so mntdegrev ends up in exactly one of them.
        If Me.codrol.Text = "Deg Total" Then
            degmug.Text = mntdegrev.Text
        Else
            plafth.Text = mntdegrev.Text
        End If
        If indicdebit.Text <> "" Then
            nomprop3.Text = "Plus de deux indivisaires"
        Else
            nomprop3.Text = ""
        End If
        If codexoref.Text = "" And inclissageref.Text <> "" Then
            codexoref.Text = inclissageref.Text
        End If

    End Sub
    ''' <summary>
    ''' Scans linearly for the first record with this code and returns its index, or -1 if there is
    ''' no match or an error occurs.
    ''' </summary>
    Private Function ChercherTbEntite(ByRef Cenr As String) As Short
        On Error GoTo err_Renamed
        Dim TbMemo() As TypeTbMemo
        Dim i As Short
        Dim trouve As Boolean
        TbMemo = VB6.CopyArray(MDIDGI.entiteTHCommuneAgregat.memo)
        trouve = False
        For i = 0 To UBound(TbMemo)
            If TbMemo(i).CodeEnreg = Cenr Then
                trouve = True
                Exit For
            End If
        Next i
        If trouve Then
            ChercherTbEntite = i
        Else
            ChercherTbEntite = -1
        End If

        Exit Function
err_Renamed:
        ChercherTbEntite = -1

    End Function
    Public Sub privGestionTHLV()
        majAffichageTHLV(AfficherTHLV)
    End Sub

    ''' <summary>
    ''' Afficher is ByRef and is also updated. True hides the overlay. If DestinataireCD matches no
    ''' branch, the caller's value is kept. For example, with COMMUNE, codorigthlv "I" and libgemapi
    ''' "" when a P5 record exists, concerneTH is False, so the overlay is shown.
    ''' </summary>
    Public Function majAffichageTHLV(ByRef Afficher As Boolean) As Boolean


        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            If codorigthlv.Text = "I" Or codorigthlv.Text = "" Then
                Afficher = concerneTH
            Else
                Afficher = True
            End If
        ElseIf DestinataireCD = "CGRP" Then
            If codorigthlv.Text = "C" Or codorigthlv.Text = "" Then
                If libgemapi.Text = "I" Then
                    Afficher = True
                Else
                    Afficher = concerneTH
                End If
            Else
                Afficher = True
            End If
        ElseIf DestinataireCD = "COMMUNE" Then
            If codorigthlv.Text = "I" Then
                If libgemapi.Text = "C" Then
                    Afficher = True
                Else
                    Afficher = concerneTH
                End If
            Else
                Afficher = True
            End If
        ElseIf DestinataireCD = "SERVICE" Then
            Afficher = True

        End If
        If Afficher Then
            frm_thlv.Visible = False
            lbl_CGRP.Visible = False
        Else
            frm_thlv.Visible = True
            frm_thlv.BringToFront()
            frm_thlv.Top = 0
            frm_thlv.Left = 0
            frm_thlv.Width = Me.Width
            frm_thlv.Height = Me.Height
            frm_thlv.BringToFront()
            lbl_CGRP.Visible = True
            ' The label sits 30 twips in from the top-left, and each of its dimensions is 30 twips
            ' less than the form's.
            lbl_CGRP.Top = CInt(VB6.TwipsToPixelsY(30))
            lbl_CGRP.Left = CInt(VB6.TwipsToPixelsX(30))
            lbl_CGRP.Width = CInt(VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 30))
			lbl_CGRP.Height = CInt(VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) - 30))
            lbl_CGRP.BringToFront()
        End If
        majAffichageTHLV = Afficher

    End Function
End Class
