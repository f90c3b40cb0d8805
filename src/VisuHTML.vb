' Hosts a WebBrowser control in a form that shows an HTML page and can save it, print it and set
' up printing. On load, the form navigates to StartingAddress, which must be set before the form
' loads, and starts timTimer. Each tick of timTimer polls the browser and puts either a busy
' message or the page name after MDIDGI's caption in the title bar. A click on the address combo,
' or Enter in it, only re-enables that same timer, and not while mbDontNavigateNow is set.
' Resizing keeps the browser smaller than the client area, and mouse moves near the form edges
' pick a sizing cursor.
Imports Microsoft.VisualBasic.Compatibility

Friend Class VisuHTML
	Inherits System.Windows.Forms.Form
	
	' -- Variables de formulaire
	Public StartingAddress As String
	' -- Variable màj pour la navigation
	Private mbDontNavigateNow As Boolean
	
	' -- Ouverture de la fenêtre de visualisation HTML
	' -- Test de la présence de nouvelle page HTML
	' ****************************************************
	Private Sub VisuHTML_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' With Resume Next, an address that System.Uri cannot parse raises no error, and the form
		' just opens without navigating.
		On Error Resume Next
		
		Show()
		' Resize is called by hand so the browser is sized to the client area before the first
		' page arrives.
		VisuHTML_Resize(Me, New System.EventArgs())
		
		' Len returns 0 for Nothing as well as for an empty string, so an unset address skips
		' navigation.
		If Len(StartingAddress) > 0 Then
			' The timer is enabled before Navigate so the first tick can already show the busy
			' text while the page loads.
			timTimer.Enabled = True
			brwWebBrowser.Navigate(New System.Uri(StartingAddress))
		End If
	End Sub
	
	' -- Enregistrement du code source de la page HTML
	Sub Enregistrer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Enregistrer.Click
		' With showUI True, the browser opens its own Save As dialog to choose where the page
		' goes.
		brwWebBrowser.Document.ExecCommand("SaveAs", True, Nothing)
	End Sub
	' *****************************************
	
	' -- Fermeture de la Fenêtre de Saisie
	' ******************************
	Sub Fermer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Fermer.Click
		Me.Close()
	End Sub
	' **********************************
	
	' -- Mise à jour du titre après chargement de la page
	' *****************************************************
	Private Sub brwWebBrowser_DownloadComplete()
		On Error Resume Next
		' Resume Next leaves the title unchanged if Document is Nothing or the DOM call fails.
		Me.Text = MDIDGI.Text & " | " & brwWebBrowser.Document.DomDocument.nameProp()
	End Sub
	' *************************************************
	
	' -- Mise à jour du titre après navigation
	' ******************************************
	Private Sub brwWebBrowser_NavigateComplete(ByVal URL As String)
		On Error Resume Next
		Me.Text = MDIDGI.Text & " | " & brwWebBrowser.Document.DomDocument.nameProp()
		
		' -- Navigation à partir de la sélection
		mbDontNavigateNow = True
		
		mbDontNavigateNow = False
	End Sub
	' ******************************************************
	
	' -- Navigation sur le Web à partir de la combobox
	' **********************************************
	Private Sub cboAddress_Click()
		' While the flag is true, a click does not restart the timer.
		If mbDontNavigateNow Then Exit Sub
		timTimer.Enabled = True
	End Sub
	
	Private Sub cboAddress_KeyPress(ByRef KeyAscii As Short)
		On Error Resume Next
		
		' Keys.Return has the value 13, the same as the ASCII code of Enter, so it can be compared
		' with KeyAscii.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			cboAddress_Click()
		End If
	End Sub
	' ************************************************
	
	' ******************************************************************
	' -- Programme de minimisation et de redimensionnement
	' ******************************************************************
	Private Sub VisuHTML_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
		
		' Keeps a 100-pixel margin, so a 600 by 400 client area gives a 500 by 300 browser.
		brwWebBrowser.Width = Me.ClientRectangle.Width - 100
		brwWebBrowser.Height = Me.ClientRectangle.Height - 100

	End Sub
	' ***********************************************************
	
	
	' -- Impression de la page HTML courante
	' ****************************************
	Sub Imprimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Imprimer.Click
		brwWebBrowser.Document.ExecCommand("print", True, Nothing)
	End Sub
	' ********************************************
	
	' -- Paramètrage de la page d'impression
	' ****************************************
	Sub MiseEnPage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MiseEnPage.Click
		brwWebBrowser.ShowPageSetupDialog()
	End Sub
	' *********************************************
	
	' -- Mise à jour du titre pendant et après téléchargement
	' *****************************************************
	Private Sub timTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles timTimer.Tick
		' Polling ends only when the browser is idle; until then every tick rewrites the busy
		' text.
		If Not (brwWebBrowser.IsBusy) Then
			timTimer.Enabled = False
			
			' This check means an idle browser with no loaded document leaves the title as it was.
			If brwWebBrowser.Document IsNot Nothing Then Me.Text = MDIDGI.Text & " | " & brwWebBrowser.Document.DomDocument.nameProp()
		Else
			Me.Text = MDIDGI.Text & " | Traitement en cours..."
		End If
	End Sub
	' ***********************************************************
	
	Private Sub VisuHTML_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		' Integer division maps MouseButtons.Left (&H100000) to 1 and MouseButtons.Right
		' (&H200000) to 2.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' Coordinates are converted to twips, and every edge test uses 5 twips, so the edge zones
		' are narrow. At 96 DPI (15 twips per pixel), a form 800 pixels wide has its right-edge
		' zone above 11995 twips.
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		' The cursor is not changed while the left button is held.
		If Button = 1 Then Exit Sub ' le bouton  gauche de la souris est enfonc 
		If X < 5 Then
			If Y < 5 Then
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeNWSE
			ElseIf Y > VB6.PixelsToTwipsY(Me.Height) - 5 Then 
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeNESW
			Else
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeWE
			End If
		ElseIf X > VB6.PixelsToTwipsX(Me.Width) - 5 Then 
			If Y < 5 Then
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeNESW
			ElseIf Y > VB6.PixelsToTwipsY(Me.Height) - 5 Then 
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeNWSE
			Else
				System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeWE
			End If
		Else
			If Y < 5 Then
				' On the top edge, away from both corners, the vertical sizing cursor is shown.
				If X < VB6.PixelsToTwipsX(Me.Width) - 5 Then System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeNS
			Else
				If Y > VB6.PixelsToTwipsY(Me.Height) - 5 Then
					If X > 5 Then System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.SizeNS
				Else
					System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
				End If
			End If
		End If
	End Sub
End Class
