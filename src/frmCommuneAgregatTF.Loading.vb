' Fills a land-tax commune aggregate form. On load, the A2 and A3 record fields are mapped onto
' the controls. PostTraitement then derives display values from the filled totals: the commune
' name and padded codes, a grand contribution total, the TEOMI deliberation label and the
' smoothing amounts. ChargerCommuneA4 decodes the current recordset row's memo and copies every A4
' entry into the matching controls of the given form, reporting whether any A4 entry was found.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCommuneAgregatTF
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "
    Public WithEvents cotistotal As System.Windows.Forms.TextBox
    Public WithEvents lbl_toptaxteomi As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' redimFait is reset before MajCtrlTexte receives it, so each load starts from the
    ''' not-yet-done state; the "A2|A3" argument selects both record codes in one call.
    ''' </summary>
    Private Sub frmCommuneAgregatTF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        MajCtrlTexte(Me, "TF", "A2|A3", False, redimFait, False)
    End Sub

    ''' <summary>
    ''' Runs after the controls hold their loaded totals and rebuilds the derived fields from them.
    ''' </summary>
    Public Sub PostTraitement()
        Dim totcbds As Integer
        Dim totcoros As Integer
        Dim totcoteomis As Integer
        Dim totcotiss As Integer
        ' Until the switch to Resume Next below, any error in the summing, such as an Integer
        ' overflow, jumps to bye and shows its description.
        On Error GoTo bye
        libcom.Text = MDIDGI.ComboVille.Text
        If ccocom.Text <> "" Then
            ccocom.Text = VB6.Format(ccocom.Text, "000")
        End If
        'IG
        cotistotal.Text = ""

        ' Each field passes through Format with "000" and then Val, so "12" becomes "012" and then
        ' 12; text with no leading number counts as 0.
        totcbds = Val(VB6.Format(totCBC.Text, "000")) + Val(VB6.Format(totCBS.Text, "000")) + _
                  Val(VB6.Format(totCBI.Text, "000")) + Val(VB6.Format(totCBD.Text, "000")) + _
                  Val(VB6.Format(totCBE.Text, "000")) + Val(VB6.Format(totCOP.Text, "000")) + _
                  Val(VB6.Format(totCORA.Text, "000")) + Val(VB6.Format(totcbtsegp.Text, "000"))

        totcoros = Val(VB6.Format(totCORB.Text, "000")) + Val(VB6.Format(totCORC.Text, "000")) + _
                   Val(VB6.Format(totCORD.Text, "000")) + Val(VB6.Format(totCORE.Text, "000")) + _
                   Val(VB6.Format(totCNC.Text, "000")) + Val(VB6.Format(totCNS.Text, "000")) + _
                   Val(VB6.Format(totCNI.Text, "000")) + Val(VB6.Format(totCND.Text, "000")) + _
                   Val(VB6.Format(totCNE.Text, "000")) + Val(VB6.Format(totCNCA.Text, "000")) + _
                   Val(VB6.Format(totDFCAAA.Text, "000")) + Val(VB6.Format(totCNCAAA.Text, "000")) + _
                   Val(VB6.Format(totcntsegp.Text, "000")) + Val(VB6.Format(totcntatfpnb.Text, "000"))

        totcoteomis = Val(VB6.Format(totcoteomi.Text, "000"))

        totcotiss = Val(VB6.Format(totcbg.Text, "000")) + Val(VB6.Format(totcng.Text, "000")) + _
                    Val(VB6.Format(totcbh.Text, "000")) + Val(VB6.Format(totCBF.Text, "000")) + _
                    Val(VB6.Format(totCNF.Text, "000"))

        ' The Integer sum is turned into text implicitly because Option Strict is Off. For
        ' example, group sums of 1000, 200, 30 and 4 give "1234".
        cotistotal.Text = totcbds + totcoros + totcoteomis + totcotiss

        ' Regroups the digits by the pattern, so 1234567 shows as "1 234 567".
        cotistotal.Text = VB6.Format(cotistotal.Text, "# ### ###")

        ' From here on, errors are skipped so the label and smoothing steps still run.
        On Error Resume Next

        Dim NumDep As String
        NumDep = Mid(DptCD, 1, 2)
        ' Only an empty flag or "N" counts as No; any other value shows Yes.
        If toptaxteomi.Text = "" Or toptaxteomi.Text = "N" Then
            lbl_toptaxteomi.Text = "Délibération TEOMI : Non"
        Else
            lbl_toptaxteomi.Text = "Délibération TEOMI : Oui"
        End If

        If serierole.Text <> "" Then
            serierole.Text = VB6.Format(serierole.Text, "000")
        End If

        'lissage avec les totaux
        gesLissagePasSigne(totCBC.Text, stotlissagec, totlissagec)
        ' Each call pairs a total with its own pair of smoothing controls, which are passed to
        ' gesLissagePasSigne.
        gesLissagePasSigne(totCBS.Text, stotlissages, totlissages)
        gesLissagePasSigne(totCBI.Text, stotlissagei, totlissagei)
        gesLissagePasSigne(totCBD.Text, stotlissaged, totlissaged)
        gesLissagePasSigne(totCBF.Text, stotlissagef, totlissagef)
        gesLissagePasSigne(totcbtsegp.Text, stotlissagegp, totlissagegp)
        gesLissagePasSigne(totcbg.Text, stotlissageg, totlissageg)
        gesLissagePasSigne(totcbh.Text, stotlissageh, totlissageh)
        ' The household-waste smoothing is computed from totCOP.
        gesLissagePasSigne(totCOP.Text, stotlissageom, totlissageom)

        Exit Sub
bye:
        MsgBox("Erreur : " & Err.Description)
        Exit Sub

    End Sub


    ''' <summary>
    ''' Returns True only when the decoded memo holds at least one A4 entry; the error path returns
    ''' whatever had been found before the failure.
    ''' </summary>
    Private Function ChargerCommuneA4(ByRef frm As Form) As Boolean
        Dim nat, fmt As String
        Dim i As Integer
        Dim rs As DAO.Recordset
        Dim FindCodeEnreg As Boolean
        Dim Pos As Integer
        Dim TbMemo() As TypeTbMemo
        Dim CtrlRef As Control
        Dim k As Short
        Dim description As Short


        On Error GoTo erreur

        FindCodeEnreg = False

        rs = MDIDGI.entiteTFCommuneAgregat.lstEnreg
        ' The position is saved before decoding and restored after it, so the caller's current
        ' record stays the same.
        Pos = rs.AbsolutePosition

        'lecture de l enregistrement 
        DORROREL_DecoderMemo((rs.Fields("memo").Value), TbMemo)

        'remettre le curseur a la meme place
        rs.AbsolutePosition = Pos

        'Init des controles avec un ""
        MajCtrlTexte(Me, "TF", "A4", False, redimFait, False)

        'remplir les valeurs en parcourant le membre memo

        For i = 0 To UBound(TbMemo)
            ' Entries with other record codes are skipped, and their values never reach the form.
            If TbMemo(i).CodeEnreg = "A4" Then
                FindCodeEnreg = True
                description = ChercherDescription(TbMemo(i).CodeEnreg, "TF")
                ' Replaces the erreur handler, so a failure on one field, such as a missing value
                ' index, skips that field instead of ending the load.
                On Error Resume Next
                For k = 0 To UBound(TbNomChamps(description).TbParam)
                    ' Cleared first so a failed lookup under Resume Next leaves Nothing instead of
                    ' the previous field's control.
                    CtrlRef = Nothing
                    CtrlRef = FindControl(frm, TbNomChamps(description).TbParam(k))
                    If Not (CtrlRef Is Nothing) Then
                        fmt = TbFormatChamps(description).TbParam(k)
                        nat = TbNatureChamps(description).TbParam(k)
                        ' The value at index k is matched with the field name, nature and format
                        ' at the same index of the description tables.
                        ChargerTypeCtrl(CtrlRef, TbMemo(i).tbVal(k), nat, fmt, TbNomChamps(description).CodeEnreg, TbNomChamps(description).CodeFic)
                    End If
                Next k
            End If
        Next i


        ChargerCommuneA4 = FindCodeEnreg

        Exit Function
erreur:
        ChargerCommuneA4 = FindCodeEnreg
        Exit Function
    End Function

End Class
