Imports Microsoft.VisualBasic.Compatibility.VB6
Module mdlEntite
    ' ----------------------------------------------------------------------
    ' Délimiteurs pour les différents champs d'un même enregistrement sur
    ' la même ligne. Les caractères autorisés vont de 0 à 255 (valeur ASCII
    ' maximum). Par ailleurs, les codes supérieurs à 192 sont protégés car
    ' ils correspondent au caractère accentué avec la norme ANSI (encodage
    ' de Microsoft Word par défaut).
    ' ----------------------------------------------------------------------
    Public Const ctl_SEP_ENR As String = "@"
    Public Const ctl_SEP_CHAMPS As String = "#"
    Public Const ctl_SEP_C2 As String = "$"
    ' Fixe le décalage dans la table ANSI afin d'éviter les codes
    ' d'échappement HTML.
    Public Const ctl_ENR_XX As String = "XX"
    Public Const ctl_DEB_CAR As Short = 190
    Public Const ctl_DEB_ZERO As Decimal = 232
    Public Const ctl_NBMAXDOL As Short = 40
    Public Const ctl_NBMAXZERO As Short = 8
    '******************************************************
    'Fonction de décodage du memo
    '******************************************************
    Public Function ctl_DORROREL_DecoderMemo(ByRef memo As String, ByRef tbmemo() As TypeTbMemo)
        Dim DecodeMemo As String
        Dim vtb() As String
        DecodeMemo = DORROREL_Util.DORROREL_DecoderChaine(memo)

        'Découpage en tableau des différents enregistrements
        vtb = Split(DecodeMemo, SEP_ENR)
        ' One entry per record, so indices in tbmemo match positions in the split text.
        ReDim tbmemo(UBound(vtb))
        For i As Short = 0 To UBound(vtb)
            tbmemo(i).tbVal = Split(vtb(i), SEP_C2)
            tbmemo(i).CodeEnreg = tbmemo(i).tbVal(0)
        Next i
    End Function


    ' -------------------------------------------------------------
    ' On traite des caractères sur un codage ANSI.
    ' -------------------------------------------------------------
    Public Function ctl_DORROREL_DecoderChaine(ByRef chaine As String) As String
        Dim rupt As FixedLengthString
        Dim newrupt As FixedLengthString
        Dim i As Integer
        Dim j As Integer
        Dim c As Short
        Dim car As Char
        Dim lendeclare As Integer
        Dim sb As New System.Text.StringBuilder

        On Error GoTo L0
        lendeclare = 400000
        j = 1
        For i = 1 To Len(chaine)
            c = Asc(Mid(chaine, i, 1))
            ' The zero range is tested first because it lies above DEB_CAR. Swapping the tests
            ' would turn zero codes into "$" runs.
            If c > DEB_ZERO Then
                newrupt = New FixedLengthString(Len(New String("0", CInt(c - DEB_ZERO))))
                If j + Len(New String("0", CInt(c - DEB_ZERO))) > lendeclare Then
                    lendeclare = lendeclare + 400000
                End If
                sb.Append(New String("0", CInt(c - DEB_ZERO)))
                j = j + newrupt.Value.Length
            ElseIf c > DEB_CAR Then
                newrupt = New FixedLengthString(Len(New String(SEP_C2, CInt(c - DEB_CAR))))
                If j + Len(New String(SEP_C2, CInt(c - DEB_CAR))) > lendeclare Then
                    lendeclare = lendeclare + 400000
                End If
                sb.Append(New String(SEP_C2, CInt(c - DEB_CAR)))
                j = j + newrupt.Value.Length
            Else
                newrupt = New FixedLengthString(1)
                If j + 1 > lendeclare Then
                    lendeclare = lendeclare + 400000
                End If
                sb.Append(Mid(chaine, i, 1))
                j = j + 1
            End If
        Next i
        Return sb.ToString()
' After an error, the message is shown and the function returns Nothing instead of a partial
' string.
L0:
        MsgBox("Erreur AnalyseChaine : " & Err.Description)
    End Function

End Module
