Imports Microsoft.VisualBasic.Compatibility

Partial Module DORROREL_Util

    ''' <summary>
    ''' Compresses runs before export: two or more consecutive '0' become Chr(232 + count) and two
    ''' or more consecutive '$' become Chr(190 + count). A lone '0' or '$' is copied unchanged.
    ''' Example: "A000B" gives "A" &amp; Chr(235) &amp; "B". DORROREL_DecoderChaine reverses this.
    ''' </summary>
    Public Function AnalyseChaine(ByRef chaine As String) As String

        ' * private variables *
        '
        ' ----------------------------------
        ' -| nc                      |Int/2|-
        ' -| nocarfixe               |Int/2|-
        ' -| lettre2                 | Car |-
        ' -| lettre                  | Car |-
        ' ----------------------------------
        '
        ' * declaration of variables *
        '
        ' ----------------------------------
        ' -|I                         |Int |-
        '
        ' ----------------------------------
        '
        '
        ' Variables annotation
        ' -| Name                  | Type | Description
        ' ------------------------------------------------
        ' -| chaine                |String| Chaîne à encoder
        '
        ' ------------------------------------------------
        '
        Dim I As Integer
        Dim lettre2 As New VB6.FixedLengthString(1) ' Lettre analysée
        Dim lettre As New VB6.FixedLengthString(1) ' Lettre analysée

        ' ================================================================
        ' Chaine encodée : une suite de 0 est codée 232 + nb de 0 consécutifs
        '                  une suite de $ est codée 190 + nb de $ consécutifs
        '      voir BtnSupprimmer_Click( )
        '
        ' Cette fonction remet les $ et 0 dans le cadre avant l'exportation
        '
        ' ================================================================
        '
        On Error GoTo Fin_AnalyseChaine
        Dim nc As Short ' Nombre des $ consécutifs
        Dim nocarfixe As Short ' Numéro d'occurence du caractère enivisagé

        nc = 0
        nocarfixe = 0
        ' Starting empty sends the first character to Case Else, so no run is open yet.
        lettre2.Value = ""
        lettre.Value = ""

        Dim strEnregExport As System.Text.StringBuilder = New System.Text.StringBuilder("")
        ' ------------------------------------------------------------------
        ' Codée
        ' ------------------------------------------------------------------
        For I = 1 To Len(chaine)
            lettre.Value = Mid(chaine, I, 1)

            ' The branch depends on the previous character, because a '$' or '0' only extends a
            ' run when it follows the same character.
            Select Case lettre2.Value

                Case "$"
                    '---------------
                    '--TRAITEMENT $
                    '---------------
                    If lettre.Value = "$" Then
                        ' Caps a '$' run at 41 so its marker stays at most Chr(231), below the
                        ' zero range the decoder checks for (above 232). Longer runs are split
                        ' into several markers.
                        If nc > 40 Then
                            strEnregExport.Append(Chr(CShort(nc + 190)))
                            nc = 0
                        End If
                        nc = nc + 1
                    Else
                        If nc > 1 Then
                            strEnregExport.Append(Chr(CShort(nc + 190)))
                        Else
                            strEnregExport.Append("$")
                        End If
                        nc = 0

                        ' The run that just ended is already written, so a following '0' opens a
                        ' new zero run instead of being copied.
                        If lettre.Value = "0" Then
                            nocarfixe = 1
                        Else
                            strEnregExport.Append(lettre.Value)
                        End If

                    End If
                Case "0"
                    '--------------
                    '--TREAT 0
                    '--------------

                    If lettre.Value = "0" Then
                        ' Caps a zero run at 9, so its marker is at most Chr(241).
                        If nocarfixe > 8 Then
                            strEnregExport.Append(Chr(nocarfixe + 232))
                            nocarfixe = 0
                        End If
                        nocarfixe = nocarfixe + 1
                    Else
                        If nocarfixe > 1 Then
                            strEnregExport.Append(Chr(nocarfixe + 232))
                        Else
                            strEnregExport.Append("0")
                        End If
                        nocarfixe = 0

                        If lettre.Value = "$" Then
                            nc = 1
                        Else
                            strEnregExport.Append(lettre.Value)
                        End If

                    End If
                    '-----------------------------CAS NORMAL------------------------------

                Case Else

                    If lettre.Value = "$" Then
                        nc = 1
                    Else
                        If lettre.Value = "0" Then
                            nocarfixe = 1
                        Else
                            strEnregExport.Append(lettre.Value)

                        End If
                    End If

            End Select

            ' Keeps the previous character for the next pass.
            lettre2.Value = lettre.Value
        Next I

        ' A run is only written when a different character breaks it. Only the last character
        ' shows which run is still open at the end. An empty input writes nothing.
        If lettre.Value = "$" And nc > 0 Then
            If nc > 1 Then
                strEnregExport.Append(Chr(CShort(nc + 190)))
            Else
                strEnregExport.Append("$")
            End If

        ElseIf lettre.Value = "0" And nocarfixe > 0 Then
            If nocarfixe > 1 Then
                strEnregExport.Append(Chr(nocarfixe + 232))
            Else
                strEnregExport.Append("0")
            End If
        End If

        Return strEnregExport.ToString()

Fin_AnalyseChaine:
        ' After the message, whatever was built so far is returned. The caller gets partial
        ' output, not an error.
        MsgBox("Erreur AnalyseChaine : " & Err.Description)

        Return strEnregExport.ToString()
    End Function

    Public Function DORROREL_DecoderChaine(ByRef chaine As String) As String

        ' * declaration of variables *
        '
        ' ----------------------------------
        ' -|I                         |Int |
        ' -|LONGEUR_MAXI              |Int |-
        ' ----------------------------------
        ' ----------------------------------
        Dim I As Integer
        Dim j As Integer
        Dim lettre As New VB6.FixedLengthString(1) ' Lettre analysée
        Dim ch As System.Text.StringBuilder
        Dim lx As Short
        '
        ' Variables annotation
        ' -| Name                  | Type | Description
        ' ------------------------------------------------
        ' -| chaine                |String| Chaîne encodée
        '
        ' ------------------------------------------------
        '
        Try
            Dim LONGEUR_MAXI As Integer
            LONGEUR_MAXI = 400000 ' Premier bloc de 400 K-Octets pour éviter des modifications constantes (Modif 6 Juin 2000)


            ' ================================================================
            ' Chaine encodée :une suite de 0 est codée 232 + nb de 0 consécutifs
            '                 une suite de $ est codé.e 190 + nb de $ consécutifs
            '      voir BtnSupprimmer_Click( )
            '
            ' Cette fonction remet les $ et 0 dans le cadre avant l'exportation
            '
            ' ================================================================
            '
            ' * Code of DORROREL_DecoderChaine *

            ch = New System.Text.StringBuilder
            Dim IndChUTF8 As Integer
            IndChUTF8 = 1
            For I = 1 To Len(chaine)
                ' Asc reads the same code that Chr wrote in AnalyseChaine. Any input character
                ' whose code is above 190 is read as a marker, so it does not survive the round
                ' trip.
                lx = Asc(Mid(chaine, I, 1))
                ' The zero test must come first, because zero markers are also above 190. Example:
                ' Chr(235) gives "000" and Chr(195) gives "$$$$$".
                If lx > 232 Then
                    j = Len(New String("0"c, lx - 232))

                    If (IndChUTF8 + j) > LONGEUR_MAXI Then
                        LONGEUR_MAXI = LONGEUR_MAXI + 400000
                    End If
                    ch.Append(New String("0"c, lx - 232))
                    IndChUTF8 = IndChUTF8 + j

                ElseIf lx > 190 Then
                    j = Len(New String("$"c, CShort(lx - 190)))

                    If (IndChUTF8 + j) > LONGEUR_MAXI Then
                        LONGEUR_MAXI = LONGEUR_MAXI + 400000
                    End If
                    ch.Append(New String("$"c, CShort(lx - 190)))
                    IndChUTF8 = IndChUTF8 + j

                Else
                    j = 1

                    If (IndChUTF8 + j) > LONGEUR_MAXI Then

                        LONGEUR_MAXI = LONGEUR_MAXI + 400000
                    End If

                    ch.Append(Mid(chaine, I, 1))
                    IndChUTF8 = IndChUTF8 + 1

                End If
            Next I

            DORROREL_DecoderChaine = ch.ToString()

        Catch ex As Exception

            MsgBox("Erreur AnalyseChaine : " & Err.Description)
            ' On failure the result is an empty string, not partial output.
            DORROREL_DecoderChaine = ""

        End Try

    End Function
    Public Function DORROREL_DecoderMemo(ByRef Memo As String, ByRef tbMemo() As TypeTbMemo)

        ' * declaration of variables *
        '
        ' ----------------------------------
        ' -|i                         |Int |-
        '
        ' ----------------------------------
        '
        '
        ' Variables annotation
        ' -| Name                  | Type | Description
        ' ------------------------------------------------
        ' -| memo                  |String| Mémo encodé
        ' -| tbmemo() As TypeTbMemo| array of TypeTbMemo| Enregistrements décodés
        '
        ' ------------------------------------------------
        '
        On Error GoTo fin_erreur
        Dim i As Short
        Dim ch As String
        Dim tbl() As String
        ch = DORROREL_DecoderChaine(Memo)
        ' After decoding, '@' separates records and '$' separates fields. A compressed '$' run
        ' therefore expands into consecutive empty fields.
        tbl = Split(ch, "@")
        ReDim tbMemo(UBound(tbl))

        ' i is a Short, so more than 32767 records overflow. Execution then jumps to fin_erreur
        ' and the function returns False.
        For i = 0 To UBound(tbl)
            tbMemo(i).tbVal = Split(tbl(i), "$")
            ' The first field of each record is its record code.
            tbMemo(i).CodeEnreg = tbMemo(i).tbVal(0)
        Next i

        DORROREL_DecoderMemo = True
        Exit Function


fin_erreur:
        DORROREL_DecoderMemo = False
    End Function

    Public Function FormaterDNUPRO(ByRef numerocompte As String) As String

        ' * declaration of variables *
        '
        ' ----------------------------------
        Dim rac As String, complement As String
        '
        '
        '
        ' Variables annotation
        ' -| Name                  | Type | Description
        ' ------------------------------------------------
        ' -| numerocompte          |String| Le numéro du compte
        '
        ' ------------------------------------------------
        '
        On Error Resume Next

        FormaterDNUPRO = ""

        ' An empty number returns "".
        If numerocompte = "" Then Exit Function
        rac = Mid(numerocompte, 1, 1)
        complement = Mid(numerocompte, 2)

        ' Only the part after the first character is padded, to five digits. Example: "A12" gives
        ' "A00012". Val reads the leading digits, so non-numeric text pads to "00000". Parts of
        ' five or more characters are kept as they are.
        If Len(complement) < 5 Then complement = VB6.Format(Val(complement), "00000")

        FormaterDNUPRO = rac & complement

    End Function

    Function FormaterDNUPER(ByRef numeropersonne As String) As String

        '
        ' Variables annotation
        ' -| Name                  | Type | Description
        ' ------------------------------------------------
        ' -| numeropersonne        |String| Le numéro de la personne
        '
        ' ------------------------------------------------
        '
        On Error Resume Next

        FormaterDNUPER = ""

        If numeropersonne = "" Then Exit Function

        ' Pads to six digits. Example: "123" gives "000123". If Format fails, the "" set above is
        ' returned.
        FormaterDNUPER = VB6.Format(numeropersonne, "000000")

    End Function

End Module
