' Fills and adjusts the totals of a form whose fields come from two memo arrays held on MDIDGI.
' The form's Load handler prepares controls for record codes A1, A3 and A4. PostTraitement then
' loads A1 from entiteTHCommune and A3/A4 from entiteTHCommuneAgregat, sums contributions into two
' totals, and reformats several fields. majAffichageTHLV, called at load and twice in
' PostTraitement, sets the shared AfficherTHLV flag from DestinataireCD and the origin codes and
' blanks fields that do not apply.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmCommuneAgregatTH
    Inherits System.Windows.Forms.Form

    Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label

    ''' <summary>
    ''' redimFait is reset to False before it is handed to each of the three MajCtrlTexte calls.
    ''' </summary>
    Private Sub frmCommuneAgregatTH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        redimFait = False

        MajCtrlTexte(Me, "TH", "A1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A3", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A4", False, redimFait, False)

        majAffichageTHLV(AfficherTHLV)

    End Sub

    Public Sub PostTraitement()

        ' With Resume Next, any failing step, such as CInt on empty text, is skipped and the
        ' remaining steps still run.
        On Error Resume Next

        Dim I As Short
        Dim Index As Integer
        Dim temp As String

        libcom.Text = My.Forms.MDIDGI.ComboVille.Text

        Dim tbMemo() As TypeTbMemo
        tbMemo = VB6.CopyArray(My.Forms.MDIDGI.entiteTHCommune.memo)

        'chargement de l'état TH
        I = ChercherDescription("A1", "TH")
        ' A1 is read from the commune memo at fixed index 0, while A3 and A4 take their index from
        ' a search of the aggregate memo.
        Index = 0
        ChargerForm(I, Index, Me, tbMemo, Nothing)


        tbMemo = VB6.CopyArray(My.Forms.MDIDGI.entiteTHCommuneAgregat.memo)

        'chargement de l'état TV
        I = ChercherDescription("A3", "TH")
        ' When the code is absent ChercherTbEntite gives -1, and that value is passed to
        ' ChargerForm unchanged.
        Index = ChercherTbEntite("A3")
        ChargerForm(I, Index, Me, tbMemo, Nothing)

        'chargement de l'état FS
        I = ChercherDescription("A4", "TH")
        Index = ChercherTbEntite("A4")
        ChargerForm(I, Index, Me, tbMemo, Nothing)

        ' This first display pass runs before the sums, so fields it blanks no longer add to the
        ' totals below.
        majAffichageTHLV(AfficherTHLV)

        ' en format numerique
        If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")

        cotistotal.Text = ""
        ' Val turns each formatted text into a number, so the fields are added numerically rather
        ' than concatenated, e.g. "120" and "35" give 155.
        cotistotal.Text = Val(VB6.Format(Me.totCCne.Text, "000")) + Val(VB6.Format(Me.totCSynd.Text, "000")) + Val(VB6.Format(Me.totCIC.Text, "000")) + Val(VB6.Format(Me.totCDept.Text, "000")) + Val(VB6.Format(Me.totCTSE.Text, "000")) + Val(VB6.Format(Me.totCTSEn.Text, "000")) + Val(VB6.Format(Me.totCTSEgp.Text, "000")) + Val(VB6.Format(Me.totcgemapi.Text, "000")) + Val(VB6.Format(Me.totmths.Text, "000"))
        ' Groups thousands with spaces, e.g. 1234567 becomes "1 234 567".
        cotistotal.Text = VB6.Format(Me.cotistotal.Text, "# ### ###")

        cotistotalthlv.Text = ""
        cotistotalthlv.Text = Val(VB6.Format(Me.totccnethlv.Text, "000")) + Val(VB6.Format(Me.totcsyndthlv.Text, "000")) + Val(VB6.Format(Me.totcicthlv.Text, "000")) + Val(VB6.Format(Me.totctse2.Text, "000")) + Val(VB6.Format(Me.totctsea.Text, "000")) + Val(VB6.Format(Me.totcgemapithlv.Text, "000"))
        cotistotalthlv.Text = VB6.Format(Me.cotistotalthlv.Text, "# ### ###")

        If Not BdService Then
            lbl_Surface.Visible = False
            lbl_Label1.Visible = False
        End If

        On Error Resume Next

        ' If a field is empty or non-numeric, CInt fails and the field keeps its previous text.
        paslissagecne.Text = VB6.Format(CInt(Me.paslissagecne.Text), "# ### ###")
        paslissagesynd.Text = VB6.Format(CInt(Me.paslissagesynd.Text), "# ### ###")
        paslissageic.Text = VB6.Format(CInt(Me.paslissageic.Text), "# ### ###")
        paslissagetse.Text = VB6.Format(CInt(Me.paslissagetse.Text), "# ### ###")
        paslissagegp.Text = VB6.Format(CInt(Me.paslissagegp.Text), "# ### ###")
        paslissagegemapi.Text = VB6.Format(CInt(Me.paslissagegemapi.Text), "# ### ###")

        temp = Mid(DptCD, 1, 2)

        ' totBTSEgp repeats the TSE base only when a gp contribution is present.
        If totCTSEgp.Text <> "" Then
            totBTSEgp.Text = totBTSE.Text
        Else
            totBTSEgp.Text = ""
        End If

        ' With no TSE contribution and a base equal to the gp copy, the base is blanked, leaving
        ' the amount shown only under gp.
        If totCTSE.Text = "" Then
            If totBTSE.Text = totBTSEgp.Text Then
                totBTSE.Text = ""
            End If
        End If
        ' TSEautresTHLV is only ever set to True here, never back to False.
        If totBTSEgp.Text <> "" Or paslissagegp.Text <> "" Or totCTSEgp.Text <> "" Then
            TSEautresTHLV = True
        End If

        ' Display is recomputed after the TSE changes so GestionTHLV sees the final field values.
        majAffichageTHLV(AfficherTHLV)
        GestionTHLV(Me)

    End Sub

    ''' <summary>
    ''' Scans the aggregate memo from index 0 and returns the index of the first record whose
    ''' CodeEnreg matches. It returns -1 when nothing matches or any error occurs, including an
    ''' unset array or the Short counter overflowing.
    ''' </summary>
    Private Function ChercherTbEntite(ByRef Cenr As String) As Short

        Dim tbMemo() As TypeTbMemo
        Dim I As Short
        Dim trouv As Boolean

        On Error GoTo erreurTb

        tbMemo = VB6.CopyArray(My.Forms.MDIDGI.entiteTHCommuneAgregat.memo)

        trouv = False

        For I = 0 To UBound(tbMemo)
            If tbMemo(I).CodeEnreg = Cenr Then
                trouv = True
                Exit For
            End If
        Next I

        If trouv Then
            ChercherTbEntite = I
        Else
            ChercherTbEntite = -1
        End If

        Exit Function

erreurTb:
        ChercherTbEntite = -1
    End Function

    Public Sub privGestionTHLV()
        majAffichageTHLV(AfficherTHLV)
    End Sub

    ''' <summary>
    ''' Afficher is ByRef, so the caller's flag is changed as well as returned. For any other
    ''' DestinataireCD the incoming value is kept and nothing is blanked.
    ''' </summary>
    Function majAffichageTHLV(ByRef Afficher As Boolean) As Boolean

        ' The ic fields are blanked in every case of this branch. Origin "I" also hides the block
        ' and clears frais, prelev and MER.
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            If codorigthlv.Text = "I" Then
                Afficher = False
                totfraisthlv.Text = ""
                TotPrelevthlv.Text = ""
                totMERthlv.Text = ""
            Else
                Afficher = True
            End If
            totbicthlv.Text = ""
            totcicthlv.Text = ""

        ElseIf DestinataireCD = "CGRP" Then
            ' An empty origin behaves like "C". The block stays visible only when libgemapi is
            ' "I".
            If codorigthlv.Text = "C" Or codorigthlv.Text = "" Then
                If libgemapi.Text <> "I" Then
                    totbgemapithlv.Text = ""
                    totcgemapithlv.Text = ""
                    totfraisthlv.Text = ""
                    TotPrelevthlv.Text = ""
                    totMERthlv.Text = ""
                    totbcnethlv.Text = ""
                    totccnethlv.Text = ""
                    totbsyndthlv.Text = ""
                    totcsyndthlv.Text = ""
                    Afficher = False
                Else
                    Afficher = True
                End If
            Else
                Afficher = True
            End If
        ElseIf DestinataireCD = "COMMUNE" Then
            ' Origin "I" hides the block and clears the gemapi, ic and tse fields unless libgemapi
            ' is "C".
            If codorigthlv.Text = "I" Then
                If libgemapi.Text <> "C" Then
                    totbgemapithlv.Text = ""
                    totcgemapithlv.Text = ""
                    totfraisthlv.Text = ""
                    TotPrelevthlv.Text = ""
                    totMERthlv.Text = ""
                    totbicthlv.Text = ""
                    totcicthlv.Text = ""
                    totbitse.Text = ""
                    totctse2.Text = ""
                    totbitsea.Text = ""
                    totctsea.Text = ""
                    Afficher = False
                Else
                    Afficher = True
                End If
            Else
                Afficher = True
            End If
        ElseIf DestinataireCD = "SERVICE" Then
            ' SERVICE always shows the block. Origin "I" clears the cne and synd fields, and any
            ' other origin clears the ic fields.
            Afficher = True
            If codorigthlv.Text = "I" Then
                totbcnethlv.Text = ""
                totccnethlv.Text = ""
                totbsyndthlv.Text = ""
                totcsyndthlv.Text = ""
            Else
                totbicthlv.Text = ""
                totcicthlv.Text = ""
            End If
        End If

        Return Afficher

    End Function

End Class
