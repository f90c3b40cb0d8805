Option Strict Off
Option Explicit On
Imports DAO
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmLot

	Private redimFait As Boolean

	Private Sub frmLot_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		redimFait = False

		MajCtrlTexte(Me, "FPDL", "30", False, redimFait, False)
	End Sub

    ''' <summary>
    ''' Finds the lot for the current PDL record and the dnulot text, then shows the invarl value
    ''' stored in that lot's memo.
    ''' </summary>
    Public Sub PostTraitement()
        Dim x As Short
        Dim i, j As Integer
        Dim critere As String
        Dim rs As DAO.Recordset
        Dim tabParam(9) As String
        Dim tbMemo() As TypeTbMemo

        rs = MDIDGI.entitePDL.lstEnreg

        ' MajCritere fills the ? from tabParam, where even indexes hold field names and odd
        ' indexes hold their values.
        critere = "Select * From Lot Where ? order by dnulot "
        tabParam(0) = "'ccopre'"
        ' A null ccopre becomes an empty string; the other key fields are copied as they are.
        tabParam(1) = IIf(IsDBNull(rs.Fields("ccopre").Value), "", rs.Fields("ccopre").Value)
        tabParam(2) = "'ccosec'"
        tabParam(3) = rs.Fields("ccosec").Value
        tabParam(4) = "dnupla"
        tabParam(5) = rs.Fields("dnupla").Value
        tabParam(6) = "dnupdl"
        tabParam(7) = rs.Fields("dnupdl").Value
        tabParam(8) = "'dnulot'"
        tabParam(9) = dnulot.Text

        ' Cleared first so the box stays empty when no lot or no invarl value is found.
        invarl.Text = ""


        critere = MajCritere(critere, tabParam)

        rs = MsJet_ExecReq(cnn, critere)

        If Not rs.EOF Then
            Dim memo As String
            memo = rs.Fields("memo").Value
            x = ChercherDescription("10", "DLOT")
            DORROREL_DecoderMemo(memo, tbMemo)
            For i = 0 To UBound(tbMemo)

                If tbMemo(i).CodeEnreg = "10" Then
                    ' TbParam lists field names in the same order as tbVal, so j picks the
                    ' matching value.
                    For j = 0 To UBound(TbNomChamps(x).TbParam)
                        If TbNomChamps(x).TbParam(j) = "invarl" Then

                            ' For example, "invarl{1234567890}" loses its wrapper and is shown as
                            ' "123 4567890".
                            invarl.Text = VB6.Format(Replace(Replace(tbMemo(i).tbVal(j), "invarl{", ""), "}", ""), "000 0000000")

                        End If
                    Next


                End If
            Next


            ' Only the first matching lot is read.
            rs.MoveNext()

        End If

        rs.Close()

    End Sub


End Class
