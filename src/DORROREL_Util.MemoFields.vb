' Loads memo records into Windows Forms controls, clears them again, and turns raw stored values
' into display text. The field names, natures and display formats come from the parallel tables
' TbNomChamps, TbNatureChamps and TbFormatChamps, all indexed by the same descriptor id.
' ChargerForm resolves each field name to a control with FindControl and passes the value, nature
' and format to ChargerTypeCtrl. RecupValMemo applies nearly the same rules but returns the text
' instead of writing it to a control. The ChercherEnreg functions and ChercherDescription find a
' table index by code with a linear scan and return -1 when nothing matches.
Imports Microsoft.VisualBasic.Compatibility

Partial Module DORROREL_Util

#Region " variables modules"
    Public AfficherTHLV As Boolean
#End Region

    ''' <summary>
    ''' Its object identity tags every strip that PopupMenu creates, so only those strips are ever
    ''' disposed.
    ''' </summary>
    Private ReadOnly MarquePopup As New Object

    ''' <summary>
    ''' Simuler le contextmenu de VB6.
    ''' </summary>
    Function PopupMenu(ByVal controlPop As Control, ByVal subMenu As ToolStripMenuItem, ByVal menuDirection As ToolStripDropDownDirection) As ContextMenuStrip
        ' Assigning the new strip replaces any context menu the control already had. A strip left
        ' by an earlier call here is released.
        Dim ancien As ContextMenuStrip = controlPop.ContextMenuStrip
        Dim pop As New ContextMenuStrip
        pop.Tag = MarquePopup
        pop.Items.Add(subMenu)
        controlPop.ContextMenuStrip = pop
        ' The old strip is disposed only after the new one is attached, and only if it carries the
        ' private tag, so a context menu set elsewhere is replaced but never disposed here.
        If ancien IsNot Nothing AndAlso ancien.Tag Is MarquePopup Then ancien.Dispose()
        ' As VB6's PopupMenu: the menu's items (the menu itself may be hidden), at the mouse.
        subMenu.DropDown.Show(Cursor.Position, menuDirection)
        Return pop
    End Function

    Public Function ChercherEnregPropRP(ByRef Cenr As String) As Short
        Dim trouve As Boolean
        Dim i As Short
        Dim X As Short

        trouve = False
        ' If TbPropRP is empty, UBound is -1, the loop never runs and the result is -1. If several
        ' rows share the code, the first one wins.
        X = UBound(TbPropRP)
        i = 0
        Do While i <= X
            If TbPropRP(i).CodeEnreg = Cenr Then
                trouve = True
                Exit Do
            End If
            i = i + 1
        Loop
        If trouve Then
            ChercherEnregPropRP = i
        Else
            ChercherEnregPropRP = -1
        End If
    End Function
    Public Function ChercherEnregNbatRP(ByRef Cenr As String) As Short
        Dim trouve As Boolean
        Dim i As Short
        Dim X As Short

        trouve = False
        X = UBound(TbNBatRP)
        i = 0
        Do While i <= X
            If TbNBatRP(i).CodeEnreg = Cenr Then
                trouve = True
                Exit Do
            End If
            i = i + 1
        Loop
        If trouve Then
            ChercherEnregNbatRP = i
        Else
            ChercherEnregNbatRP = -1
        End If
    End Function
    Public Function ChercherEnregVoieRP(ByRef Cenr As String) As Short
        Dim trouve As Boolean
        Dim i As Short
        Dim X As Short

        trouve = False
        X = UBound(TbFanrRP)
        i = 0
        Do While i <= X
            If TbFanrRP(i).CodeEnreg = Cenr Then
                trouve = True
                Exit Do
            End If
            i = i + 1
        Loop
        If trouve Then
            ChercherEnregVoieRP = i
        Else
            ChercherEnregVoieRP = -1
        End If
    End Function
    Public Function ChercherEnregBatRP(ByRef Cenr As String) As Short
        Dim trouve As Boolean
        Dim i As Short
        Dim x As Short

        ' Any runtime error in the scan, such as an unallocated TbBatRP, jumps to L1 and gives -1,
        ' the same as "not found".
        On Error GoTo L1

        trouve = False
        x = UBound(TbBatRP)
        i = 0
        Do While i <= x
            If TbBatRP(i).CodeEnreg = Cenr Then
                trouve = True
                Exit Do
            End If
            i = i + 1
        Loop
        If trouve Then

            ChercherEnregBatRP = i
        Else
            ChercherEnregBatRP = -1
        End If
        Exit Function
        Resume Next
L1:
        ChercherEnregBatRP = -1
        Exit Function

    End Function


    Public Function ChercherEnregMemo(ByRef tbMemo() As TypeTbMemo, ByRef Cenr As String, Optional ByRef idenr_min As Short = 0, Optional ByRef idenr_max As Short = -1) As Short
        Dim trouve As Boolean
        Dim i As Short

        On Error GoTo L0

        ' Any non-zero bound, including the default -1, is replaced by the last index of tbMemo.
        ' Only 0 keeps the scan ending at index 0. Because the parameter is ByRef, the caller's
        ' variable receives the new bound.
        If idenr_max <> 0 Then idenr_max = UBound(tbMemo)
        trouve = False
        ' The scan starts at idenr_min. An out-of-range start or an unallocated array raises an
        ' error, which goes to L0 and returns -1.
        For i = idenr_min To idenr_max
            If tbMemo(i).CodeEnreg = Cenr Then
                trouve = True
                Exit For
            End If
        Next i
        If trouve Then
            ChercherEnregMemo = i
        Else
            ChercherEnregMemo = -1
        End If
        Exit Function
L0:
        ChercherEnregMemo = -1
    End Function
    ''' <summary>
    ''' Returns a copy of an array, as the VB6 assignment of one array to another did.
    ''' </summary>
    Public Function CopyArray(ByVal Source As Object) As Object
        CopyArray = Compatibility.VB6.CopyArray(Source)
    End Function
    Public Function ChercherDescription(ByRef Cenr As String, ByRef TypeENR As String) As Short
        Dim trouve As Boolean
        Dim i As Short
        On Error Resume Next
        On Error GoTo L0

        trouve = False
        For i = 0 To UBound(TbNomChamps)
            ' The record code must match exactly, but the file type is compared case-insensitively
            ' through UCase, so "ir" matches "IR".
            If (TbNomChamps(i).CodeEnreg = Cenr AndAlso UCase(TbNomChamps(i).CodeFic) = UCase(TypeENR)) Then
                trouve = True
                Exit For
            End If
        Next i
        If trouve Then
            ChercherDescription = i
        Else
            ChercherDescription = -1
        End If
        Exit Function
L0:
        ChercherDescription = -1
    End Function

    Public Function RecupChampNonVisible(ByRef cle As String) As Boolean
        Dim ret As Boolean
        Try
            ret = False
            ' Exit Function inside the Try still runs Finally, so an empty collection returns
            ' False through ret.
            If CollNonVisible.Count = 0 Then
                ret = False
                Exit Function
            End If
            If CollNonVisible.Contains(cle) Then
                ' The result is True only when the key exists and its item is not Nothing. Any
                ' exception is swallowed and leaves False.
                ret = (CollNonVisible(cle) IsNot Nothing)

            Else
                ret = False
            End If
        Catch ex As Exception
        Finally
            RecupChampNonVisible = ret
        End Try
    End Function

    Public Function RecupValSigne(ByRef valeur As String) As String

        ' Only the first two characters and the trailing marker are used. For example, "12{" gives
        ' "1,20", "12}" gives "-1,20", "12E" gives "+1,25" and "12N" gives "-1,25". Any other
        ' string is returned unchanged.
        If Right(valeur, 1) = "{" Or Right(valeur, 1) = "‚" Then
            'Signe POSITIF
            RecupValSigne = Mid(valeur, 1, 1) & "," & Mid(valeur, 2, 1) & "0"
        ElseIf Right(valeur, 1) = "}" Or Right(valeur, 1) = "Š" Then
            'Signe NEGATIF
            RecupValSigne = "-" & Mid(valeur, 1, 1) & "," & Mid(valeur, 2, 1) & "0"
        ElseIf Right(valeur, 1) = "E" Then
            'Signe POSITIF
            RecupValSigne = "+" & Mid(valeur, 1, 1) & "," & Mid(valeur, 2, 1) & "5"
        ElseIf Right(valeur, 1) = "N" Then
            'Signe NEGATIF
            RecupValSigne = "-" & Mid(valeur, 1, 1) & "," & Mid(valeur, 2, 1) & "5"
        Else
            RecupValSigne = valeur
        End If
        ' A positive zero such as "00{" becomes an empty string. "00}" gives "-0,00", which is
        ' kept.
        If RecupValSigne = "0,00" Then RecupValSigne = ""

    End Function


#Region "Chargement des controls"

    Public Sub ChargerTypeCtrl(ByRef Ctrl As Control,
                               ByRef valeur As String,
                               ByRef Nature As String,
                               ByRef FormatAff As String,
                               ByRef Codeenr As String,
                               ByRef CodeFic As String)
        ' With Resume Next, a failing step is skipped and the next one runs. A Ctrl of Nothing
        ' matches none of the TypeOf tests, so nothing happens.
        On Error Resume Next
        If TypeOf Ctrl Is TextBox Then

            ' An empty value always blanks the box, whatever the nature or format.
            If valeur = "" Then
                Ctrl.Text = ""
            Else
                If Nature = "N" Then
                    ' For example, format "9999V99" becomes the pattern "000000", so "1234" is
                    ' padded to "001234". NBdec = 7 - 5 = 2, which splits it into "0012,34" before
                    ' CDbl. CDbl reads the comma according to the current culture. Because valeur
                    ' is ByRef, the padded text reaches the caller's variable.
                    If InStr(FormatAff, "V") > 0 Then
                        valeur = VB6.Format(valeur, Replace(Replace(FormatAff, "9", "0"), "V", ""))
                        Dim NBdec As Short
                        NBdec = Len(FormatAff) - InStr(FormatAff, "V")
                        Ctrl.Text = CStr(CDbl(Mid(valeur, 1, Len(valeur) - NBdec) & "," & Mid(valeur, Len(valeur) - NBdec + 1)))
                    Else
                        If FormatAff <> "" Then
                            Ctrl.Text = VB6.Format(valeur, FormatAff)
                        Else
                            Ctrl.Text = VB6.Format(valeur, "#,###")
                        End If
                    End If
                Else
                    If Nature = "X" Then
                        If FormatAff = "S9V99" Then
                            Ctrl.Text = RecupValSigne(valeur)
                        Else
                            ' Everything up to and including the first "{" is dropped and every
                            ' "}" is removed, so "AB{12}" becomes "12".
                            If InStr(valeur, "{") > 0 Then
                                valeur = Mid(valeur, InStr(valeur, "{") + 1)
                                valeur = Replace(valeur, "}", "")
                            End If
                        End If

                        If FormatAff = "Z9V99" Or FormatAff = "Z99V99" Then
                            ' The first character is kept, and the trimmed last four characters
                            ' are formatted "00.00". The lookup below then runs on this formatted
                            ' value and overwrites the text.
                            valeur = Left(valeur, 1) & VB6.Format(Trim(Right(valeur, 4)), "00.00")
                            Ctrl.Text = valeur
                        End If

                        If FormatAff <> "S9V99" And FormatAff <> "IR_LXCX" Then
                            ' The lookup key joins the file code, the control name, the record
                            ' code and the value. The returned text also replaces valeur for the
                            ' caller.
                            valeur = MDIDGI.RecupEquivListe(valeur, CodeFic & Ctrl.Name & Codeenr & valeur)
                            Ctrl.Text = valeur
                        End If


                        ' IR_LXCX lookups use the fixed field part "L1C131" instead of the control
                        ' name. Under any other file code, an IR_LXCX value leaves the stripped
                        ' text untouched.
                        If CodeFic = "IR" And FormatAff = "IR_LXCX" Then
                            valeur = MDIDGI.RecupEquivListe(valeur, CodeFic & "L1C131" & valeur)
                            Ctrl.Text = valeur
                        End If
                    Else
                        If Nature = "D" Then
                            If FormatAff = "AAAAMMJJ" Then
                                ' The eight digits are first split with slashes as year/month/day
                                ' and then reformatted as day/month/year.
                                Ctrl.Text = VB6.Format(VB6.Format(valeur, "####/##/##"), "DD/MM/YYYY")
                            Else
                                If FormatAff = "JJMMAAAA" Then
                                    Ctrl.Text = VB6.Format(VB6.Format(valeur, "##/##/####"), "DD/MM/YYYY")
                                Else
                                    If FormatAff = "AAAA" Then
                                        Ctrl.Text = VB6.Format(valeur, "####")
                                    Else
                                        ' Any other date format is applied first, and the result
                                        ' is reformatted as day/month/year.
                                        Ctrl.Text = VB6.Format(VB6.Format(valeur, FormatAff), "DD/MM/YYYY")
                                    End If
                                End If
                            End If
                        Else
                            Ctrl.Text = valeur
                        End If
                    End If
                End If
            End If
        Else
            If TypeOf Ctrl Is CheckBox Then
                ' Any non-empty value checks the box. The control is disabled so the loaded value
                ' can only be viewed.
                DirectCast(Ctrl, CheckBox).Checked = IIf(valeur = "", False, True)
                Ctrl.Enabled = False
            ElseIf TypeOf Ctrl Is RadioButton Then
                ' IIf returns Object, so an empty value shows "0" as the caption, and any other
                ' value becomes the caption itself.
                Ctrl.Text = IIf(valeur = "", 0, valeur)
                DirectCast(Ctrl, RadioButton).Checked = IIf(valeur = "", False, True)
                Ctrl.Enabled = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' Recup la valeur a memoriser dans le buffer
    ''' </summary>
    Public Function RecupValMemo(ByRef NomChamp As String, ByVal valeur As String, ByRef Nature As String, ByRef FormatAff As String,
                                 ByRef Codeenr As String, ByRef CodeFic As String) As String
        Try
            If valeur = "" Then
                Return ""
            End If
            If Nature = "N" Then
                If InStr(FormatAff, "V") > 0 Then
                    valeur = VB6.Format(valeur, Replace(Replace(FormatAff, "9", "0"), "V", ""))
                    Dim NBdec As Short
                    NBdec = Len(FormatAff) - InStr(FormatAff, "V")
                    Return CStr(CDbl(Mid(valeur, 1, Len(valeur) - NBdec) & "," & Mid(valeur, Len(valeur) - NBdec + 1)))
                Else
                    If FormatAff <> "" Then
                        Return VB6.Format(valeur, FormatAff)
                    Else
                        ' Unlike ChargerTypeCtrl, which uses "#,###", the default numeric pattern
                        ' here is "# ###". valeur is ByVal, so the caller's string is unchanged.
                        Return VB6.Format(valeur, "# ###")
                    End If
                End If
            Else
                If Nature = "X" Then
                    If FormatAff = "S9V99" Then
                        Return RecupValSigne(valeur)
                    Else
                        If InStr(valeur, "{") > 0 Then
                            valeur = Mid(valeur, InStr(valeur, "{") + 1)
                            valeur = Replace(valeur, "}", "")
                        End If
                    End If

                    If FormatAff <> "S9V99" And FormatAff <> "IR_LXCX" Then
                        ' The key uses NomChamp where ChargerTypeCtrl uses the control name. There
                        ' is no Z9V99 step here, so those formats go straight to the lookup.
                        valeur = MDIDGI.RecupEquivListe(valeur, CodeFic & NomChamp & Codeenr & valeur)
                        Return valeur
                    End If

                    ' For an X value with format IR_LXCX under a file code other than "IR", no
                    ' Return is reached and the function returns Nothing.
                    If CodeFic = "IR" And FormatAff = "IR_LXCX" Then
                        valeur = MDIDGI.RecupEquivListe(valeur, CodeFic & "L1C131" & valeur)
                        Return valeur
                    End If
                Else
                    If Nature = "D" Then
                        If FormatAff = "AAAAMMJJ" Then
                            Return VB6.Format(VB6.Format(valeur, "####/##/##"), "DD/MM/YYYY")
                        Else
                            If FormatAff = "JJMMAAAA" Then
                                Return VB6.Format(VB6.Format(valeur, "##/##/####"), "DD/MM/YYYY")
                            Else
                                If FormatAff = "AAAA" Then
                                    Return VB6.Format(valeur, "####")

                                Else
                                    Return VB6.Format(VB6.Format(valeur, FormatAff), "DD/MM/YYYY")
                                End If
                            End If
                        End If
                    Else
                        Return valeur
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any conversion error, such as CDbl failing on non-numeric input, yields an empty
            ' string.
            RecupValMemo = ""
        End Try
    End Function

    Public Sub ViderFormMemo(ByRef id As Short, ByRef frm As Form, ByRef tbMem() As TypeTbMemo)
        Dim i As Short
        Dim Ctrl As Control
        Dim FormatAff As String
        Dim Nature As String
        Dim Codeenr As String
        Dim CodeFic As String
        Dim Valeur As String
        On Error Resume Next
        ' Index 0 of TbParam is skipped, as in ChargerForm. Loading an empty value blanks text
        ' boxes, and unchecks and disables check boxes and radio buttons.
        For i = 1 To UBound(TbNomChamps(id).TbParam)
            ' Resetting first means that if FindControl fails under Resume Next, the previous
            ' control is not cleared a second time.
            Ctrl = Nothing
            Ctrl = FindControl(frm, TbNomChamps(id).TbParam(i))
            Valeur = ""
            Nature = ""
            FormatAff = ""
            Codeenr = ""
            CodeFic = ""
            ChargerTypeCtrl(Ctrl, Valeur, Nature, FormatAff, Codeenr, CodeFic)
        Next i
    End Sub

    Public Function FormaterAdrProp(ByRef AdrProp As String) As String
        Dim NumVoie As Short
        Dim IndRep As String
        Dim CodeVoie As String
        Dim LibVoie As String
        On Error Resume Next
        ' The layout is fixed: characters 1 to 4 hold the number, 5 the repetition index, 6 to 9
        ' the street code and 10 onward the label. Val of an empty or non-numeric prefix gives 0,
        ' and the number is then omitted.
        NumVoie = Val(Mid(AdrProp, 1, 4))
        IndRep = Mid(AdrProp, 5, 1)
        CodeVoie = Mid(AdrProp, 6, 4)
        LibVoie = Mid(AdrProp, 10)
        ' The nested LTrims remove blank parts. For example, "  12B    RUE" gives "12 B RUE", and
        ' with a blank index it gives "12 RUE".
        FormaterAdrProp = LTrim(IIf(NumVoie = 0, "", NumVoie) & " " & LTrim(IndRep & " " & LTrim(CodeVoie & " " & LibVoie)))
    End Function

    Public Sub ChargerForm(ByRef id As Short, ByRef idenreg As Integer, ByRef frm As Form, ByRef tbMem() As TypeTbMemo,
                           ByRef RecordPere As DAO.Recordset)
        Dim i As Short
        Dim Ctrl As Control
        Dim FormatAff As String
        Dim Nature As String
        Dim Codeenr As String
        Dim CodeFic As String
        Dim Valeur As String
        On Error Resume Next
        If id >= 0 Then
            ' The record is loaded when its code equals the descriptor's code, or when one of the
            ' two codes is empty and the other is A1, P600 or TEST.
            If (TbNomChamps(id).CodeEnreg = tbMem(idenreg).CodeEnreg _
                OrElse (TbNomChamps(id).CodeEnreg = "A1" AndAlso tbMem(idenreg).CodeEnreg = "")) _
                Or (TbNomChamps(id).CodeEnreg = "" And tbMem(idenreg).CodeEnreg = "A1") _
                Or (TbNomChamps(id).CodeEnreg = "P600" And tbMem(idenreg).CodeEnreg = "") _
                Or (TbNomChamps(id).CodeEnreg = "" And tbMem(idenreg).CodeEnreg = "P600") _
                Or (TbNomChamps(id).CodeEnreg = "TEST" And tbMem(idenreg).CodeEnreg = "") _
                Or (TbNomChamps(id).CodeEnreg = "" AndAlso tbMem(idenreg).CodeEnreg = "TEST") Then

                For i = 1 To UBound(TbNomChamps(id).TbParam)
                    Ctrl = Nothing
                    Ctrl = FindControl(frm, TbNomChamps(id).TbParam(i))
                    FormatAff = TbFormatChamps(id).TbParam(i)
                    Nature = TbNatureChamps(id).TbParam(i)
                    ' A value array shorter than the field list leaves the extra controls
                    ' untouched. tbVal(i) is passed ByRef, so the reformatted text written by
                    ' ChargerTypeCtrl lands back in tbMem.
                    If i <= UBound(tbMem(idenreg).tbVal) AndAlso id <= UBound(TbNomChamps) Then
                        ChargerTypeCtrl(Ctrl, tbMem(idenreg).tbVal(i), Nature, FormatAff, TbNomChamps(id).CodeEnreg, TbNomChamps(id).CodeFic)
                    End If
                Next i
            End If
        End If

        '--------------------------------------------------- PRENDRE LES VALEURS DU FORM PRINCIPAL
        If Not RecordPere Is Nothing Then
            For i = 0 To RecordPere.Fields.Count - 1
                Ctrl = Nothing
                Ctrl = FindControl(frm, (RecordPere.Fields(i)).Name)

                ' Each field of the parent record fills the control with the same name. With no
                ' nature, the value is shown as plain text.
                Valeur = LectEnreg.DORROREL_PrendreValeur(RecordPere.Fields(i))
                FormatAff = ""
                Codeenr = ""
                CodeFic = ""
                Nature = ""
                ChargerTypeCtrl(Ctrl, Valeur, Nature, FormatAff, Codeenr, CodeFic)
            Next
        End If

        'particularite : mettre l'année de traitement dans le champ année qui est en tête ET RNDI
        On Error Resume Next
        ' The header values are applied after the records, so they win over any same-named control
        ' filled earlier.
        Ctrl = Nothing
        Ctrl = FindControl(frm, "AnneeTrait")
        ChargerTypeCtrl(Ctrl, AnneeCD, "", "", "", "")
        '---------------------------------------------------------- Tetes bilansdettes
        Ctrl = Nothing
        Ctrl = FindControl(frm, "ccodep")
        ' Only the first two characters of DptCD are shown.
        ChargerTypeCtrl(Ctrl, Left(DptCD, 2), "", "", "", "")
        Ctrl = Nothing
        Ctrl = FindControl(frm, "ccocom")
        ChargerTypeCtrl(Ctrl, NumCommune, "", "", "", "")

        ' The active form is refreshed, which is not necessarily frm, so it repaints with the
        ' loaded values.
        If Not Form.ActiveForm Is Nothing Then Form.ActiveForm.Refresh()
    End Sub
#End Region


End Module
