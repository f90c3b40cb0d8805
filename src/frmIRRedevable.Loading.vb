' Fills this form's derived fields. On load it updates control texts for codes "01" and "20".
' PostTraitement builds the edition date, next year and address lines, and merges counters. It
' ends by calling ChargerBConfNom and ChargerBConf with the same five code fields.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmIRRedevable
	Inherits System.Windows.Forms.Form
#Region "Pour VB6 Designer"

#End Region
	'Pour ne pas redimensionner plusieurs fois le contenu de la Fiche
	Private Sub frmIRRedevable_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


		redimFait = False

		MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
		MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
	End Sub

	Public Sub PostTraitement()
		' Any failing line, such as a non-numeric CShort, is skipped and the next line runs.
		On Error Resume Next

	txtDateEdition.Text = VB6.Format(Today, "DD/MM/YYYY")
	DateAFT.Text = "1/1/"
	' The text is converted to a number, so "2023" gives 2024.
	AnneeAFT.Text = PARV4C.Text + 1

	' Removes the double space left by an empty middle part, so "12", "", "rue" gives "12 rue".
	LTEVH2.Text = Replace(niaf.Text & " " & ctafb.Text & " " & ltafr1.Text, "  ", " ", 1)
	LTDACT.Text = Trim(cpafr.Text & " " & ltafb1.Text)


	' Moves the values only when all three targets are empty, then clears the sources.
	If LTDAP.Text = "" And LTDAR1.Text = "" And LTDABP.Text = "" Then
		LTDAP.Text = LTAFP.Text
		LTAFP.Text = ""
		LTDAR1.Text = LTEVH2.Text
		LTEVH2.Text = ""

		LTDABP.Text = LTDACT.Text
		LTDACT.Text = ""
	End If
	If NBEFCH.Text <> "" Then
		If NBEFCF.Text <> "" Then
			' Adds the counts, for example "3" and "2" give "5". A sum above 32767 overflows and
			' leaves NBEFCF unchanged.
			NBEFCF.Text = CStr(CShort(NBEFCF.Text) + CShort(NBEFCH.Text))

		Else
			NBEFCF.Text = NBEFCH.Text
		End If
	End If

	If NBEFCI.Text <> "" Then
		If NBEFCG.Text <> "" Then
			NBEFCG.Text = CStr(CShort(NBEFCG.Text) + CShort(NBEFCI.Text))
		Else
			NBEFCG.Text = NBEFCI.Text
		End If
	End If
	ChargerBConfNom(Me, ccodep.Text, ccodir.Text, CSCI.Text, CSCB.Text, CSSA.Text)

	ChargerBConf(Me, ccodep.Text, ccodir.Text, CSCI.Text, CSCB.Text, CSSA.Text)

	End Sub
End Class
