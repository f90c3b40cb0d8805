''' <summary>
''' Converts files to and from base64 text and decodes HTML/XML character entities. The conversions
''' call external routines that take paths and names as byte buffers and use the TEMP folder. The
''' encoder then reads back the file it produced, and the decoders build the path of the file they
''' wrote. Entity decoding uses two parallel module-level arrays. initialiserTableauxHTML fills them
''' once, and RemplacerCodeHtmlXml reuses them on later calls. A last helper formats a signed step
''' value in form text boxes.
''' </summary>
Module Mdl_Commun

    ''' <summary>
    ''' Entity strings, with their replacement characters at the same indexes in tCodeAccents; both
    ''' arrays end with one empty slot, so UBound equals the number of entries.
    ''' </summary>
    Public tCodeHTML() As String
    Public tCodeAccents() As String

    ''' <summary>
    ''' Encodes sFicSrc and returns the whole content of the .b64 file that
    ''' FichierVersBase64Compressee writes in TEMP; on error the handler runs and the function
    ''' returns its default value.
    ''' </summary>
    Public Function sCommunFichierVersB64(ByRef sFicSrc As String) As String
        On Error GoTo L1
        Dim sR, sTab() As String
        Dim sNom As String
        Dim char_src() As Byte
        Dim char_dir() As Byte
        Dim char_nom() As Byte
        Dim char_ret() As Byte
        Dim s As String
        Dim fic As Integer
        Dim chaine As String
        Dim code As Integer

        ' séparer le nom du fichier du chemin

        sTab = Split(sFicSrc, "\")
        sNom = sTab(UBound(sTab))
        ' Drops the file name so the joined remainder is the folder path; the name is passed
        ' separately.
        ReDim Preserve sTab(UBound(sTab) - 1)
        s = Join(sTab, "\")

        sR = Environ("TEMP")
        char_src = StringToByte(s)
        char_dir = StringToByte(sR)
        char_nom = StringToByte(sNom)

        Randomize(DateAndTime.Timer)
        ' Names the temp output with a random number from 1 to 1000001, e.g. Rnd() of 0.25 gives
        ' "250001.b64".
        chaine = sR & "\" & CInt(1000000 * Rnd() + 1) & ".b64"
        char_ret = StringToByte(chaine)

        ' compression+dossier
        code = FichierVersBase64Compressee(char_src(0), char_nom(0), char_dir(0), char_ret(0))

        fic = FreeFile()
        FileOpen(fic, chaine, OpenMode.Binary)
        ' A string as long as the file lets FileGet read all of it in one call.
        s = Space(LOF(fic))
        FileGet(fic, s)
        FileClose(fic)
        ' From here deletion errors are ignored, so a missing temp file or zip cannot lose the
        ' content already read.
        On Error Resume Next
        Kill(chaine)
        Kill(sR & "\" & sNom & ".zip")
        sCommunFichierVersB64 = s
        Exit Function
        Resume Next
L1:
        AttacheFichier.Erreur("sCommunFichierVersB64", Err.Number, Err.Description)
    End Function

    ''' <summary>
    ''' The decoder writes the restored file into TEMP and puts its name into char_src. ReDim 1024
    ''' gives 1025 bytes, announced as 1024. The result is TEMP joined to that name.
    ''' </summary>
    Public Function sCommunB64VersFichier(ByRef sB64 As String) As String
        On Error GoTo L0
        Dim sSrc As String, sDst As String
        Dim s As String
        Dim char_64() As Byte, char_dst() As Byte, char_src() As Byte
        Dim r As String, long_dest As Integer, code As Integer

        ReDim char_src(1024)
        sDst = Environ("TEMP")
        char_64 = StringToByte(sB64)
        char_dst = StringToByte(sDst)
        code = Base64CompresseeVersFichier(char_64(0), char_dst(0), char_src(0), 1024)
        sSrc = byteToString(char_src)
        sCommunB64VersFichier = sDst & "\" & sSrc
        Exit Function
L0:
        AttacheFichier.Erreur("sCommunB64VersFichier", Err.Number, Err.Description)
    End Function

    ''' <summary>
    ''' Decodes uncompressed base64 into repResult\NomFichier and returns that path whatever code
    ''' the routine returns.
    ''' </summary>
    Public Function sCommunB64NonCompresseVersFichier(ByRef NomFichier As String, ByRef repResult As String, ByRef sB64 As String) As String
        On Error GoTo L0
        Dim sSrc As String, sDst As String
        Dim s As String
        Dim char_64() As Byte, char_dst() As Byte, char_src() As Byte
        Dim r As String, long_dest As Integer, code As Integer

        sDst = repResult
        char_64 = StringToByte(sB64)
        char_src = StringToByte(sDst & "\" & NomFichier)
        char_dst = StringToByte(sDst)
        code = chaineBase64VersFichier(char_64(0), char_src(0), 1024)
        sCommunB64NonCompresseVersFichier = sDst & "\" & NomFichier
        Exit Function
L0:
        AttacheFichier.Erreur("sCommunB64VersFichier", Err.Number, Err.Description)
    End Function

    ''' <summary>
    ''' Replaces known entities in table order; on any error the input is returned unchanged.
    ''' </summary>
    Public Function RemplacerCodeHtmlXml(ByRef sChaine As String) As String

        Dim iPosrep As Integer, i As Integer, iNb As Integer, sResult As String

        On Error GoTo L0

        ' changer le codage des caractères accentués et supérieurs à 128 en chaine html
        iNb = initialiserTableauxHTML(tCodeHTML, tCodeAccents)

        ' Text before the first "&" never contains one, so later searches can start from iPosrep
        ' without missing any.
        iPosrep = InStr(sChaine, "&")
        sResult = sChaine
        Do While iPosrep > 0 And i < iNb
            sResult = Replace(sResult, tCodeHTML(i), tCodeAccents(i))
            i = i + 1
            ' The loop ends when no "&" remains from the last position, or after the last entry.
            ' Example: in "x &lt; y" the "&" is at 3. Entries 0 and 1 change nothing, and entry 2
            ' gives "x < y". No "&" is then found, so the loop stops with i = 3.
            iPosrep = InStr(iPosrep, sResult, "&")
        Loop
        RemplacerCodeHtmlXml = sResult

        Exit Function
L0:
        RemplacerCodeHtmlXml = sChaine
        AttacheFichier.Erreur("RemplacerCodeHtmlXml", Err.Number, Err.Description)
    End Function

    ''' <summary>
    ''' Rebuilds only when needed. UBound on an unallocated array raises an error that jumps to L0,
    ''' and UBound 0 also falls through to L0. Otherwise the existing entry count is returned.
    ''' </summary>
    Public Function initialiserTableauxHTML(ByRef tHTML() As String, ByRef tAccents() As String) As Integer

        Dim i As Integer
        Dim s As String
        On Error GoTo L0

        i = UBound(tHTML)
        If i <> 0 Then
            initialiserTableauxHTML = i
            Exit Function
        End If
L0:
        ' Each table starts as one empty slot for ajouterCodageHTML to fill.
        ReDim Preserve tHTML(0)
        ReDim Preserve tAccents(0)

        ajouterCodageHTML("&quot;", tHTML, Chr(34), tAccents)
        ajouterCodageHTML("&apos;", tHTML, "'", tAccents)
        ajouterCodageHTML("&lt;", tHTML, "<", tAccents)
        ajouterCodageHTML("&gt;", tHTML, ">", tAccents)
        ajouterCodageHTML("&nbsp;", tHTML, " ", tAccents)
        ajouterCodageHTML("&copy;", tHTML, "©", tAccents)
        ' &laquo; and &raquo; both decode to a straight double quote, as &quot; does.
        ajouterCodageHTML("&laquo;", tHTML, Chr(34), tAccents)
        ajouterCodageHTML("&deg;", tHTML, "°", tAccents)
        ajouterCodageHTML("&acute;", tHTML, "´", tAccents)
        ajouterCodageHTML("&raquo;", tHTML, Chr(34), tAccents)
        ajouterCodageHTML("&Agrave;", tHTML, "À", tAccents)
        ajouterCodageHTML("&Acirc;", tHTML, "Â", tAccents)
        ajouterCodageHTML("&AElig;", tHTML, "Æ", tAccents)
        ajouterCodageHTML("&Ccedil;", tHTML, "Ç", tAccents)
        ajouterCodageHTML("&Egrave;", tHTML, "È", tAccents)
        ajouterCodageHTML("&Eacute;", tHTML, "É", tAccents)
        ajouterCodageHTML("&Ecirc;", tHTML, "Ê", tAccents)
        ajouterCodageHTML("&Euml;", tHTML, "Ë", tAccents)
        ajouterCodageHTML("&Icirc;", tHTML, "Î", tAccents)
        ajouterCodageHTML("&Iuml;", tHTML, "Ï", tAccents)
        ajouterCodageHTML("&Ocirc;", tHTML, "Ô", tAccents)
        ajouterCodageHTML("&Ouml;", tHTML, "Ö", tAccents)
        ajouterCodageHTML("&Ugrave;", tHTML, "Ù", tAccents)
        ajouterCodageHTML("&Ucirc;", tHTML, "Û", tAccents)
        ajouterCodageHTML("&Uuml;", tHTML, "Ü", tAccents)
        ajouterCodageHTML("&agrave;", tHTML, "à", tAccents)
        ajouterCodageHTML("&acirc;", tHTML, "â", tAccents)
        ajouterCodageHTML("&aelig;", tHTML, "æ", tAccents)
        ajouterCodageHTML("&ccedil;", tHTML, "ç", tAccents)
        ajouterCodageHTML("&egrave;", tHTML, "è", tAccents)
        ajouterCodageHTML("&eacute;", tHTML, "é", tAccents)
        ajouterCodageHTML("&ecirc;", tHTML, "ê", tAccents)
        ajouterCodageHTML("&euml;", tHTML, "ë", tAccents)
        ajouterCodageHTML("&icirc;", tHTML, "î", tAccents)
        ajouterCodageHTML("&iuml;", tHTML, "ï", tAccents)
        ajouterCodageHTML("&ocirc;", tHTML, "ô", tAccents)
        ajouterCodageHTML("&ouml;", tHTML, "ö", tAccents)
        ajouterCodageHTML("&ugrave;", tHTML, "ù", tAccents)
        ajouterCodageHTML("&ucirc;", tHTML, "û", tAccents)
        ajouterCodageHTML("&uuml;", tHTML, "ü", tAccents)
        ajouterCodageHTML("&OElig;", tHTML, "Œ", tAccents)
        ajouterCodageHTML("&oelig;", tHTML, "œ", tAccents)
        ajouterCodageHTML("&ndash;", tHTML, "–", tAccents)
        ajouterCodageHTML("&mdash;", tHTML, "—", tAccents)
        ajouterCodageHTML("&rsquo;", tHTML, "’", tAccents)
        ajouterCodageHTML("&ellips;", tHTML, "…", tAccents)
        ajouterCodageHTML("&euro;", tHTML, "€", tAccents)
        ' Order matters: &amp; comes last, so "&amp;eacute;" ends as "&eacute;" and
        ' "&amp;quot;" ends as "&quot;".
        ajouterCodageHTML("&amp;", tHTML, "&", tAccents)

        ' 48 entries are added, so this returns 48, and slot 48 stays empty.
        initialiserTableauxHTML = UBound(tHTML)
    End Function
    ''' <summary>
    ''' Fills the empty last slot, then grows the array by one, so UBound stays equal to the entry
    ''' count.
    ''' </summary>
    Private Sub ajouterCodageHTML(ByRef cHTML As String, ByRef tHTML() As String, ByRef cAccent As String, ByRef tAccents() As String)
        tHTML(UBound(tHTML)) = cHTML
        ReDim Preserve tHTML(UBound(tHTML) + 1)
        tAccents(UBound(tAccents)) = cAccent
        ReDim Preserve tAccents(UBound(tAccents) + 1)

    End Sub

    ''' <summary>
    ''' Acts only when valChampRef has text. An empty step becomes "0"; otherwise the sign is put in
    ''' front, e.g. "-" and "5" give "-5". A second call on "-5" gives "--5".
    ''' </summary>
    Public Function gesLissagePasSigne(ByRef valChampRef As String, ByRef champSigne As TextBox, ByRef champValPas As TextBox)

        If valChampRef <> "" Then
            If champValPas.Text = "" Then
                champValPas.Text = "0"
            Else
                champValPas.Text = champSigne.Text & champValPas.Text
            End If
        End If
    End Function

End Module
