' A form whose load hands a cleared flag to MajCtrlTexte, and whose PostTraitement normalises the
' entry fields and shows txtsegp.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmCommuneTH
    Inherits System.Windows.Forms.Form
    Dim redimFait As Boolean
    Private Sub frmCommuneTH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        MajCtrlTexte(Me, "TH", "A1", False, redimFait, False) ' EVOL 2012
    End Sub

    Public Sub PostTraitement()

        ' Empty fields are skipped so they stay blank, while a value such as "7" becomes "007"
        ' when formatted with "000".
        If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")
        If numgrp.Text <> "" Then numgrp.Text = VB6.Format(numgrp.Text, "000")
        '201201 EVOL BZ 532
        If typgrp.Text = "0" Then typgrp.Text = ""

        On Error Resume Next ' car donnée éventuelle non présente
        Dim DeptTSE As String
        DeptTSE = Mid(DptCD, 1, 2)
        txtsegp.Visible = True
    End Sub
End Class
