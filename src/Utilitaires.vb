''' <summary>
''' Helpers that load commune reference data into the main form's combo boxes and lookup
''' collections, reopen a Jet database into cnn, open files through the shell, and show HTML
''' documents. ObjHTML is module state shared by the HTML_ routines: HTML_CreerObjet releases it,
''' creates a new Internet Explorer object and makes it visible, HTML_OuvreDoc navigates it, and
''' HTML_VideObjHTML releases it. Most routines trap their own errors and report through message
''' boxes or return values instead of raising.
''' </summary>
Module Utilitaires

    ''' <summary>
    ''' Late-bound Internet Explorer instance used by the HTML_ routines; it is Nothing when none is
    ''' held.
    ''' </summary>
    Public ObjHTML
    Public Declare Function OSGetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal AppName As String, ByVal KeyName As String, ByVal keydefault As String, ByVal ReturnString As String, ByVal NumBytes As Short, ByVal fileName As String) As Short
    Public Declare Function OSWritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal AppName As String, ByVal KeyName As String, ByVal keydefault As String, ByVal fileName As String) As Short
    Private Declare Function ShellExecute Lib "SHELL32.DLL" Alias "ShellExecuteA" (ByVal hwnd As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpOperation As String, ByVal lpFile As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpParameters As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Public Declare Function WaitForInputIdle Lib "user32" (ByRef hProcess As Integer, ByVal dwMilliseconds As Integer) As Integer

    ''' <summary>
    ''' Looks up "#" &amp; Clef in collCodeCommune, whose values are built by BD_ConnexionACCESS
    ''' from the fourth file field, a bar and the five-digit code. A missing key raises an error
    ''' that returns "".
    ''' </summary>
    Public Function RecupCodeCommune(ByRef Clef As String) As String

        On Error GoTo L0

        RecupCodeCommune = collCodeCommune.Item("#" & Clef)
        Exit Function

L0:

        RecupCodeCommune = ""

    End Function

    ''' <summary>
    ''' Opens the workspace and BdADmin and runs the DORROREL setup calls. It then checks each line
    ''' from chargerBD against table Commune and, on a match, fills ComboVille, ComboInsee,
    ''' tabCommune and collCodeCommune. Returns True on success, False after a reported error, and
    ''' Nothing if the workspace cannot be opened.
    ''' </summary>
    Public Function BD_ConnexionACCESS(ByRef msgerr As String) As Object

        On Error GoTo L1

        Dim rs As DAO.Recordset

        Dim bcom As Boolean
        Dim i As Integer
        Dim RI As String

        Dim sSQL As String

        Dim NbEnreg As Short
        Dim j As Integer


        'Ouvre la base
        Dim ws As Short
        Dim msgWs As String
        ' Recreated on each call, so lookups see only this load. The combo boxes are appended to,
        ' not cleared, here.
        collCodeCommune = New Collection

        ws = MsJet_OpenWorkSpace(msgWs)
        If ws = 0 Then
            MsgBox("Problème d'ouverture de base : " & msgWs)
            Exit Function
        End If



        BdADmin = MsJet_OpenDatabase(CheminBd & "SQPX0NBL", True, True, ";pwd=DB_PASSWORD_PLACEHOLDER")
        Call DORROREL_CreerTableNomChamps()
        If DORROREL_CollEquivalence() = False Then
        End If
        Call DORROREL_CollChampsNonVisible()


        tabCommune = New Collection


        Dim listeCommuneFich() As String
        Dim fichCommune() As String

        ' The loop reads indexes 1 to NbEnreg, so element 0 of the returned array is never used.
        listeCommuneFich = chargerBD(CheminBd, dataref, password, NbEnreg)
        For i = 1 To NbEnreg

            ' Tab-separated fields: 0 is the display name tested against the three cities, and 1
            ' is the name searched in Commune. Field 2 supplies up to 10 characters from position
            ' 8, and field 3 prefixes the collCodeCommune value.
            fichCommune = Split(listeCommuneFich(i), vbTab)
            sSQL = "Select NomCommune,  CodeCommune, Id_Commune From Commune where nomcommune = '" & Replace(fichCommune(1), "'", "''") & "'"
            rs = MsJet_ExecReq(BdADmin, sSQL)

            If Not rs.EOF Then
                bcom = True
                ' Collection.Add takes the item first and the key second. tabCommune is therefore
                ' keyed by commune name, plus id_commune for these three cities, and holds the
                ' substring of field 2.
                If (fichCommune(0) = "MARSEILLE" Or fichCommune(0) = "LYON" Or fichCommune(0) = "PARIS") Then
                    j = My.Forms.MDIDGI.ComboVille.Items.Add(fichCommune(0) & " " & rs.Fields("codecommune").Value)
                    tabCommune.Add(Mid(fichCommune(2), 8, 10), rs.Fields("nomcommune").Value & " " & rs.Fields("id_commune").Value)
                Else
                    j = My.Forms.MDIDGI.ComboVille.Items.Add(fichCommune(1))
                    tabCommune.Add(Mid(fichCommune(2), 8, 10), fichCommune(1))
                End If
                Compatibility.VB6.SetItemData(My.Forms.MDIDGI.ComboVille, j, rs.Fields("id_commune").Value)
                ' Format "0####" pads the code to five digits, so 1004 gives "01004", and
                ' ComboInsee then receives its last three characters, "004".
                collCodeCommune.Add(fichCommune(3) & "|" & Compatibility.VB6.Format(rs.Fields("codeCommune").Value, "0####"), "#" & rs.Fields("id_commune").Value)

                My.Forms.MDIDGI.ComboInsee.Items.Add(Right(Compatibility.VB6.Format(rs.Fields("codeCommune").Value, "0####"), 3))
            End If
            rs.Close()
            rs = Nothing
        Next

        BD_ConnexionACCESS = True
        Exit Function
        Resume Next
L1:
        ' Error 457 means a Collection key already exists. For a repeated name, the entry is added
        ' again under name plus id_commune and the id is appended to the last ComboVille text.
        ' Resume Next then continues after the failing statement.
        If Err.Number = 457 Then
            'si pas trouvé
            On Error GoTo L2
            If bcom = True Then
                tabCommune.Add(Mid(fichCommune(2), 8, 10), rs.Fields("nomcommune").Value & " " & rs.Fields("id_commune").Value)
                Compatibility.VB6.SetItemString(My.Forms.MDIDGI.ComboVille, My.Forms.MDIDGI.ComboVille.Items.Count - 1, Compatibility.VB6.GetItemString(My.Forms.MDIDGI.ComboVille, My.Forms.MDIDGI.ComboVille.Items.Count - 1) & " " & rs.Fields("id_commune").Value)
            Else
                tabCommune.Add(Mid(fichCommune(2), 8, 10), rs.Fields("nomcommune").Value & " " & RI)
                Compatibility.VB6.SetItemString(My.Forms.MDIDGI.ComboVille, My.Forms.MDIDGI.ComboVille.Items.Count - 1, Compatibility.VB6.GetItemString(My.Forms.MDIDGI.ComboVille, My.Forms.MDIDGI.ComboVille.Items.Count - 1) & " " & RI)
            End If
L2:
            On Error GoTo L1
            Resume Next
        End If
        ' Any other error ends the load with a message; rows already processed stay in the combos
        ' and collections.
        MsgBox("Erreur de lecture (" & CheminBd & " " & Err.Number & ") : " & Err.Description)
        If Not rs Is Nothing Then rs.Close()

        BD_ConnexionACCESS = False

    End Function


    ''' <summary>
    ''' Opens nomBD with password cle into cnn. With a blank CheminBd the path is CheminBd, "\" and
    ''' nomBD, with flags True, True. Otherwise CheminBd is joined with one backslash, e.g.
    ''' "D:\base" and "x.mdb" give "D:\base\x.mdb", with flags False, True.
    ''' </summary>
    Public Function BD_ChangeConnection(ByRef nomBD As String, ByRef cle As String) As Boolean

        On Error GoTo L0

        Dim ch As String
        Dim g As Boolean
        Dim m As Boolean
        Dim pp As String

        If Trim(CheminBd) = "" Then 'Si chemin n'est pas précisé dans sdpx.ini
            ch = CheminBd & "\" & nomBD
            g = True
            m = True
            pp = ";pwd=" & cle
            cnn = MsJet_OpenDatabase(ch, g, m, pp)
        Else
            ' In this branch pp holds the path and ch the connect string, the reverse of the
            ' branch above.
            pp = IIf(Right(CheminBd, 1) = "\", CheminBd & nomBD, CheminBd & "\" & nomBD)
            m = False
            g = True
            ch = ";pwd=" & cle
            cnn = MsJet_OpenDatabase(pp, m, g, ch)
        End If
        '------------------------------------------------------------------
        BD_ChangeConnection = True

        Exit Function

L0:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
        MsgBox("Erreur de connection à la base : " & Err.Description)
        BD_ChangeConnection = False

    End Function


    ''' <summary>
    ''' GetObject with no path attaches to an already running Internet Explorer; when none runs, the
    ''' error returns Nothing.
    ''' </summary>
    Public Function HTML_ObjetCourant() 'As Object

        On Error GoTo L0

        HTML_ObjetCourant = GetObject(, "InternetExplorer.Application")

        Exit Function

L0:
        HTML_ObjetCourant = Nothing

    End Function

    ''' <summary>
    ''' Each call creates a new object, since any held one is released first. Returns 1 only when it
    ''' was created and made visible. Returns 0 when creation failed, leaving ObjHTML cleared, or
    ''' when Visible could not be set, leaving ObjHTML still set.
    ''' </summary>
    Public Function HTML_CreerObjet() As Short

        On Error GoTo L0

        HTML_CreerObjet = 0

        HTML_VideObjHTML()
        If ObjHTML Is Nothing Then
            ObjHTML = CreateObject("InternetExplorer.Application", "")
            If HTML_ObjVisible() = 0 Then
                HTML_CreerObjet = 0
            Else
                HTML_CreerObjet = 1
            End If
        End If

        On Error Resume Next

        Exit Function

L0:
        On Error GoTo L1
        HTML_VideObjHTML()
        HTML_CreerObjet = 0

        Exit Function

L1:

        HTML_CreerObjet = 0

    End Function

    Public Sub HTML_VideObjHTML()

        On Error GoTo L0
        ObjHTML = Nothing

        Exit Sub


L0:

    End Sub

    ''' <summary>
    ''' Returns 0 both when ObjHTML is Nothing, since the Short result keeps its default, and when
    ''' setting Visible raises an error.
    ''' </summary>
    Public Function HTML_ObjVisible() As Short

        On Error GoTo L0


        If ObjHTML Is Nothing = False Then
            ObjHTML.Application.Visible = True
            HTML_ObjVisible = 1
        End If

        Exit Function

L0:
        HTML_ObjVisible = 0

    End Function

    ''' <summary>
    ''' Opens NomChemin\NomDocument through ShellExecute with Appli's window handle as parent and
    ''' returns ShellExecute's value. That API reports failure as a value of 32 or less instead of
    ''' raising. A runtime error, such as Appli having no Handle, shows a message and returns 0.
    ''' </summary>
    Public Function ExecFichier(ByRef Appli As Object, ByRef NomChemin As String, ByRef NomDocument As String, Optional ByRef waitForIdle As Boolean = False) As Integer 'ok

        On Error GoTo L0

        Dim ChDoc As String

        Dim RetWindow As Integer
        Dim ChExe As String
        Dim ChOpt, ChDefault As String
        Dim hwndAppX As Integer


        ' Drops one trailing backslash so the join gives exactly one, e.g. "C:\doc\" and "a.pdf"
        ' give "C:\doc\a.pdf". The caller's variable changes too, being ByRef.
        If NomChemin <> "" Then NomChemin = IIf(Right(NomChemin, 1) = "\", Mid(NomChemin, 1, Len(NomChemin) - 1), NomChemin)
        hwndAppX = Appli.Handle.ToInt32

        ChOpt = "" 'paramètre à modifier <---------------
        ChDoc = NomChemin & "\" & NomDocument
        ChExe = Nothing 'Nothing
        ChDefault = Nothing
        ' A null verb runs the default action for the file type, and SW_SHOWNORMAL shows the
        ' window normally.
        RetWindow = ShellExecute(hwndAppX, ChExe, ChDoc, ChOpt, ChDefault, SW_SHOWNORMAL)
        ExecFichier = RetWindow
        ' The return value is already set, so this wait does not change it.
        If waitForIdle = True Then RetWindow = WaitForInputIdle(RetWindow, 15000)


        Exit Function

L0:
        MsgBox("Problème lors du chargement du fichier " & NomChemin & "\" & NomDocument & vbCrLf & Err.Description, , "ExecFichier")
        ExecFichier = False

    End Function


    ''' <summary>
    ''' Tries Internet Explorer automation first, then the VisuHTML form if that object could not be
    ''' shown, then ExecFichier on MDIDGI if the form fails. Errors in the first path go to L3,
    ''' which releases ObjHTML and jumps to the fallback at L0.
    ''' </summary>
    Public Sub HTML_OuvreDoc(ByRef nomrep As String, ByRef NomDoc As String, ByRef NomBalise As String)

        On Error GoTo L3
        Dim ch As String
        Dim objHTMLX As VisuHTML

        objHTMLX = New VisuHTML
        If HTML_CreerObjet() = 1 Then
            ' création de l'objet HTML OK
            nomrep = IIf(Right(nomrep, 1) = "\", Mid(nomrep, 1, Len(nomrep) - 1), nomrep)
            ' Example: "C:\aide", "page.htm" and "intro" give "C:/aide/page.htm#intro". A UNC
            ' folder "\\srv\aide" gives "//srv/aide/page.htm", whose leading "//" makes every "//"
            ' become "\\". nomrep is ByRef, so the caller's value also loses its trailing
            ' backslash.
            ch = Replace(nomrep, "\", "/") & "/" & NomDoc
            If InStr(ch, "//") = 1 Then
                ch = Replace(ch, "//", "\\")
            End If
            If NomBalise <> "" Then
                ch = ch & "#" & NomBalise
            End If
            ObjHTML.Navigate(ch)
            ObjHTML.AddressBar = False
            ObjHTML.MenuBar = True
            ObjHTML.StatusBar = False
        Else
            On Error GoTo L0

            nomrep = IIf(Right(nomrep, 1) = "\", Mid(nomrep, 1, Len(nomrep) - 1), nomrep)
            ch = Replace(nomrep, "\", "/") & "/" & NomDoc
            If InStr(ch, "//") = 1 Then
                ch = Replace(ch, "//", "\\")
            End If
            If NomBalise <> "" Then
                ch = ch & "#" & NomBalise
            End If
            objHTMLX.StartingAddress = ch
            objHTMLX.Show()
            ' HTML_CreerObjet can return 0 while still holding an instance whose Visible failed;
            ' that instance is released once the form is shown.
            HTML_VideObjHTML()
        End If
        GoTo L2

L0:
        On Error GoTo L5
        ' When BdService is True the fallback is skipped and the sub exits without a message.
        If BdService = True Then 'V7.9
        Else
            ExecFichier(MDIDGI, nomrep, NomDoc)
        End If
L2:
        Exit Sub
L3:
        HTML_VideObjHTML()
        GoTo L0
L5:
        MsgBox("HTML_ouvreDoc : " & Err.Description)
    End Sub

    Public Sub HTML_AgrandirFenetre() 'à agrandir

        On Error Resume Next


    End Sub


    ''' <summary>
    ''' Width of txt in the form's font as measured on g. Convert.ToInt32 rounds to the nearest
    ''' integer with halves to even, so 12.5 gives 12.
    ''' </summary>
    Public Function TextWidth(ByVal g As System.Drawing.Graphics, ByVal fen As Form, ByVal txt As String) As Integer

        Return System.Convert.ToInt32(g.MeasureString(txt, fen.Font).Width)

    End Function

End Module
