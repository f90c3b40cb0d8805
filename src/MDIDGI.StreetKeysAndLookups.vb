' Handles keyboard and focus events for the street-key fields and provides lookups over decoded
' memo arrays and the field-name tables. In most of these fields, Enter runs the click handler of
' the first command bar item. In Voiednvoiri, Enter first runs that field's Leave handler, so any
' "*" text is cleared before the click. The lookup functions return -1 (or a fallback value)
' instead of raising, so callers must test for it.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Any "*" anywhere in the text clears the whole field, not just the star.
	''' </summary>
	Private Sub Voiedindic_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Voiedindic.Leave
		If InStr(Voiedindic.Text, "*") > 0 Then
			Voiedindic.Text = ""
		End If
	End Sub
	
	Private Sub Voiednvoiri_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Voiednvoiri.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			' The Leave handler runs first so a "*" value is already cleared when the command bar
			' click reads the field.
			Voiednvoiri_Leave(Voiednvoiri, New System.EventArgs())
			CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
		End If
		' The character is written back unchanged, so Enter still reaches the box; Handled is set
		' only when the typed character itself has code 0.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    Private Sub TFnumimm_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFnumimm.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
    Private Sub TFbtq_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFbtq.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
	Private Sub Voiednvoiri_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Voiednvoiri.Leave
		If InStr(Voiednvoiri.Text, "*") > 0 Then
			Voiednvoiri.Text = ""
		End If
	End Sub
	
	Private Sub VoieLibelle_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VoieLibelle.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Voieprefixe_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VoiePrefixe.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Cenr may hold two codes joined by "|"; only the part before the bar selects the TbNomChamps
	''' entry searched. The result is nomenr's position in that entry's TbParam, or -1.
	''' </summary>
	Public Function RecupIddansMemo(ByRef Cenr As String, ByRef typeFic As String, ByRef nomenr As String) As Short
		On Error Resume Next
		Dim i As Short
		Dim ic As Short
		Dim ip As Short
        Dim codeHTML As String
		RecupIddansMemo = -1
		If InStr(Cenr, "|") > 0 Then
			codeHTML = Mid(Cenr, 1, InStr(Cenr, "|") - 1)
			i = DORROREL_Util.ChercherDescription(codeHTML, typeFic)
			codeHTML = Mid(Cenr, InStr(Cenr, "|") + 1)
			ic = DORROREL_Util.ChercherDescription(codeHTML, typeFic)
		Else
			i = DORROREL_Util.ChercherDescription(Cenr, typeFic)
		End If
		' Error handling switches here, so an out-of-range i or an unset TbParam jumps to L0.
		' Example: TbParam = {"A","B","C"} and nomenr "B" gives 1.
		On Error GoTo L0
		For ip = 0 To UBound(TbNomChamps(i).TbParam)
			If TbNomChamps(i).TbParam(ip) = nomenr Then
				RecupIddansMemo = ip
				Exit Function
			End If
		Next ip
' Reached either by ending the loop without a match or through an error, so both cases return -1.
L0: 
		RecupIddansMemo = -1
	End Function
	
	''' <summary>
	''' The key is upper-cased before both the test and the read. When the key is absent, valeur
	''' comes back unchanged; an error returns "".
	''' </summary>
	Public Function RecupEquivListe(ByRef valeur As String, ByRef cle As String) As String
		On Error GoTo L0
		If CollEquivalence.Contains(UCase(cle)) = True Then
			RecupEquivListe = CollEquivalence.Item(UCase(cle)).ToString
		Else
			RecupEquivListe = valeur
		End If
		Exit Function
L0: 
		RecupEquivListe = ""
	End Function
	
    ''' <summary>
    ''' Scans a copy of entiteTHAbattements.memo for the first record whose CodeEnreg equals Cenr.
    ''' An unset array makes UBound fail and leads to -1.
    ''' </summary>
    Public Function ChercherTbEntiteTH(ByRef Cenr As String) As Short
        'Recherche de l'enregistrement dans le tableau
        On Error GoTo L0
        Dim triouvetable As Boolean
        Dim it As Short
        Dim tbmemo() As TypeTbMemo

        tbmemo = CType(VB6.CopyArray(entiteTHAbattements.memo), TypeTbMemo())

        triouvetable = False
        For it = 0 To UBound(tbmemo)
            If tbmemo(it).CodeEnreg = Cenr Then
                triouvetable = True
                Exit For
            End If
        Next it
        ' The flag is needed because after a full loop without a match, it holds UBound+1, not a
        ' valid index.
        If triouvetable Then
            ChercherTbEntiteTH = it
        Else
            ChercherTbEntiteTH = -1
        End If
        Exit Function
L0:
        ChercherTbEntiteTH = -1
    End Function
    ''' <summary>
    ''' Same scan as ChercherTbEntiteTH, over entiteTHDetailTHLV.memo.
    ''' </summary>
    Public Function ChercherTbEntiteTHLV(ByRef Cenr As String) As Short
        'Recherche de l'enregistrement dans le tableau
        On Error GoTo L0
        Dim triouvetable As Boolean
        Dim it As Short
        Dim tbmemo() As TypeTbMemo
        tbmemo = CType(VB6.CopyArray(entiteTHDetailTHLV.memo), TypeTbMemo())

        triouvetable = False
        For it = 0 To UBound(tbmemo)
            If tbmemo(it).CodeEnreg = Cenr Then
                triouvetable = True
                Exit For
            End If
        Next it
        If triouvetable Then
            ChercherTbEntiteTHLV = it
        Else
            ChercherTbEntiteTHLV = -1
        End If
        Exit Function
L0:
        ChercherTbEntiteTHLV = -1
    End Function
	
    Public Sub UpdateCaption(ByRef chaine As String)
        ' Example: chaine "VisuDGFiP - Fiche", TypeCD "TH" and NumCD "2_3" give "TH 2 3 -
        ' VisuDGFiP Fiche". Without the prefix, chaine is shown unchanged.
        Me.Text = Replace(chaine, "VisuDGFiP - ", Var_globales.TypeCD & " " & Replace(Var_globales.NumCD, "_", " ") & " - VisuDGFiP ")
    End Sub

    Public Function FindCtlEntite(ByVal entiteName As String) As ctlEntite
        Return DORROREL_Util.FindControl(Me, entiteName)
    End Function


    Private Sub pctNavig_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctNavig.Paint

    End Sub

    Private Sub MDIDGI_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation re-enables Timer1; the DesignMode check keeps it from starting in the
        ' designer.
        If Not Me.DesignMode Then
            Me.Timer1.Enabled = True
        End If
    End Sub

End Class
