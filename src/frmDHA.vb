Option Strict Off
Option Explicit On

Partial Friend Class frmDHA
	Inherits System.Windows.Forms.Form
	
	Dim redimFait As Boolean


    Private Sub frmDHA_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' redimFait is reset to False on every load before it is passed to MajCtrlTexte.
        redimFait = False
        DORROREL_Util.MajCtrlTexte(Me, "BATI", "40", False, redimFait, False)
    End Sub


    ''' <summary>
    ''' Writes the sum of dnbcu8 and dnbcu9 into nbcuis, so "3" and "4" give "7".
    ''' </summary>
    Sub PostTraitement()

        ' If the sum raises an error, the assignment is skipped and nbcuis keeps its previous
        ' text.
        On Error Resume Next

        ' Val reads blank or non-numeric text as 0, so "2" and "" total "2".
        nbcuis.Text = CStr(Val(dnbcu8.Text) + Val(dnbcu9.Text))

    End Sub


End Class
