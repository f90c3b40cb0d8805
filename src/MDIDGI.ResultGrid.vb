' Fills the modal list form frmGrille with the records of a ctlEntite and shows it. It also holds
' small helpers that act on the entity the grid was last loaded for. ChargerGrille reads rows from
' the entity's DAO recordset lstEnreg or, when there is none, from its memo array filtered by
' CodeEnreg. It builds one ListView column per heading in Titrelst, sizes and places the grid over
' this form, pluralises the title, and stores the entity in entite before calling ShowDialog.
' MajEntiteDepuisGrille and ChargerFormCache call back into that stored entite, so they rely on
' ChargerGrille having set it, and Timer1 is off for the whole load.
Option Strict Off
Option Explicit On

Imports System.Timers
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

    '**********************************************************
    '*  Attributs                                             *
    '**********************************************************


    '**********************************************************
    '*  Méthodes                                              *
    '**********************************************************

    Private Function KeyState(ByRef lKey As Integer) As Boolean
        ' True for any nonzero result of GetKeyState for the given key code; the result is not
        ' split into separate bits here.
        KeyState = GetKeyState(lKey) <> 0
    End Function

    ''' <summary>
    ''' Passes the record number held in entiteNumEnreg to the entity stored in entite, which
    ''' ChargerGrille sets just before opening the grid.
    ''' </summary>
    Public Sub MajEntiteDepuisGrille() 'Recalculer

        entite.MajNumEnreg(entiteNumEnreg)

    End Sub

    ''' <summary>
    ''' Works on the entity last stored in entite by ChargerGrille, delegating the whole display to
    ''' AfficheNonCourant.
    ''' </summary>
    Public Sub ChargerFormCache()

        entite.AfficheNonCourant()

    End Sub


    ' tests de validité des touches fonctions
    Private Sub CCOSEC_KeyPress(ByRef KeyAscii As Short)

        ' Keys.Enter has the value 13, the carriage return code, so pressing Enter acts as a click
        ' on the first command bar item; KeyAscii is left unchanged for every key.
        If KeyAscii = System.Windows.Forms.Keys.Enter Then

            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds frmGrille.lstValEntite from scratch for entiteappelante, then blocks in ShowDialog
    ''' until the grid closes. Titrelst is read as pairs: even positions hold headings and odd
    ''' positions the field names to read. For example "Nom|NOM|Ville|VILLE" gives columns sel, Nom,
    ''' Ville and a hidden Num holding the 1-based row number.
    ''' </summary>
    Public Function ChargerGrille(ByRef entiteappelante As ctlEntite)

        Dim Itmx As System.Windows.Forms.ListViewItem
        Dim ind As Integer
        Dim indtbp As Integer
        Dim j As Integer
        Dim EnrCour As Integer
        Dim i As Integer
        Dim k As Integer
        Dim StrEcomob As String
        Dim lvwX As Integer

        Dim MonField As DAO.Field

        Dim mColumn As System.Windows.Forms.ColumnHeader
        Dim newWidth As Integer
        Dim TextValue As String
        Dim titre As String
        Dim ValeurEnreg As String


        ' Pour éviter l'erreur 5 : argument invalide
        'si on charge une grille pour l'entite tantieme propriétaire et
        'lorsque l'utilisateur à choisi un local (COM ou AD) en l'absence
        'de BdService
        'renvoie un nom de champ inexistant dans un objet persistant
        ' Génère une erreur : car non résolvable (Service ne peut être getté
        ' et  mCurFiche.RMVcodeLocal renvoie une chaine vide (mCurFiche
        ' recordset de BI)
        If TypeCD = "TP" And Not BdService _
            And entiteappelante.Titre = "REDEVABLE" Then
            ' All three conditions are evaluated, and when they all hold, nothing is cleared or
            ' built and entite keeps its previous value.
            Exit Function
        End If

        ' Errors 3265 and 5 are written to the console and skipped with Resume Next, so a failing
        ' statement is abandoned and loading goes on; any other error ends the method at L1
        ' without opening the grid.
        On Error GoTo L1

        'on réinit les handicaps pour ne pas gener l''affichage des fiches
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' Kept off while the grid is built, and re-enabled with compteurTimer reset only once
        ' loading has succeeded.
        Timer1.Enabled = False

        ' Columns and items are both cleared so the previous entity's layout never mixes with this
        ' one; columns are re-added in the order sel, headings, Num.
        frmGrille.lstValEntite.Columns.Clear()
        frmGrille.lstValEntite.Items.Clear()
        frmGrille.lstValEntite.View = System.Windows.Forms.View.Details
        frmGrille.lstValEntite.MultiSelect = False
        frmGrille.lstValEntite.View = System.Windows.Forms.View.List

        Dim rstapp As DAO.Recordset
        rstapp = entiteappelante.lstEnreg

        Dim tbmemo() As TypeTbMemo
        Dim mTitre() As String
        mTitre = Split(entiteappelante.Titrelst, "|")

        frmGrille.lstValEntite.View = System.Windows.Forms.View.Details

        ' Used only for TextWidth measurements, and disposed before ShowDialog or in the error
        ' path.
        Dim grGrille As System.Drawing.Graphics = frmGrille.CreateGraphics()

        If rstapp IsNot Nothing Then


            ' The position is saved before MoveFirst so the caller's current record can be
            ' restored and selected once every row has been read.
            EnrCour = rstapp.AbsolutePosition
            rstapp.MoveFirst()

            j = rstapp.Fields.Count

            'création de la premiere colonne invisible qui nous sert
            'de clé
            k = 1

            ' The first column shows each item's own Text, and its width is twice the measured
            ' width of "sel".
            newWidth = TextWidth(grGrille, frmGrille, "sel") * 2
            mColumn = frmGrille.lstValEntite.Columns.Add("selection", "sel", newWidth)

            mColumn.Text = "sel"
            k = k + 1

            ' ind is also bumped inside the loop, so it steps by two and only even positions
            ' become headings: with UBound 3, columns are made for mTitre(0) and mTitre(2).
            For ind = 0 To UBound(mTitre)

                newWidth = TextWidth(grGrille, frmGrille, mTitre(ind)) * 1.8
                mColumn = frmGrille.lstValEntite.Columns.Add(mTitre(ind), mTitre(ind), newWidth)
                mColumn.Text = mTitre(ind)
                ind = ind + 1
                k = k + 1

            Next ind

            ' Zero width keeps Num hidden, and it is always added after the headings, so it is the
            ' last column.
            mColumn = frmGrille.lstValEntite.Columns.Add("Num", "Num", 0)
            mColumn.Text = "Num"
            mColumn.Width = 0

            i = 1
            While Not rstapp.EOF

                Dim ltvitm As New System.Windows.Forms.ListViewItem
                ' A new ListViewItem already holds one subitem (its Text, under "sel"), so cells
                ' are normally added by Insert at increasing k; the update branches handle an item
                ' that already has a subitem at that index.
                Itmx = frmGrille.lstValEntite.Items.Add(ltvitm)


                If Itmx.SubItems.Count > 1 Then

                    ' Column 1 is always fed from the field named by mTitre(1), the first field
                    ' name.
                    Itmx.SubItems(1).Text = LectEnreg.DORROREL_PrendreValeur(rstapp.Fields(mTitre(1)))
                    Itmx.Text = LectEnreg.DORROREL_PrendreValeur(rstapp.Fields(mTitre(1)))

                Else

                    Itmx.SubItems.Insert(1, New   _
                      System.Windows.Forms.ListViewItem.ListViewSubItem _
                      (Nothing, LectEnreg.DORROREL_PrendreValeur(rstapp.Fields(mTitre(1)).Value)))

                End If
                ' Columns only grow: a value measuring 40 gives lvwX = 72, and the column is
                ' widened to 108 if narrower, i.e. 2.7 times the text width.
                lvwX = TextWidth(grGrille, frmGrille, Itmx.SubItems(1).Text) * 1.8

                If frmGrille.lstValEntite.Columns(1).Width < lvwX * 1.5 Then

                    frmGrille.lstValEntite.Columns(1).Width = lvwX * 1.5

                End If

                'on commence à la deuxieme colonne qui est la premiere colonne
                k = 2

                'pour l'ensemble de nos titres
                For ind = 2 To UBound(mTitre) - 1

                    ' With this increment, ind takes the odd values 3, 5 and so on up to UBound
                    ' while k moves one column at a time. For UBound 5, field mTitre(3) goes to
                    ' column 2 and mTitre(5) to column 3.
                    ind = ind + 1
                    ' Cleared first so that, if Fields() fails and the handler resumes at the next
                    ' statement, MonField is Nothing and the cell gets an empty string instead of
                    ' the previous field.
                    MonField = Nothing
                    MonField = rstapp.Fields(mTitre(ind))

                    'seulement si le champ existe
                    If MonField IsNot Nothing Then

                        'DOSSIER INTERMEDIAIRE
                        ' on teste si on a une valeur multiple
                        If Mid(MonField.Value.ToString(), 1, 1) = "{" Then


                            If Itmx.SubItems.Count > k Then

                                ' A value starting with "{" is shown without that character, with
                                ' "ë" expanded to "000" and "ê" to "00"; "{5ë" becomes "5000".
                                Itmx.SubItems(k).Text = Replace(Replace(Mid(LectEnreg.DORROREL_PrendreValeur(MonField), 2), "ë", "000"), "ê", "00")
                                Itmx.Text = Replace(Replace(Mid(LectEnreg.DORROREL_PrendreValeur(MonField), 2), "ë", "000"), "ê", "00")

                            Else

                                Itmx.SubItems.Insert(k, New _
                System.Windows.Forms.ListViewItem.ListViewSubItem( _
                Nothing, Replace(Replace((Mid((LectEnreg.DORROREL_PrendreValeur(MonField.Value)), 2)), "ë", "000"), "ê", "00")))

                            End If

                        Else
                            'FIN DOSSIER INTERMEDIAIRE

                            ValeurEnreg = LectEnreg.DORROREL_PrendreValeur(MonField.Value)

                            If Itmx.SubItems.Count > k Then
                                Itmx.SubItems(k).Text = ValeurEnreg
                                Itmx.Text = ValeurEnreg

                            Else

                                Itmx.SubItems.Insert(k, New _
                        System.Windows.Forms.ListViewItem.ListViewSubItem( _
                        Nothing, ValeurEnreg))

                            End If

                        End If 'DOSSIER INTERMEDIAIRE

                    Else

                        ' A field that could not be read still gets a cell, so later values stay
                        ' under their own headings.
                        Itmx.SubItems.Insert(k, New _
                        System.Windows.Forms.ListViewItem.ListViewSubItem( _
                        Nothing, ""))


                    End If

                    lvwX = TextWidth(grGrille, frmGrille, Itmx.SubItems(k).Text) * 1.8
                    If frmGrille.lstValEntite.Columns(k).Width < lvwX * 1.5 Then

                        frmGrille.lstValEntite.Columns(k).Width = lvwX * 1.5

                    End If

                    k = k + 1
                Next ind


                ' After the loop k is the index of the hidden Num column, which receives the
                ' record's 1-based position in the recordset.
                If Itmx.SubItems.Count > k Then

                    Itmx.SubItems(k).Text = CStr(i)

                    Itmx.Text = CStr(i)

                Else


                    Itmx.SubItems.Insert(k, _
                    New  _
                    System.Windows.Forms.ListViewItem.ListViewSubItem _
                    (Nothing, CStr(i)))

                End If

                i = i + 1
                rstapp.MoveNext()

            End While

            ' Restoring AbsolutePosition puts the recordset back on the caller's record. Rows were
            ' added in order from the first record, so item index EnrCour is that record's row.
            rstapp.AbsolutePosition = EnrCour

            frmGrille.lstValEntite.Items(EnrCour).Selected = True 'sélection de l'enregistrement courant

        Else ' sans recordset

            ' Rows here come from a copy of the memo array. ChercherDescription gives the
            ' TbNomChamps entry whose TbParam(j) names the value stored in tbVal(j).
            tbmemo = CType(VB6.CopyArray(entiteappelante.memo), TypeTbMemo())

            indtbp = ChercherDescription(entiteappelante.CodeEnreg, entiteappelante.TypeFic)

            'on commence à la deuxieme colonne qui est la premiere colonne
            k = 1

            newWidth = TextWidth(grGrille, frmGrille, "sel") * 1.8
            mColumn = frmGrille.lstValEntite.Columns.Add("selection", "sel", newWidth)

            mColumn.Text = "sel"
            k = k + 1

            'for ... next pour la création des colonnes
            For ind = 0 To UBound(mTitre)

                ' Headings start at a width equal to their character count and are widened only by
                ' the values placed under them; the loop steps by two as above.
                frmGrille.lstValEntite.Columns.Add(mTitre(ind), mTitre(ind), Len(mTitre(ind)))
                ind = ind + 1
                k = k + 1

            Next ind

            mColumn = frmGrille.lstValEntite.Columns.Add("Num", "Num", 0)
            mColumn.Text = "Num"
            mColumn.Width = 0

            i = 1

            'for ... next pour l'ajout des items
            For ind = 0 To UBound(tbmemo)

                'on ajoute les enregistrements plain avec declarations du même type
                If tbmemo(ind).CodeEnreg = entiteappelante.CodeEnreg Then

                    Dim newItem As New System.Windows.Forms.ListViewItem
                    ' Only memo entries with the entity's CodeEnreg get a row; i counts those
                    ' rows, not positions in tbmemo.
                    Itmx = frmGrille.lstValEntite.Items.Add(newItem)

                    'Ajout de code - 20/06/2006 - mantis 4775

                    For j = 0 To UBound(TbNomChamps(indtbp).TbParam)
                        ' Each parameter name is compared with every title, ignoring "{", and only
                        ' the first match is used because of Exit For; a parameter matching no
                        ' title adds no cell.
                        For k = 0 To UBound(mTitre)
                            'la comparaison reussit [13/04/2005]
                            If TbNomChamps(indtbp).TbParam(j) = Replace(mTitre(k), "{", "") Then


                                If k = 1 Then
                                    ' For a title marked with "{", the title text and every "}"
                                    ' are removed from the value: title "{ZONE" and value
                                    ' "{ZONE45}" give "45".
                                    If (InStr(mTitre(k), "{")) > 0 Then
                                        TextValue = Replace(tbmemo(ind).tbVal(j), mTitre(k), "")
                                        TextValue = Replace(TextValue, "}", "")
                                        If Itmx.SubItems.Count > 1 Then
                                            Itmx.SubItems(1).Text = TextValue
                                            Itmx.Text = TextValue

                                        Else
                                            Itmx.SubItems.Insert(1, New _
                                            System.Windows.Forms.ListViewItem.ListViewSubItem( _
                                            Nothing, TextValue))

                                        End If
                                    Else


                                        If Itmx.SubItems.Count > 1 Then
                                            Itmx.SubItems(1).Text = tbmemo(ind).tbVal(j)
                                            Itmx.Text = tbmemo(ind).tbVal(j)

                                        Else
                                            Itmx.SubItems.Insert(1, New _
                                            System.Windows.Forms.ListViewItem.ListViewSubItem( _
                                            Nothing, tbmemo(ind).tbVal(j)))


                                        End If
                                    End If
                                    lvwX = TextWidth(grGrille, frmGrille, Itmx.SubItems(1).Text) * 1.8
                                    If frmGrille.lstValEntite.Columns(1).Width < lvwX * 1.5 Then

                                        frmGrille.lstValEntite.Columns(1).Width = lvwX * 1.5

                                    End If

                                Else
                                    If (InStr(mTitre(k), "{")) > 0 Then
                                        TextValue = Replace(tbmemo(ind).tbVal(j), mTitre(k), "")
                                        TextValue = Replace(TextValue, "}", "")

                                        ' Title position k maps to column k \ 2 + 1, which puts
                                        ' the field name at odd k in its pair's column: k = 3
                                        ' gives column 2, k = 5 gives column 3.
                                        If Itmx.SubItems.Count > (k \ 2 + 1) Then
                                            Itmx.SubItems(k \ 2 + 1).Text = TextValue
                                            Itmx.Text = TextValue
                                        Else
                                            Itmx.SubItems.Insert(k \ 2 + 1, New _
                                            System.Windows.Forms.ListViewItem.ListViewSubItem( _
                                            Nothing, TextValue))
                                        End If
                                    Else
                                        StrEcomob = tbmemo(ind).tbVal(j)

                                        ' For an unmarked title, a value containing "{" keeps only
                                        ' what follows its first "{", minus every "}": "AB{12}"
                                        ' gives "12".
                                        If (InStr(StrEcomob, "{")) > 0 Then
                                            StrEcomob = Mid(StrEcomob, (InStr(StrEcomob, "{")) + 1)
                                            StrEcomob = Replace(StrEcomob, "}", "")
                                        End If
                                        If Itmx.SubItems.Count > (k \ 2 + 1) Then
                                            Itmx.SubItems(k \ 2 + 1).Text = StrEcomob
                                        Else
                                            Itmx.SubItems.Insert(k \ 2 + 1, New _
                                            System.Windows.Forms.ListViewItem.ListViewSubItem( _
                                              Nothing, StrEcomob))
                                        End If
                                    End If
                                    lvwX = TextWidth(grGrille, frmGrille, Itmx.SubItems((k \ 2) + 1).Text) * 1.8
                                    If frmGrille.lstValEntite.Columns((k \ 2) + 1).Width < lvwX * 1.5 Then

                                        frmGrille.lstValEntite.Columns((k \ 2) + 1).Width = lvwX * 1.5

                                    End If


                                End If
                                Exit For




                            End If
                        Next k
                        'Fin de code - 20/06/2006 - mantis 4775
                    Next j

                    ' Num goes at the last column index, so its place does not depend on how many
                    ' cells the matching loop added.
                    If Itmx.SubItems.Count > (frmGrille.lstValEntite.Columns.Count - 1) Then

                        Itmx.SubItems(frmGrille.lstValEntite.Columns.Count - 1).Text = CStr(i)

                        Itmx.Text = CStr(i)

                    Else

                        Itmx.SubItems.Insert(frmGrille.lstValEntite.Columns.Count - 1, _
                                       New  _
                                       System.Windows.Forms.ListViewItem.ListViewSubItem _
                                       (Nothing, CStr(i)))

                    End If
                    i = i + 1
                End If
            Next ind

        End If

        ' Places the grid below the top, history and search panels and to the right of the
        ' navigation panel, with fixed offsets.
        frmGrille.Top = Me.Top + pctTop.Height + pctHisto.Height + pctRech.Height - 100
        frmGrille.Left = Me.Left + pctNavig.Width + 70

        ' These sizes keep the grid's bottom edge Picture5.Height + 50 above this form's bottom
        ' and its right edge on this form's right edge; the list is then fitted inside.
        frmGrille.Height = Me.Height - (frmGrille.Top - Me.Top) - Picture5.Height - 50
        frmGrille.lstValEntite.Height = frmGrille.Height - frmGrille.lstValEntite.Top - 50
        frmGrille.Width = Me.Width - frmGrille.Left + Me.Left
        frmGrille.lstValEntite.Width = frmGrille.Width - 15

        'ajout d'un S à la fin du titre, ce qui correspond à un pluriel.
        ' 1. Cas 'AL' devient 'AUX' (Feuil AL de article devient Feuil AUX de articles
        If Strings.Right(entiteappelante.Titre, 2) = "AL" Then

            ' Replace with count 1 acts on the first match, so the strings are reversed to hit the
            ' last "AL": "GENERAL" becomes "GENERAUX".
            titre = StrReverse(Replace(StrReverse(entiteappelante.Titre), StrReverse("AL"), StrReverse("AUX"), 1, 1))
            ' mantis 10308 : Pb sur libellé de liste d'archives car il y a plusieurs types d'archives
            '2. Cas 'al' devient 'aux' (feuil al de article devient feuil aux de articles)
        ElseIf Strings.Right(entiteappelante.Titre, 2) = "al" Then
            titre = StrReverse(Replace(StrReverse(entiteappelante.Titre), StrReverse("al"), StrReverse("aux"), 1, 1))
            ' traitement erreur mantis 6901
        ElseIf Strings.Right(entiteappelante.Titre, 1) = "." Then
            titre = entiteappelante.Titre
            ' [31/01/07] - [FICHE BZ 542]
        ElseIf InStr(1, entiteappelante.Titre, "Commune ", CompareMethod.Text) >= 1 Then
            ' InStr matched regardless of case, but Replace is case-sensitive, so only the exact
            ' forms "Commune " and "COMMUNE " change.
            titre = Replace(entiteappelante.Titre, "Commune ", "Communes ")
            titre = Replace(titre, "COMMUNE ", "COMMUNES ")
        ElseIf Strings.Right(entiteappelante.Titre, 1) = "X" Then
            titre = entiteappelante.Titre
        Else
            ' The branches are tried in order, so a title ending in "AL" or "." never reaches the
            ' "Commune " test; otherwise a capital S is added when Pere is empty and a small s
            ' when it is not.
            titre = entiteappelante.Titre & IIf(entiteappelante.Pere = "", "S", "s")
        End If
        ' fin code 31/01/07


        frmGrille.lblTitre.Text = " Liste des " & titre

        ' Stored before ShowDialog so that MajEntiteDepuisGrille and ChargerFormCache act on this
        ' entity from now on.
        entite = entiteappelante

        Cursor.Current = System.Windows.Forms.Cursors.Arrow

        If Not Me.DesignMode Then
            ' The timer is turned back on only outside design mode.
            Timer1.Enabled = True
        End If

        compteurTimer = 0

        grGrille.Dispose()
        grGrille = Nothing

        ' ShowDialog blocks until the grid is closed, so the method returns only after that.
        frmGrille.ShowDialog()
        Exit Function
        Resume Next

L1:
        ' Only the error number is logged; Resume Next then continues after the statement that
        ' failed.
        If (Err().Number = 3265 OrElse Err().Number = 5) Then
            System.Console.WriteLine("Numéro erreur : ")
            System.Console.WriteLine(Err().Number)
            Resume Next
        End If

        ' Any other error ends here: the cursor is reset, the graphics released, and the grid is
        ' not shown.
        Cursor.Current = System.Windows.Forms.Cursors.Arrow
        If grGrille IsNot Nothing Then grGrille.Dispose()
        Exit Function

    End Function


End Class
