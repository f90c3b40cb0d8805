Imports System.Threading

''' <summary>
''' Test helper: a sample delivery made by stubs/sample/make-sample.sh, and the program started
''' on it the way Depart.Main starts it, on one UI thread that every test shares (the forms'
''' default instances belong to the thread that made them). Message boxes that open while a
''' test runs are recorded in Messages and closed; other modal forms go to Dialogue.
''' </summary>
Friend Module Programme
    Public ReadOnly Messages As New List(Of String)
    Public Dialogue As Action(Of Form)

    Private contexte As SynchronizationContext

    ''' <summary>The program's main window, its default instance on the UI thread.</summary>
    Public ReadOnly Property MDIDGI As ZalmeTra.MDIDGI
        Get
            Return ZalmeTra.My.MyProject.Forms.MDIDGI
        End Get
    End Property
    Private ReadOnly racine As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))

    ''' <summary>Builds a sample folder for the type and returns the path of its command file.</summary>
    Public Function Echantillon(ByVal typeCD As String, Optional ByVal options As String = "") As String
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "zalmetra-test-" & Path.GetFileName(racine) & "-" & typeCD & options.Replace(" ", "").Replace("-", "_"))
        Dim psi As New ProcessStartInfo("bash", """" & Path.Combine(racine, "stubs", "sample", "make-sample.sh") & """ " & typeCD & " " & options & " -d """ & dossier & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        Using p As Process = Process.Start(psi)
            Dim sortie As String = p.StandardOutput.ReadToEnd()
            Dim erreurs As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception("make-sample.sh: " & erreurs)
            Return sortie.Trim()
        End Using
    End Function

    ''' <summary>
    ''' Starts the program on a new sample of the type, as Depart.Main does after the splash, up
    ''' to the message loop, which the UI thread already runs.
    ''' </summary>
    Public Sub Demarrer(ByVal typeCD As String, Optional ByVal options As String = "")
        Dim commande As String = Echantillon(typeCD, options)
        SurIU(Sub()
                  DisposerFenetres()
                  ' As in a new process: no commune database open yet.
                  Form_Width = 0 : Form_Height = 0 : cnn = Nothing
                  DecrypterCommand(commande)
                  BdService = InStr(1, NumCD, "_S", CompareMethod.Text) > 0
                  If Not BD_ConnexionACCESS("") Then Throw New Exception("BD_ConnexionACCESS failed")
                  MDIDGI.Show()
                  Ges_TypeCD()
                  If MDIDGI.ComboVille.Items.Count > 0 Then MDIDGI.ComboVille.SelectedIndex = 0
                  MDIDGI.Navigateur.GesPosition()
                  AfficherTPCFE = False
                  TPCFE = 2
                  Select Case TypeCD
                      Case "IR"
                          ChargeListeIR()
                          ChargeListeNomCommuneIR()
                          ChargeListeLibelleCdiIR()
                      Case "PUB"
                          ChargeListeNomCommunePUB()
                          MDIDGI.ComboInsee.Visible = False
                      Case Else
                          Dim lien As Boolean = Not BdService And TypeCD = "CAD"
                          MDIDGI.LabelParcLibVoie.Visible = lien
                          MDIDGI.ParcLibVoie.Visible = lien
                          MDIDGI.Label2(12).Visible = Not lien
                          MDIDGI.ParcCCORIV.Visible = Not lien
                  End Select
                  MDIDGI.pctCacher.Width = Form_Width
                  MDIDGI.pctCacher.Height = Form_Height
                  MDIDGI.Width = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX(MDIDGI_Width)
                  MDIDGI.Height = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(MDIDGI_Height)
                  MDIDGI.MajTousCtrlRecherche()
              End Sub)
    End Sub

    ''' <summary>Runs corps on the UI thread and throws again what it throws.</summary>
    Public Sub SurIU(ByVal corps As Action)
        If contexte Is Nothing Then Lancer()
        Dim erreur As Exception = Nothing
        Messages.Clear()
        contexte.Send(Sub()
                          Dim veille As New Windows.Forms.Timer With {.Interval = 100}
                          AddHandler veille.Tick, AddressOf Veiller
                          veille.Start()
                          ' Mono's Send runs the body under the caller's culture.
                          Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
                          Try
                              corps()
                              Application.DoEvents()
                          Catch ex As Exception
                              erreur = ex
                          Finally
                              veille.Dispose()
                          End Try
                      End Sub, Nothing)
        ' The forms and fonts let go of are finalized now, while the UI thread waits: libgdiplus
        ' frees fonts unsafely beside a UI thread that draws (the run's large nursery, README).
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If erreur IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(erreur).Throw()
    End Sub

    Private Sub Lancer()
        Dim pret As New ManualResetEvent(False)
        ' As on the users' machines: French settings and a TEMP folder.
        If Environ("TEMP") = "" Then Environment.SetEnvironmentVariable("TEMP", Path.GetTempPath())
        Dim t As New Thread(Sub()
                                Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-FR")
                                Thread.CurrentThread.CurrentUICulture = Thread.CurrentThread.CurrentCulture
                                Dim ancre As New Control()
                                ancre.CreateControl()
                                contexte = SynchronizationContext.Current
                                pret.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        pret.WaitOne()
        ' When the run ends, the forms are disposed and the loop ended on the UI thread, so that
        ' the unloading of the test domain does not finalize them beside a live UI thread.
        AddHandler AppDomain.CurrentDomain.DomainUnload,
            Sub()
                contexte.Send(Sub()
                                  DisposerFenetres()
                                  Application.ExitThread()
                              End Sub, Nothing)
                t.Join(5000)
            End Sub
    End Sub

    ' Disposed, not closed: closing MDIDGI ends the process (MDIDGI_FormClosed).
    Private Sub DisposerFenetres()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' Closes the message boxes (recording their text) and hands other modal forms to Dialogue.
    Private Sub Veiller(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim texte = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(texte Is Nothing, f.Text, CStr(texte.GetValue(f))))
                f.Close()
            ElseIf Dialogue IsNot Nothing Then
                Dialogue(f)
            Else
                f.Close()
            End If
        Next
    End Sub
End Module
