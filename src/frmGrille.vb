' Shows a list of records in a ListView and lets the user mark a row, sort by any column, pick a
' record or export the list. Clicking a row moves an " X" mark in the first column, and
' numLigneOld tracks which row holds it. Sorting keeps that index pointing at the same item.
' Choosing a row reads the record number from the last column, passes it to MDIDGI and closes the
' form. Export writes the middle columns to an HTML table in the temp folder and opens it through
' HTML_OuvreDoc.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmGrille
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the row showing the " X" mark. -1 means no row is marked, and the Click handler
    ''' skips marking entirely while it is -2.
    ''' </summary>
    Private numLigneOld As Integer

    ''' <summary>
    ''' Index of each button of the CommandBar array: select the row, quit, export the list.
    ''' </summary>
    Private Enum EnumCommandBar
        U_Select = 0
        U_Quitter = 1
        U_Export = 2
    End Enum

    'permet le survol des lignes de la liste
    Private Const R2_BLACK As Short = 1 '   0   
    Private Const R2_COPYPEN As Short = 13 '  P   
    Private Const R2_LAST As Short = 16
    Private Const R2_MASKNOTPEN As Short = 3 ' DPna  
    Private Const R2_MASKPEN As Short = 9 ' DPa   


    Private Const R2_MASKPENNOT As Short = 5 ' PDna  
    Private Const R2_MERGENOTPEN As Short = 12 '  DPno  
    Private Const R2_MERGEPEN As Short = 15 ' DPo   
    Private Const R2_MERGEPENNOT As Short = 14 ' PDno  
    Private Const R2_NOP As Short = 11
    Private Const R2_NOT As Short = 6 ' DPn   
    Private Const R2_NOTCOPYPEN As Short = 4 '  PDn  
    Private Const R2_NOTMASKPEN As Short = 8 ' DPan  
    Private Const R2_NOTMERGEPEN As Short = 2 '  DPon  
    Private Const R2_WHITE As Short = 16 '  1   
    Private Const R2_XORPEN As Short = 7 ' DPx   
    Private Declare Function SetROP2 Lib "gdi32" (ByVal hdc As Integer, ByVal nDrawMode As Integer) As Integer
    Private Declare Function GetROP2 Lib "gdi32" (ByVal hdc As Integer) As Integer
    Private Declare Function LineTo Lib "gdi32" (ByVal hdc As Integer, ByVal X As Integer, ByVal Y As Integer) As Integer

    ''' <summary>
    ''' Writes the list to FicheResultat.html in the temp folder and then opens it. The status label
    ''' shows progress and is cleared on success or on error.
    ''' </summary>
    Private Sub EditerListView()
        Dim i As Object
        Dim j As Object
        Dim f As String
        Dim fullname As String
        Dim directoryname As String


        On Error GoTo erreur
        MDIDGI.lblInfo.Text = "Export de la grille en cours ..."

        ' The folder is joined directly to the file name below, so it is expected to end with a
        ' path separator.
        directoryname = ApicDec.GetTempPath

        fullname = "FicheResultat.html"

        f = directoryname & fullname
        ' FreeFile returns an unused file number. The close is still attempted, and any error it
        ' raises is ignored.
        i = FreeFile()
        On Error Resume Next
        'tue le Handle dans le cas ou il est déjà ouvert
        FileClose(CInt(i))
        On Error GoTo erreur

1:
        ' Output mode truncates an existing file, so each export replaces the previous one. Label
        ' 1 is the retry point for error 55.
        FileOpen(CInt(i), f, OpenMode.Output)

        Dim titre As String
        titre = lblTitre.Text

        ' Title and heading both start with TypeCD and AnneeCD. The heading then uses the search
        ' text from MDIDGI, while the grid title appears below as the centred h1.
        PrintLine(CInt(i), "<HTML><HEAD><title>" & Var_globales.TypeCD & " " & Var_globales.AnneeCD & " " & titre & "</title></HEAD><BODY><h3>" & Var_globales.TypeCD & " " & Var_globales.AnneeCD & " " & MDIDGI.lblRech.Text & "</h3><h1 style=""{text-align:center;}""><b><u>" & titre & "</u></b></h1><TABLE WIDTH=100% CELLSPACING=0 border=1>")
        Dim Chaine As String
        Chaine = "<TR>"
        Dim nbcol As Integer
        ' The first column (the mark) and the last column (the record number) are left out. For
        ' example, with 6 columns only columns 1 to 4 are exported.
        For nbcol = 1 To lstValEntite.Columns.Count - 2
            Chaine = Chaine & "<TD align=center><b>" & lstValEntite.Columns.Item(nbcol).Text & "</b></TD>"
        Next nbcol
        Chaine = Chaine & "</TR>"
        PrintLine(CInt(i), Chaine)

        For j = 0 To lstValEntite.Items.Count - 1
            Chaine = "<TR>"
            ' Cell text is escaped with & replaced first. If < were replaced first, its &lt; would
            ' turn into &amp;lt;.
            For nbcol = 1 To lstValEntite.Columns.Count - 2
                ' Empty cells get &nbsp; so the browser still draws their borders.
                Chaine = Chaine & "<TD>" & IIf(lstValEntite.Items.Item(j).SubItems.Item(nbcol).Text = "", "&nbsp;", Replace(Replace(Replace(lstValEntite.Items.Item(j).SubItems.Item(nbcol).Text, "&", "&amp;"), "<", "&lt;"), ">", "&gt;")) & "</TD>"
            Next nbcol
            Chaine = Chaine & "</TR>"
            PrintLine(CInt(i), Chaine)
        Next j

        PrintLine(CInt(i), "</TABLE></BODY></HTML>")
        FileClose(CInt(i))
        ' HTML_OuvreDoc receives the folder and file name separately, the same pair that was
        ' joined into f.
        Call HTML_OuvreDoc(directoryname, fullname, "")
        MDIDGI.lblInfo.Text = ""
        System.Windows.Forms.Cursor.Current = Cursors.Arrow
        Exit Sub
        Resume Next
erreur:
        ' Error 55 is "File already open"; every file opened with FileOpen is closed and the open at label 1 is retried.
        If Err.Number = 55 Then
            'le numero existe deja 
            FileClose()
            GoTo 1

        End If
        ' Any other error closes the file, clears the status text, restores the cursor and shows the error.
        Dim msgErreur As String = Err.Description
        ' i stays Nothing if the error happened before FreeFile was reached, and then no close is
        ' attempted.
        If Not IsNothing(i) Then FileClose(CInt(i))
        MDIDGI.lblInfo.Text = ""
        System.Windows.Forms.Cursor.Current = Cursors.Arrow
        MsgBox(msgErreur, MsgBoxStyle.Exclamation)

    End Sub

    ''' <summary>
    ''' CommandBar is a control array. GetIndex maps the clicked sender to its position, which is
    ''' matched against EnumCommandBar.
    ''' </summary>
    Private Sub CommandBar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBar.Click
        Dim Index As Short = CommandBar.GetIndex(eventSender)
        Select Case Index

            Case EnumCommandBar.U_Select
                If lstValEntite.SelectedItems.Count > 0 Then
                    ' The last column holds the record number, and CInt throws if that text is not
                    ' numeric. The form closes before MDIDGI is refreshed from the number.
                    MDIDGI.entiteNumEnreg = CInt(lstValEntite.SelectedItems.Item(0).SubItems.Item(lstValEntite.Columns.Count - 1).Text)
                    Close()
                    MDIDGI.MajEntiteDepuisGrille()
                End If
            Case EnumCommandBar.U_Quitter
                Me.Close()
            Case EnumCommandBar.U_Export
                Call EditerListView()
        End Select
    End Sub

    Private Sub frmGrille_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Icon = MDIDGI.Icon
        lstValEntite.BackColor = System.Drawing.ColorTranslator.FromOle(&HCFFCFB)
        lstValEntite.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000000D)
        lstValEntite.Font = VB6.FontChangeBold(lstValEntite.Font, True)
        lstValEntite.Font = VB6.FontChangeName(lstValEntite.Font, "MS Sans Serif")
        lstValEntite.Font = VB6.FontChangeSize(lstValEntite.Font, 9)

        numLigneOld = -1

        ' The export button (index 2) is made visible only for BdService sessions whose TypeCD is
        ' not PUB. Otherwise it keeps its designer visibility.
        If Var_globales.BdService Then
            If Var_globales.TypeCD <> "PUB" Then
                CommandBar.Item(2).Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Draws a line on the form's device context from its current position to (200, 200) in
    ''' copy-pen mode, then repaints the whole form.
    ''' </summary>
    Private Sub LstValEntite_MouseDownEvent(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstValEntite.MouseDown
        Dim g As System.Drawing.Graphics = Me.CreateGraphics()
        Dim hdc As IntPtr = g.GetHdc()
        If GetROP2(hdc.ToInt32()) <> R2_COPYPEN Then
            SetROP2(hdc.ToInt32(), R2_COPYPEN)
        End If
        LineTo(hdc.ToInt32(), 200, 200)
        g.ReleaseHdc(hdc)
        g.Dispose()
        Me.Refresh()
    End Sub

    Private Sub LstValEntite_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstValEntite.Click
        ' With no row selected, the old mark is still cleared, but the two SelectedItems lines
        ' fail and numLigneOld keeps its value. For example, 3 stays 3 while row 3 is now blank.
        On Error Resume Next

        If numLigneOld <> -2 Then
            If numLigneOld <> -1 Then
                lstValEntite.Items.Item(numLigneOld).Text = ""
            End If
            lstValEntite.Items.Item(lstValEntite.SelectedItems.Item(0).Index).Text = " X"
            'si click dans grille on enregistre la ligne pour survol puis desurvol
            numLigneOld = lstValEntite.SelectedItems.Item(0).Index
        End If


    End Sub

    Private Sub LstValEntite_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstValEntite.ColumnClick

        lstValEntite.Cursor = Cursors.WaitCursor

        ' Sorting changes item indices, so the marked item is held by reference and its new index
        ' is read back afterwards. Out-of-range values, including -1, keep no item.
        Dim ligneMarquee As System.Windows.Forms.ListViewItem = Nothing
        If numLigneOld >= 0 And numLigneOld < lstValEntite.Items.Count Then
            ligneMarquee = lstValEntite.Items.Item(numLigneOld)
        End If

        ' A first click goes from None to Descending here and then to Ascending below, so the
        ' first sort is ascending. Later clicks alternate the order whichever column is clicked.
        If lstValEntite.Sorting = System.Windows.Forms.SortOrder.None Then
            lstValEntite.Sorting = System.Windows.Forms.SortOrder.Descending
        End If


        If lstValEntite.Sorting = System.Windows.Forms.SortOrder.Ascending Then
            lstValEntite.Sorting = System.Windows.Forms.SortOrder.Descending
        Else
            lstValEntite.Sorting = System.Windows.Forms.SortOrder.Ascending
        End If
        ' Sorts on the clicked column, in the order just chosen.
        lstValEntite.ListViewItemSorter = New TriColonne(e.Column, lstValEntite.Sorting)
        If Not ligneMarquee Is Nothing Then
            numLigneOld = ligneMarquee.Index
        End If

        lstValEntite.Cursor = Cursors.Default
    End Sub

    Private Class TriColonne
        Implements IComparer
        Private ReadOnly colonne As Integer
        Private ReadOnly ordre As System.Windows.Forms.SortOrder

        Public Sub New(ByVal colonne As Integer, ByVal ordre As System.Windows.Forms.SortOrder)
            Me.colonne = colonne
            Me.ordre = ordre
        End Sub

        ''' <summary>
        ''' Compares the text of the chosen sub-item with String.Compare, reached through late
        ''' binding. Descending order negates the result, so "A" against "B" gives a negative value
        ''' ascending and a positive one descending.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim r As Integer = String.Compare(x.SubItems(colonne).Text, y.SubItems(colonne).Text)
            Return If(ordre = System.Windows.Forms.SortOrder.Descending, -r, r)
        End Function
    End Class


End Class
