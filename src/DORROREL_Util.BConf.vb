' Reads one bconf row for the five given keys and period '000', decodes its memo field into value
' arrays, and copies each value into the matching control on the form. Control names, formats and
' natures come from the shared tables TbNomChamps, TbFormatChamps and TbNatureChamps, all read at
' the same entry index. A helper builds an OR group of equality tests from a delimited list.
Option Strict Off
Option Explicit On

Imports System.Text
Imports DAO
Imports System.Windows.Forms

Partial Module DORROREL_Util
	
    Sub ChargerBConf(ByRef frm As Form, ByRef csdep As String, ByRef CSDIR As String, ByRef CSCI As String, ByRef CSCB As String, ByRef CSSA As String)
		Dim TbMemo() As TypeTbMemo
		'UPGRADE_WARNING: Arrays in structure TbMemo may need to be initialized before they can be used. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="814DF224-76BD-4BB4-BF04-AD5DD76E74FB"'
		
		On Error GoTo TrtErreur
		Dim i, j As Integer
		Dim rst As Recordset
		Dim NumVar As Short
		Dim Ctrl As Control
		Dim Titval As String
		Dim Tabcar As String
		Dim Compteur As Integer
		Dim Req As String
		
		' Each key has its single quotes doubled, so a value such as O'Neil stays inside its
		' literal.
		Req = "select * from bconf where csdep ='" & Replace(csdep, "'", "''") & "' and csdir ='" & Replace(CSDIR, "'", "''") & "' and csci ='" & Replace(CSCI, "'", "''") & "' and cscb ='" & Replace(CSCB, "'", "''") & "' and cssa  = '" & Replace(CSSA, "'", "''") & "' and csper = '000'"
		rst = MsJet_ExecReq(cnn, Req)
		
		Compteur = rst.AbsolutePosition
		If Not rst.EOF Then
			' Only the first matching row is decoded.
			DORROREL_DecoderMemo((CStr(rst.Fields("memo").Value)), TbMemo)
		End If
		'UPGRADE_WARNING: Couldn't resolve default property of object rst.AbsolutePosition. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		rst.AbsolutePosition = Compteur
		
		NumVar = 0
		
        Dim indChampBConf As Integer = 0
        For j = 0 To UBound(TbNomChamps)
            If UCase(TbNomChamps(j).CodeFic) = UCase("BCONF") And TbNomChamps(j).CodeEnreg = ("XX") Then
                indChampBConf = j
                Exit For
            End If
        Next j
        ' This loop runs after the "XX" search, so a "01" entry wins when present, then an "XX"
        ' entry, otherwise index 0 is used.
        For j = 0 To UBound(TbNomChamps)
            If UCase(TbNomChamps(j).CodeFic) = UCase("BCONF") And TbNomChamps(j).CodeEnreg = ("01") Then
                indChampBConf = j
                Exit For
            End If
        Next j

        ' From here a failing step is skipped, so a missing control or parameter does not stop the
        ' remaining fields.
        On Error Resume Next
        ' Value i lines up with parameter i of the chosen entry; NumVar stays 0, so only the first
        ' decoded record is used.
        For i = 0 To UBound(TbMemo(NumVar).tbVal)
            Ctrl = Nothing
            Ctrl = FindControl(frm, TbNomChamps(indChampBConf).TbParam(i))
            Titval = TbFormatChamps(indChampBConf).TbParam(i)
            Tabcar = TbNatureChamps(indChampBConf).TbParam(i)
            ChargerTypeCtrl(Ctrl, TbMemo(NumVar).tbVal(i), Tabcar, Titval, TbNomChamps(indChampBConf).CodeEnreg, TbNomChamps(indChampBConf).CodeFic)
        Next i
        Exit Sub
TrtErreur: 
	End Sub


    ''' <summary>
    ''' Example: liste "A,B" and champEgal "code" give " or (code = 'A' or code = 'B')"; an empty
    ''' list gives "".
    ''' </summary>
    Function genSelectOrEgal(ByRef liste As String, ByRef champEgal As String, Optional ByRef delim As String = ",") As String
        Dim listeSplit As String()
        Dim strCond As New StringBuilder("")
        Dim i As Integer
        If liste = "" Then
            Return strCond.ToString
        End If

        listeSplit = Split(liste, delim)
        strCond.Append(" or (" & champEgal & " = '" & Replace(listeSplit(0), "'", "''") & "'")
        For i = 1 To UBound(listeSplit)
            strCond.Append(" or " & champEgal & " = '" & Replace(listeSplit(i), "'", "''") & "'")
        Next
        strCond.Append(")")
        Return strCond.ToString
    End Function
End Module
