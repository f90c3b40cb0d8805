Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmPub
	Inherits System.Windows.Forms.Form


	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Only a top of exactly 5685 twips moves the box up to 4005 and shows "-"; any other top
		' resets it to 5685. At 96 dpi these are 379 and 267 pixels.
		If Me.Frame1.Top = CInt(VB6.TwipsToPixelsY(5685)) Then
			Me.Frame1.Top = CInt(VB6.TwipsToPixelsY(4005))
			Me.Command1.Text = "-"
		Else
			Me.Frame1.Top = CInt(VB6.TwipsToPixelsY(5685))
			Me.Command1.Text = "+"
		End If
	End Sub
	
	Private Sub frmPub_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Call DORROREL_Util.MajCtrlTexte(Me, "PUB", "P600", False, False, False)
		
	End Sub
	
	Public Sub PostTraitement()
		'  modif du champ gestionnaire en fonction du champ code categ =PUB =>CSSA,sinon =>csdep
		'  on remet tel quel  le champ nrir3c (4/2000)
		
		'  on supprime le numéro d'abonné national ,si celui ci est ré-affecté par le programme PUB
		'  pour le transformer en blanc
		'  modif du champ Gestionnaire pour éviter les doublons
		On Error Resume Next
		
		
		' Cleared first, so with neither CSSA nor CSCDP set it stays empty; CSSA wins when both
		' are set.
		Me.Gestionnaire.Text = ""
		If Me.CSSA.Text <> "" Then
			Me.Gestionnaire.Text = Me.CSSA.Text
		ElseIf Me.CSCDP.Text <> "" Then 
			Me.Gestionnaire.Text = Me.CSCDP.Text
		End If
		
		
		' Pads numeric text to three digits, e.g. "7" becomes "007".
		Me.NRIR3C.Text = VB6.Format(Me.NRIR3C.Text, "000")
		
		If Me.NIAF.Text = "0000" Then Me.NIAF.Text = ""
		If Me.CTAFB.Text = "0" Then Me.CTAFB.Text = ""
		
		If Me.COIRWD.Text = "*" Then
			Me.COIRWD.Text = "**"
		End If
	End Sub
End Class
