' A form that shows and edits a set of TP records held in MDIDGI.entiteTPCotisIFER. Loading the
' form sets input limits for the P1 to P4, C1 and C2 record codes. PostTraitement must then be
' called to copy the entity's memo records and fill the fields, first from the C1 record at rank
' 0, then from the last P3 and the last P4 record. Tab changes show one group panel at a time, and
' each change then calls privGestionTPCFE.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCotisIFER
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabIFERDEF As System.Windows.Forms.TabPage
    Friend WithEvents TabIFERGquaterB As System.Windows.Forms.TabPage
    Friend WithEvents _Label3_14 As System.Windows.Forms.Label
    Friend WithEvents TabIFERHA As System.Windows.Forms.TabPage
    Friend WithEvents TabIFERA As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents _Label7_126 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents _Surface_15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents _Label3_171 As System.Windows.Forms.Label
#End Region 

#Region "Variables privées"

    ''' <summary>
    ''' Reset to False on load, then passed to every MajCtrlTexte call.
    ''' </summary>
    Private redimFait As Boolean

#End Region

    'Init des libelles
    Private Sub frmCotisIFER_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Cleared before the first MajCtrlTexte call, so every load starts from the same state.
        redimFait = False
        'Limite des zones de saisie
        MajCtrlTexte(Me, "TP", "P1", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "P2", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "P3", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "P4", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "C1", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "C2", False, redimFait, False)
    End Sub

    Public Sub PostTraitement()
        ' An error in any step moves on to the next statement. This means the panel refresh and
        ' GestionTPCFE at the end still run when loading fails partway.
        On Error Resume Next
        Dim Tableau() As TypeTbMemo
        Dim Rang, i As Integer
        ChargerTauxTP(Me)
        ' Tableau holds the array returned by CopyArray for the entity's memo records, and every
        ' ChargerForm call below reads from it.
        Tableau = Microsoft.VisualBasic.Compatibility.VB6.CopyArray(MDIDGI.entiteTPCotisIFER.memo)
        ChargerForm(ChercherDescription("C1", "TP"), 0, Me, Tableau, Nothing)
        'Chargement des pages TP de pied : le dernier enregistrement P3, puis P4
        For Each CodeP As String In New String() {"P3", "P4"}
            ' Rang is reset for each code. Without the reset, a P4 search that finds nothing would
            ' reuse P3's rank.
            Rang = -1
            For i = 0 To UBound(Tableau)
                ' The loop never exits early, so the last match wins. If P3 sits at ranks 2 and 5,
                ' Rang ends at 5. If no record has that code, Rang stays -1 and the ChargerForm
                ' call below is skipped.
                If Tableau(i).CodeEnreg = CodeP Then Rang = i
            Next i
            If Rang >= 0 Then ChargerForm(ChercherDescription(CodeP, "TP"), Rang, Me, Tableau, Nothing)
        Next
        ' Panels and clearing run after the values are loaded, so fields the recipient must not
        ' receive end up empty.
        tbInfo_SelectedIndexChanged(tbInfo, New System.EventArgs())
        ' This runs after the panel refresh, which has already run privGestionTPCFE.
        GestionTPCFE(Me)
    End Sub

    Private Sub tbInfo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbInfo.SelectedIndexChanged
        ' One panel per tab, shown alone; the pages' TabIndex follows their order in tbInfo.
        frmIFERDEF.Visible = False
        frmIFERGquaterB.Visible = False
        frmIFERA.Visible = False
        frmIFERquaterA.Visible = False
        Select Case tbInfo.SelectedIndex
            ' Each Case compares the selected index with a page's TabIndex. A page moved in tbInfo
            ' without a matching TabIndex would show the wrong panel.
            Case TabIFERDEF.TabIndex
                frmIFERDEF.Visible = True
            Case TabIFERGquaterB.TabIndex
                frmIFERGquaterB.Visible = True
            Case TabIFERHA.TabIndex
                frmIFERA.Visible = True
            Case TabIFERA.TabIndex
                frmIFERquaterA.Visible = True
        End Select
        ' Runs after every panel switch, including the direct call from PostTraitement.
        Call privGestionTPCFE()
    End Sub

End Class
