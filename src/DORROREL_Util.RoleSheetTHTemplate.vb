Partial Module DORROREL_Util

    ''' <summary>
    ''' Fills THEntete, THRedev and THDetail from one HTML template. Each template line becomes one
    ''' entry, in file order, along with the data fields it shows. When thlv is True, the
    ''' vacant-housing template and its detail layout are used. All three tables are rebuilt from
    ''' scratch on every call.
    ''' </summary>
    Public Sub InitFicheRoleTH(ByRef thlv As Boolean)


        ' ilig is the slot in whichever table is being filled, and i is the index into sLib. Both
        ' advance together, so each slot is tied to a fixed template line. j gates the optional
        ' numSPI row and starts False. f holds the file number and is later reused as the occupant
        ' counter.
        Dim ilig As Integer, i As Integer, j As Boolean = False, f As Integer, sLib() As String, sFichier As String, isGeoFer As Integer
        ' These are upper bounds. The header uses 0-7 and Redev 0-16 (0-17 if the block at 87
        ' runs). The detail uses 0-27 for the housing tax and 0-19 for vacant housing, where 20-27
        ' keep their ReDim defaults.
        ReDim THEntete(10) : ReDim THRedev(25) : ReDim THDetail(27)


        ' From here on, a failing statement is skipped and the next one runs. A missing or short
        ' template leaves the affected txtLigne values unset instead of stopping the routine.
        On Error Resume Next
        ' FreeFile returns a file number that is not currently open. The file is closed before f
        ' is reused as a loop counter in the vacant-housing branch.
        f = FreeFile()

        ' Both templates are looked for in the application's own directory, and only the file name
        ' differs. The method reads thlv but never assigns it, so the caller's variable is left as
        ' it was.
        If thlv = False Then sFichier = My.Application.Info.DirectoryPath & "\modeleFicheRoleTH.html" Else sFichier = My.Application.Info.DirectoryPath & "\modeleFicheRoleTHLV.html"
        ' OpenMode.Input reads the file as text, one line per LineInput call.
        FileOpen(f, sFichier, OpenMode.Input)
        ' Every template line is kept. A line's position, not its content, decides which fields it
        ' is given.
        Do While Not EOF(f)
            ' sLib grows by one slot per line read. i starts at 0 by default, so after three lines
            ' sLib holds indices 0-2 and i is 3.
            ReDim Preserve sLib(i)
            sLib(i) = LineInput(f)
            i = i + 1
        Loop
        ' The file is closed before any table is filled, so the rest of the method works only on
        ' sLib.
        FileClose(f)
        ilig = 0
        ' i is reset so the walk over sLib starts again at its first line.
        i = 0
        THEntete(ilig).TypeLigne = "1"
        ' Both branches take sLib(0), so the first header line is handled the same way for either
        ' template.
        If thlv = False Then
            THEntete(ilig).txtLigne = sLib(i)
        Else
            THEntete(ilig).txtLigne = sLib(i)
        End If

        ' Split of an empty string gives a one-element array holding an empty string, so the line
        ' shows no field.
        THEntete(ilig).tbVal = Split("")

        ' Header slots 1-6 take sLib(1) through sLib(6) and carry no fields.
        ilig = ilig + 1 : i = i + 1
        THEntete(ilig).TypeLigne = "1" : THEntete(ilig).tbVal = Split("") : THEntete(ilig).txtLigne = sLib(i)
        ilig = ilig + 1 : i = i + 1
        THEntete(ilig).TypeLigne = "1" : THEntete(ilig).tbVal = Split("") : THEntete(ilig).txtLigne = sLib(i)
        ilig = ilig + 1 : i = i + 1
        THEntete(ilig).TypeLigne = "1" : THEntete(ilig).tbVal = Split("") : THEntete(ilig).txtLigne = sLib(i)
        ilig = ilig + 1 : i = i + 1
        THEntete(ilig).TypeLigne = "1" : THEntete(ilig).tbVal = Split("") : THEntete(ilig).txtLigne = sLib(i)
        ilig = ilig + 1 : i = i + 1
        THEntete(ilig).TypeLigne = "1" : THEntete(ilig).tbVal = Split("") : THEntete(ilig).txtLigne = sLib(i)
        ilig = ilig + 1 : i = i + 1
        THEntete(ilig).TypeLigne = "1" : THEntete(ilig).tbVal = Split("") : THEntete(ilig).txtLigne = sLib(i)
        ilig = ilig + 1 : i = i + 1
        ' Slot 7 takes sLib(7), the last header line, again the same way in either mode.
        THEntete(ilig).TypeLigne = "1"
        If thlv = False Then
            THEntete(ilig).txtLigne = sLib(i)
        Else

            THEntete(ilig).txtLigne = sLib(i)
        End If

        THEntete(ilig).tbVal = Split("")

        ' This leaves i at 8, the first line of the Redev block. ilig is reset just below.
        ilig = ilig + 1 : i = i + 1


        ' ilig restarts at 0 but i does not, so THRedev(0) takes sLib(8).
        ilig = 0
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("")
        ilig = ilig + 1 : i = i + 1
        ' Over this line and the next two, each line pairs a cpt name with a nomprop name, with
        ' the nomprop suffix running from 1 to 3.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("nomcpt|nomprop1", "|")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("nomsuitecpt|nomprop2", "|")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("compadrcpt|nomprop3", "|")
        ilig = ilig + 1 : i = i + 1
        ' Split with no delimiter splits on a space, and the name has none, so tbVal becomes a
        ' one-element array holding numimmcpt.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("numimmcpt")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("libcomccpt")
        ilig = ilig + 1 : i = i + 1
        ' After this entry ilig is 7 and i is 15.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("codpostcpt|burdistri", "|")


        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("")
        ' Here ilig is 10 and i is 18.
        ilig = ilig + 1 : i = i + 1
        ' This entry is completed at 93, unless the block at 87 moves ilig on first.
        THRedev(ilig).TypeLigne = "1"

        ' When both conditions hold, this fills the current slot with the numSPI pair and advances
        ' both counters. The commune row then lands one slot and one template line later.
        If Var_globales.BdService Then
            If j = True Then
                THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("numSPI1|numSPI2", "|")
                ilig = ilig + 1 : i = i + 1
            End If
        End If
        ' The commune line lists the same five names, in the same order, as the commune row of the
        ' property-tax sheet.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("ccodep|ccodir|ccocom|libcom|ifp", "|")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("numimm|btq|libvoie|ccoriv", "|")
        ilig = ilig + 1 : i = i + 1
        ' Slot 12 takes sLib(20) with three service fields.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("ccdif|csect|ctresor", "|")
        ilig = ilig + 1 : i = i + 1
        ' Without the service, the template line is replaced by an empty row. i still advances, so
        ' the following lines stay aligned with their fields.
        THRedev(ilig).TypeLigne = "1"
        ' numrole is still listed in this mode, even though the row text comes from a fixed string
        ' instead of sLib.
        If Var_globales.BdService = False Then
            THRedev(ilig).txtLigne = "<TR></TR>" : THRedev(ilig).tbVal = Split("numrole")
        Else
            ' In service mode the template line is used with three names, with numrole last.
            THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("numfip|numfact|numrole", "|")
        End If

        ilig = ilig + 1 : i = i + 1
        ' numrole is listed again here. This row is always taken from the template, while the one
        ' above is emptied when there is no service.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("anneetrait|numrole", "|")
        ilig = ilig + 1 : i = i + 1
        ' Slot 15 takes sLib(23) with three fields.
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("codtax|totpers|ERA", "|")
        ilig = ilig + 1 : i = i + 1
        THRedev(ilig).TypeLigne = "1" : THRedev(ilig).txtLigne = sLib(i) : THRedev(ilig).tbVal = Split("")

        ' After this, ilig is 17 and i is 25, the first detail line in both templates.
        ilig = ilig + 1 : i = i + 1

        ' The housing-tax layout uses 28 template lines (25-52) and fills THDetail 0-27 exactly.
        ' The vacant-housing layout uses 20 lines (25-44).
        ilig = 0
        ' Both layouts start reading from the same template line but read different numbers of
        ' lines. Lines past the chosen layout's last one are never read.
        If thlv = False Then
            ' THDetail(0) takes sLib(25) here, as it does in the other branch.
            THDetail(ilig).TypeLigne = "1" : THDetail(ilig).txtLigne = sLib(i) : THDetail(ilig).tbVal = Split("")
            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1" : THDetail(ilig).txtLigne = sLib(i) : THDetail(ilig).tbVal = Split("")
            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1" : THDetail(ilig).txtLigne = sLib(i)
            ' Five rate fields. The base line below adds cotistsegp as a sixth.
            THDetail(ilig).tbVal = Split("txcom|txsynd|txgrp|tauxtse|txgemapi", "|")
            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1" : THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("basecom|basesynd|basegrp|basetse|basegemapi|cotistsegp", "|")
            ilig = ilig + 1 : i = i + 1
            ' tbVal is not set for this line, so it keeps its ReDim default rather than an empty
            ' list.
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' The agb, apac, asb and ash lines each list the same five columns. apac and ash add a
            ' sixth name at the end.
            THDetail(ilig).tbVal = Split("agbcom|agbsynd|agbgrp|agbtse|agbgemapi", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("apaccom|apacsynd|apacgrp|apactse|apacgemapi|vllocprincthpthe", "|")
            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("asbcom|asbsynd|asbgrp|asbtse|asbgemapi", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("ashcom|ashsynd|ashgrp|ashtse|ashgemapi|vldpt", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("vlcom|vlsynd|vlgrp|vltse|vlgemapi|esttsenouv", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' This line and the next carry four names each instead of five.
            THDetail(ilig).tbVal = Split("vlcomad|vlsyndad|vlniad|vlgemapiad", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("vlcomad65|vlsyndad65|vlniad65|vlgemapiad65", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("totcotiscommajo|cotissynd|cotisgrp|cotistse|cotisgemapi", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("cotiscomlissee|cotissyndlissee|cotisgrplissee|cotistselissee|cotisgemapilissee", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("mntmajo20ths|paslissage", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("totcotisbrute|mtpayer", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("mtfrais|mntdegrev|mtinf12", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' One name per line. Split without a delimiter again yields a one-element array.
            THDetail(ilig).tbVal = Split("codrol")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("codexoref")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' The next three lines list four entries each, with the suffixes 1 to 4 lining up
            ' across natloc, invarloc and vlloc.
            THDetail(ilig).tbVal = Split("natloc1|natloc2|natloc3|natloc4", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("invarloc1|invarloc2|invarloc3|invarloc4", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("vlloc1|vlloc2|vlloc3|vlloc4", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            ' THDetail(27), the last slot of the array, takes sLib(52) here.
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ' The final increment leaves ilig at 28, past the array's bound, but nothing is
            ' written there.
            ilig = ilig + 1 : i = i + 1

        Else
            ' Vacant housing: THDetail(0) takes sLib(25).
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")
            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("totcotisbrute")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' Seven names, with mtfrais after the six rate names.
            THDetail(ilig).tbVal = Split("txcom|txsynd|txgrp|ttse|thtse|txgemapithlv|mtfrais", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("basecom|basesynd|basegrp|vltse|vltse2|vllocsec|TotPrelev", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' Seven names, ending with totrecouv.
            THDetail(ilig).tbVal = Split("cotiscom|cotissynd|cotisgrp|cotistse|cotistsegp|cotisgemapi|totrecouv", "|")


            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            ' Slot 5 takes sLib(30) with three fields.
            THDetail(ilig).tbVal = Split("nblocthlv|esttsenouv|mtinf12", "|")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ' This leaves ilig at 9 and i at 34 for the occupant loop.
            ilig = ilig + 1 : i = i + 1

            ' Ten occupant rows, one template line each, filling THDetail 9-18. For example, at f
            ' = 3 the fields are "invarocc3|natureocc3|valbruteocc3".
            For f = 1 To 10
                ' Each pass fills one slot from one template line and advances both counters by
                ' one.
                THDetail(ilig).TypeLigne = "1"
                THDetail(ilig).txtLigne = sLib(i)
                THDetail(ilig).tbVal = Split("invarocc" & f & "|natureocc" & f & "|valbruteocc" & f, "|")

                ilig = ilig + 1 : i = i + 1
            Next

            ' THDetail(19) takes sLib(44), the last line of the vacant-housing layout.
            THDetail(ilig).TypeLigne = "1"
            THDetail(ilig).txtLigne = sLib(i)
            THDetail(ilig).tbVal = Split("")

            ilig = ilig + 1 : i = i + 1

        End If

    End Sub


End Module
