Imports DAO
Imports Microsoft.VisualBasic.Compatibility.VB6
''' <summary>
''' Holds, for one starting entity type, the SQL templates, the result recordsets and the ordered
''' list of screen entities that are displayed together. Setting EntiteEntree comes first: it picks
''' the entity, clears most recordsets, rewrites the templates for that type and rebuilds
''' mvarLstEntite and mvarNbEntite. majEntite then takes each template, passes it with the caller's
''' arguments through MajCritere, runs the result on BD with MsJet_ExecReq and stores it in the
''' matching recordset property. RecupRecordset gives a screen entity name back its recordset.
''' AfficheTousEntite and GesPosition go through the same list to show the MDIDGI controls and stack
''' them vertically.
''' </summary>
Friend Class clsNavigateur
    'Les req avec une commune IFP

    Private mvarReqParcelle As String
    ''' <summary>
    ''' SQL templates, one per screen entity. Most hold a '?' where the Where condition goes.
    ''' EntiteEntree rewrites them for each starting entity, and majEntite reads them through the
    ''' matching Req properties.
    ''' </summary>
    Private mvarReqProprietaire As String
    Private mvarReqPDL As String
    Private mvarReqVoie As String
    Private mvarReqBatiment As String

    ''' <summary>
    ''' TF templates. Only the redevable one carries a '?'. The commune and agrégat ones pick rows
    ''' by the value of numtax alone.
    ''' </summary>
    Private mvarReqRedevableTF As String
    Private mvarReqCommuneIFPTF As String
    Private mvarReqCommuneAgregatTF As String

    Private mvarReqRedevableTH As String
    Private mvarReqCommuneIFPTH As String
    Private mvarReqCommuneAgregatTH As String
    Private mvarReqAbattementsTH As String
    Private mvarReqAbattementsReformeTH As String

    Private mvarReqRedevableTP As String
    Private mvarReqCommuneIFPTP As String
    Private mvarReqCommuneAgregatTP As String

    Private mvarReqRedevablePUB As String
    Private mvarReqTEST As String
    Private mvarReqRedevableIR As String
    Private mvarReqRedevableIR2 As String

    ''' <summary>
    ''' Result sets that majEntite fills and RecupRecordset hands out. Each is reached through a
    ''' property of the same name without the "mvar" prefix.
    ''' </summary>
    Private mvarrsBatiment As Recordset
    Private mvarrsParcelle As Recordset
    Private mvarrsPDL As Recordset
    Private mvarrsProprietaire As Recordset
    Private mvarrsVoie As Recordset

    Private mvarrsRedevableTF As Recordset
    Private mvarrsCommuneIFPTF As Recordset
    Private mvarrsCommuneAgregatTF As Recordset

    Private mvarrsRedevableTH As Recordset
    Private mvarrsCommuneIFPTH As Recordset
    Private mvarrsCommuneAgregatTH As Recordset
    Private mvarrsAbattementsTH As Recordset
    Private mvarrsAbattementsReformeTH As Recordset

    Private mvarrsRedevableTP As Recordset
    Private mvarrsCommuneIFPTP As Recordset
    Private mvarrsCommuneAgregatTP As Recordset

    Private mvarrsRedevablePUB As Recordset
    Private mvarrsTEST As Recordset
    Private mvarrsRedevableIR As Recordset

    ''' <summary>
    ''' Every query in majEntite runs against this database, so BD must be set before majEntite is
    ''' called.
    ''' </summary>
    Private mvarBD As Database
    ''' <summary>
    ''' Name of the starting entity, such as "entiteParc". majEntite tests it to decide which
    ''' recordsets it refreshes.
    ''' </summary>
    Private mvarEntiteEntree As String
    Private mvarLstEntite() As String    'Liste des entites cree en fonction de la catégorie de départ
    ''' <summary>
    ''' Index of the last filled entry in mvarLstEntite, not a count. With 15 entries it holds 14,
    ''' which is why AfficheTousEntite loops up to and including it.
    ''' </summary>
    Private mvarNbEntite As Short
    ''' <summary>
    ''' Has the same value as the upper bound used by the ReDim in EntiteEntree, which gives 21
    ''' slots, 0 to 20.
    ''' </summary>
    Const mvarMaxNbEntite As Short = 20    'maximum d'entité ?

    ''' <summary>
    ''' Rebuilds recordsets from the current templates. With Moi True only the starting entity's
    ''' recordset is re-queried. Otherwise every other recordset of the category in TypeCD is
    ''' re-queried and the starting one is left as it is. Returns False as soon as any step raises
    ''' an error.
    ''' </summary>
    Public Function majEntite(ByRef Arguments() As String, ByRef Moi As Boolean) As Boolean
        'return false : erreur
        'return true : modif okay

        On Error GoTo Err_Renamed

        Dim TmpBuf As String
        Dim Critere As String

        ' Case for the starting entity itself. Each branch reads the template through its
        ' property, builds the final SQL with MajCritere, then stores the executed result.
        If Moi = True Then

            Select Case mvarEntiteEntree
                Case "entiteParc"
                    TmpBuf = (ReqParcelle)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsParcelle = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteProp"
                    TmpBuf = (ReqProprietaire)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsProprietaire = MsJet_ExecReq(mvarBD, Critere)
                Case "entitePDL"
                    TmpBuf = (ReqPDL)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsPDL = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteVoie"
                    TmpBuf = (ReqVoie)
                    Critere = MajCritere(TmpBuf, Arguments)
                    RsVoie = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteBati"
                    TmpBuf = (ReqBatiment)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsBatiment = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteTFRedevable"
                    TmpBuf = (ReqRedevableTF)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsRedevableTF = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteTHRedevable"
                    TmpBuf = (ReqRedevableTH)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsRedevableTH = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteTPContribuable"
                    TmpBuf = (ReqRedevableTP)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsRedevableTP = MsJet_ExecReq(mvarBD, Critere)
                Case "entitePUBRedevable"
                    TmpBuf = (ReqRedevablePUB)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsRedevablePUB = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteTEST"
                    TmpBuf = (ReqTEST)
                    Critere = MajCritere(TmpBuf, Arguments)
                    rsRedevableTEST = MsJet_ExecReq(mvarBD, Critere)
                Case "entiteIRRedevable"
                    ' An empty IRCdi field on the main form selects the plain IR template. Any
                    ' text there selects ReqRedevableIR2, which also joins the bconf table on the
                    ' department, direction and csci/cscb/cssa codes.
                    If MDIDGI.IRCdi.Text = "" Then
                        TmpBuf = (ReqRedevableIR)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevableIR = MsJet_ExecReq(mvarBD, Critere)
                    Else
                        TmpBuf = (ReqRedevableIR2)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevableIR = MsJet_ExecReq(mvarBD, Critere)
                    End If
            End Select
        Else

            ' TypeCD groups the entities ("CAD", "TF", "TH", "TP", "PUB", "IR"). Each If below
            ' skips the recordset that belongs to the starting entity, so only the dependent
            ' recordsets are re-queried.
            Select Case TypeCD
                Case "CAD"
                    'Test pour éviter les req sur toutes les utf
                    If mvarEntiteEntree <> "entiteParc" Then
                        ' For a parcel start, this test is false, so the parcel query is skipped
                        ' and the four other cadastre recordsets are refreshed.
                        TmpBuf = (ReqParcelle)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsParcelle = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteProp" Then
                        TmpBuf = (ReqProprietaire)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsProprietaire = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entitePDL" Then
                        TmpBuf = (ReqPDL)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsPDL = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteVoie" Then
                        TmpBuf = (ReqVoie)
                        Critere = MajCritere(TmpBuf, Arguments)
                        RsVoie = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteBati" Then
                        TmpBuf = (ReqBatiment)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsBatiment = MsJet_ExecReq(mvarBD, Critere)
                    End If
                Case "TF"
                    If mvarEntiteEntree <> "entiteTFRedevable" Then
                        TmpBuf = (ReqRedevableTF)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevableTF = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteCommuneIFP" Then
                        TmpBuf = (ReqCommuneIFPTF)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsCommuneIFPTF = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteCommuneAgregat" Then
                        TmpBuf = (ReqCommuneAgregatTF)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsCommuneAgregatTF = MsJet_ExecReq(mvarBD, Critere)
                    End If
                Case "TH"
                    If mvarEntiteEntree <> "entiteTHRedevable" Then
                        TmpBuf = (ReqRedevableTH)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevableTH = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteCommuneIFPTH" Then
                        TmpBuf = (ReqCommuneIFPTH)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsCommuneIFPTH = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteCommuneAgregatTH" Then
                        TmpBuf = (ReqCommuneAgregatTH)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsCommuneAgregatTH = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteTHAbattements" Then
                        TmpBuf = (ReqAbattementsTH)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsAbattementsTH = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteTHAbattementsReforme" Then
                        TmpBuf = (ReqAbattementsReformeTH)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsAbattementsReformeTH = MsJet_ExecReq(mvarBD, Critere)
                    End If
                Case "TP"
                    If mvarEntiteEntree <> "entiteTPContribuable" Then
                        TmpBuf = (ReqRedevableTP)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevableTP = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteCommuneIFPTP" Then
                        TmpBuf = (ReqCommuneIFPTP)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsCommuneIFPTP = MsJet_ExecReq(mvarBD, Critere)
                    End If
                    If mvarEntiteEntree <> "entiteCommuneAgregatTP" Then
                        TmpBuf = (ReqCommuneAgregatTP)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsCommuneAgregatTP = MsJet_ExecReq(mvarBD, Critere)
                    End If
                Case "PUB"
                    If mvarEntiteEntree <> "entitePUBRedevable" Then
                        TmpBuf = (ReqRedevablePUB)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevablePUB = MsJet_ExecReq(mvarBD, Critere)
                    End If
                Case "IR"
                    If mvarEntiteEntree <> "entiteIRRedevable" Then
                        ' Here the IR recordset always uses ReqRedevableIR. The IRCdi test applies
                        ' only in the Moi branch.
                        TmpBuf = (ReqRedevableIR)
                        Critere = MajCritere(TmpBuf, Arguments)
                        rsRedevableIR = MsJet_ExecReq(mvarBD, Critere)
                    End If
            End Select
        End If
        ' Reached only when no error occurred.
        Return True

' The label must stay after the Return True so that a normal run never falls into it.
Err_Renamed:
        Return False
    End Function

    ''' <summary>
    ''' Makes every control named in the entity list visible on MDIDGI. Names that match no control
    ''' are skipped.
    ''' </summary>
    Public Sub AfficheTousEntite()
        Dim i As Short
        ' The bound is inclusive because mvarNbEntite is the last filled index. The trailing empty
        ' slot added by ReDim Preserve is not visited.
        For i = 0 To mvarNbEntite
            ' The control is looked up twice, once to test for Nothing and once to set Visible.
            If DORROREL_Util.FindControl(MDIDGI, mvarLstEntite(i)) Is Nothing Then Continue For
            DORROREL_Util.FindControl(MDIDGI, mvarLstEntite(i)).Visible = True
        Next i
    End Sub

    ''' <summary>
    ''' Stacks the visible entity controls from top to bottom in list order. Positions are
    ''' accumulated in twips and converted to pixels. Each top-level entity, one whose Pere is
    ''' empty, is preceded by a 75-twip gap. Every control is followed by 30 twips. Hidden controls
    ''' take no space.
    ''' </summary>
    Public Sub GesPosition()
        'V 3.0.2 : changements en vue de la réduction du pied de page
        Dim MonTopD As Integer = -75
        ' MonTopD starts at -75 so that the first top-level entity's gap brings it to 0.
        Dim i As Short
        Dim objEntite As ctlEntite

        ' After EntiteEntree, UBound is mvarNbEntite + 1, so stopping one short still covers every
        ' filled entry. Example: 15 entries give UBound 15, and the loop runs from 0 to 14.
        For i = 0 To UBound(mvarLstEntite) - 1
            ' Skips unfilled slots, for example the whole list when EntiteEntree matched no case.
            If Not mvarLstEntite(i) = "" Then
                objEntite = MDIDGI.FindCtlEntite(mvarLstEntite(i))

                If Not objEntite Is Nothing Then
                    ' Only visible entities move MonTopD forward, so hiding one pulls the next
                    ' ones up on the next call.
                    If objEntite.Visible Then

                        ' Child entities, whose Pere is set, get no 75-twip gap, so they sit
                        ' directly under the previous control.
                        If objEntite.Pere = "" Then
                            MonTopD = MonTopD + 75
                        End If

                        ' Example at 15 twips per pixel: the first top-level entity goes from -75
                        ' to 0, so Top is 0. If its Height is 100 pixels, MonTopD becomes 0 + 1500
                        ' + 30 = 1530. The next top-level entity then lands at 1605 twips, which
                        ' is 107 pixels. A child there would land at 1530 twips, which is 102
                        ' pixels.
                        objEntite.Top = CInt(TwipsToPixelsY(MonTopD))
                        ' Height is in pixels, so it is converted to twips before the spacing is
                        ' added.
                        MonTopD = CInt(MonTopD + PixelsToTwipsY(objEntite.Height) + 30)
                    End If
                Else
                    'Hors GuideDORROREL
                End If
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Maps a screen entity name to its recordset. Names with no case here, such as "entiteSUF" or
    ''' "entitePEV", give Nothing, as does any unknown name. The comparison is case-sensitive,
    ''' unlike the one in EntiteEntree.
    ''' </summary>
    Public Function RecupRecordset(ByRef NomEntite As String) As Recordset

        ' Default result when no case matches.
        RecupRecordset = Nothing

        Select Case NomEntite
            Case "entiteParc"
                RecupRecordset = rsParcelle

            Case "entiteProp"
                RecupRecordset = rsProprietaire

            Case "entitePDL"
                RecupRecordset = rsPDL

            Case "entiteVoie"
                RecupRecordset = RsVoie

            Case "entiteBati"
                RecupRecordset = rsBatiment

            Case "entiteTFRedevable"
                RecupRecordset = rsRedevableTF

            Case "entiteTFCommune"
                RecupRecordset = rsCommuneIFPTF

            Case "entiteTFCommuneAgregat"
                RecupRecordset = rsCommuneAgregatTF

            Case "entiteTHRedevable"
                RecupRecordset = rsRedevableTH

            Case "entiteTHCommune"
                RecupRecordset = rsCommuneIFPTH

            Case "entiteTHAbattements"
                RecupRecordset = rsAbattementsTH

            Case "entiteTHAbattementsReforme"
                RecupRecordset = rsAbattementsReformeTH

            Case "entiteTHCommuneAgregat"
                RecupRecordset = rsCommuneAgregatTH

            Case "entiteTPContribuable"
                RecupRecordset = rsRedevableTP

            Case "entiteTPCommune"
                RecupRecordset = rsCommuneIFPTP

            Case "entiteTPCommuneAgregat"
                RecupRecordset = rsCommuneAgregatTP

            Case "entitePUBRedevable"
                RecupRecordset = rsRedevablePUB

            Case "entiteTEST"
                RecupRecordset = rsRedevableTEST

            Case "entiteIRRedevable"
                RecupRecordset = rsRedevableIR

        End Select

    End Function

    ''' <summary>
    ''' Recordset for streets. The getter returns the field and the setter stores the given value.
    ''' The IsReference test leads to the same assignment in both branches.
    ''' </summary>
    Public Property RsVoie() As Recordset
        Get
            If IsReference(mvarrsVoie) Then
                RsVoie = mvarrsVoie
            Else
                RsVoie = mvarrsVoie
            End If
        End Get
        Set(ByVal Value As Recordset)
            ' Any Recordset, including Nothing, ends up in mvarrsVoie.
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsVoie = Value
            Else
                mvarrsVoie = Value
            End If
        End Set
    End Property

    Public Property rsProprietaire() As Recordset
        Get
            If IsReference(mvarrsProprietaire) Then
                rsProprietaire = mvarrsProprietaire
            Else
                rsProprietaire = mvarrsProprietaire
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsProprietaire = Value
            Else
                mvarrsProprietaire = Value
            End If
        End Set
    End Property

    Public Property rsPDL() As Recordset
        Get
            If IsReference(mvarrsPDL) Then
                rsPDL = mvarrsPDL
            Else
                rsPDL = mvarrsPDL
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsPDL = Value
            Else
                mvarrsPDL = Value
            End If
        End Set
    End Property

    Public Property rsParcelle() As Recordset
        Get
            If IsReference(mvarrsParcelle) Then
                rsParcelle = mvarrsParcelle
            Else
                rsParcelle = mvarrsParcelle
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsParcelle = Value
            Else
                mvarrsParcelle = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database that majEntite passes to MsJet_ExecReq. Changing it does not clear recordsets
    ''' already built from the previous database.
    ''' </summary>
    Public Property BD() As Database
        Get
            BD = mvarBD
        End Get
        Set(ByVal Value As Database)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarBD = Value
            Else
                mvarBD = Value
            End If
        End Set
    End Property

    Public Property rsRedevableTF() As Recordset
        Get
            If IsReference(rsRedevableTF) Then
                rsRedevableTF = mvarrsRedevableTF
            Else
                rsRedevableTF = mvarrsRedevableTF
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsRedevableTF = Value
            Else
                mvarrsRedevableTF = Value
            End If
        End Set
    End Property

    Public Property rsCommuneIFPTF() As Recordset
        Get
            If IsReference(rsCommuneIFPTF) Then
                rsCommuneIFPTF = mvarrsCommuneIFPTF
            Else
                rsCommuneIFPTF = mvarrsCommuneIFPTF
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsCommuneIFPTF = Value
            Else
                mvarrsCommuneIFPTF = Value
            End If
        End Set
    End Property

    Public Property rsCommuneAgregatTF() As Recordset
        Get
            If IsReference(rsCommuneAgregatTF) Then
                rsCommuneAgregatTF = mvarrsCommuneAgregatTF
            Else
                rsCommuneAgregatTF = mvarrsCommuneAgregatTF
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsCommuneAgregatTF = Value
            Else
                mvarrsCommuneAgregatTF = Value
            End If
        End Set
    End Property

    Public Property rsRedevableTH() As Recordset
        Get
            If IsReference(rsRedevableTH) Then
                rsRedevableTH = mvarrsRedevableTH
            Else
                rsRedevableTH = mvarrsRedevableTH
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsRedevableTH = Value
            Else
                mvarrsRedevableTH = Value
            End If
        End Set
    End Property

    Public Property rsCommuneIFPTH() As Recordset
        Get
            If IsReference(rsCommuneIFPTH) Then
                rsCommuneIFPTH = mvarrsCommuneIFPTH
            Else
                rsCommuneIFPTH = mvarrsCommuneIFPTH
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsCommuneIFPTH = Value
            Else
                mvarrsCommuneIFPTH = Value
            End If
        End Set
    End Property

    Public Property rsCommuneAgregatTH() As Recordset
        Get
            If IsReference(rsCommuneAgregatTH) Then
                rsCommuneAgregatTH = mvarrsCommuneAgregatTH
            Else
                rsCommuneAgregatTH = mvarrsCommuneAgregatTH
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsCommuneAgregatTH = Value
            Else
                mvarrsCommuneAgregatTH = Value
            End If
        End Set
    End Property

    Public Property rsCommuneAgregatTP() As Recordset
        Get
            If IsReference(rsCommuneAgregatTP) Then
                rsCommuneAgregatTP = mvarrsCommuneAgregatTP
            Else
                rsCommuneAgregatTP = mvarrsCommuneAgregatTP
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsCommuneAgregatTP = Value
            Else
                mvarrsCommuneAgregatTP = Value
            End If
        End Set
    End Property

    Public Property rsAbattementsTH() As Recordset
        Get
            If IsReference(rsAbattementsTH) Then
                rsAbattementsTH = mvarrsAbattementsTH
            Else
                rsAbattementsTH = mvarrsAbattementsTH
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsAbattementsTH = Value
            Else
                mvarrsAbattementsTH = Value
            End If
        End Set
    End Property

    Public Property rsAbattementsReformeTH() As Recordset
        Get
            If IsReference(rsAbattementsReformeTH) Then
                rsAbattementsReformeTH = mvarrsAbattementsReformeTH
            Else
                rsAbattementsReformeTH = mvarrsAbattementsReformeTH
            End If
        End Get
        Set(ByVal Value As Recordset)
            ' This setter stores the value directly, with no IsReference test.
            mvarrsAbattementsReformeTH = Value
        End Set
    End Property

    Public Property rsRedevableTP() As Recordset
        Get
            If IsReference(rsRedevableTP) Then
                rsRedevableTP = mvarrsRedevableTP
            Else
                rsRedevableTP = mvarrsRedevableTP
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsRedevableTP = Value
            Else
                mvarrsRedevableTP = Value
            End If
        End Set
    End Property

    Public Property rsCommuneIFPTP() As Recordset
        Get
            If IsReference(rsCommuneIFPTP) Then
                rsCommuneIFPTP = mvarrsCommuneIFPTP
            Else
                rsCommuneIFPTP = mvarrsCommuneIFPTP
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsCommuneIFPTP = Value
            Else
                mvarrsCommuneIFPTP = Value
            End If
        End Set
    End Property

    Public Property rsRedevablePUB() As Recordset
        Get
            If IsReference(rsRedevablePUB) Then
                rsRedevablePUB = mvarrsRedevablePUB
            Else
                rsRedevablePUB = mvarrsRedevablePUB
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsRedevablePUB = Value
            Else
                mvarrsRedevablePUB = Value
            End If
        End Set
    End Property

    Public Property rsRedevableTEST() As Recordset
        Get
            If IsReference(rsRedevableTEST) Then
                rsRedevableTEST = mvarrsTEST
            Else
                rsRedevableTEST = mvarrsTEST
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsTEST = Value
            Else
                mvarrsTEST = Value
            End If
        End Set
    End Property

    Public Property rsRedevableIR() As Recordset
        Get
            If IsReference(rsRedevableIR) Then
                rsRedevableIR = mvarrsRedevableIR
            Else
                rsRedevableIR = mvarrsRedevableIR
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsRedevableIR = Value
            Else
                mvarrsRedevableIR = Value
            End If
        End Set
    End Property

    Public Property rsBatiment() As Recordset
        Get
            If IsReference(mvarrsBatiment) Then
                rsBatiment = mvarrsBatiment
            Else
                rsBatiment = mvarrsBatiment
            End If
        End Get
        Set(ByVal Value As Recordset)
            If IsReference(Value) And Not (TypeOf CObj(Value) Is String) Then
                mvarrsBatiment = Value
            Else
                mvarrsBatiment = Value
            End If
        End Set

    End Property

    ''' <summary>
    ''' Street-free building template. EntiteEntree overwrites it, so a custom value must be set
    ''' after EntiteEntree.
    ''' </summary>
    Public Property ReqBatiment() As String
        Get
            ReqBatiment = mvarReqBatiment
        End Get
        Set(ByVal Value As String)

            mvarReqBatiment = Value
        End Set
    End Property

    Public Property ReqVoie() As String
        Get
            ReqVoie = mvarReqVoie
        End Get
        Set(ByVal Value As String)

            mvarReqVoie = Value
        End Set
    End Property

    Public Property ReqPDL() As String
        Get
            ReqPDL = mvarReqPDL
        End Get
        Set(ByVal Value As String)

            mvarReqPDL = Value
        End Set
    End Property

    Public Property ReqProprietaire() As String
        Get
            ReqProprietaire = mvarReqProprietaire
        End Get
        Set(ByVal Value As String)

            mvarReqProprietaire = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this value drives the whole class. It stores the starting entity, clears the main
    ''' recordsets, writes the SQL templates for that entity and rebuilds the ordered entity list
    ''' used for display and layout.
    ''' </summary>
    Public Property EntiteEntree() As String
        Get
            EntiteEntree = mvarEntiteEntree
        End Get
        Set(ByVal Value As String)
            Dim i As Short

            mvarEntiteEntree = Value
            ' Only these recordsets are reset. The commune, agrégat and abattement recordsets keep
            ' whatever they held before. mvarrsRedevableTF is cleared twice.
            mvarrsBatiment = Nothing
            mvarrsParcelle = Nothing
            mvarrsPDL = Nothing
            mvarrsProprietaire = Nothing
            mvarrsVoie = Nothing
            mvarrsRedevableTF = Nothing
            mvarrsRedevableTH = Nothing
            mvarrsRedevableTP = Nothing
            mvarrsRedevableTF = Nothing
            mvarrsRedevablePUB = Nothing
            mvarrsRedevableIR = Nothing
            mvarrsTEST = Nothing

            '28072009 "Select Case  à justifier pour permettre l'affichage des fenetre
            '28072009 pour les choix des Autre 
            ReDim mvarLstEntite(20)
            ' Both sides are upper-cased, so "ENTITEPARC" and "entiteParc" pick the same case. A
            ' value matching no case leaves 21 empty slots in the list and mvarNbEntite unchanged.
            Select Case EntiteEntree.ToUpper

                Case "entiteParc".ToUpper
                    ' Parcel start. Each template keeps a '?' for the criterion built by
                    ' MajCritere. The joins link the other tables back to the selected parcels:
                    ' streets through ccoriv, and owners through DNUPRO.
                    mvarReqParcelle = "Select Parcelle.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Parcelle " & _
                            "LEFT JOIN Voie ON Parcelle.ccoriv=Voie.ccoriv " & _
                            "Where ? order by ccopre,ccosec,dnupla"
                    mvarReqBatiment = "Select Bati.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Bati " & _
                            "LEFT JOIN Voie ON bati.ccoriv = Voie.ccoriv Where ? order by invar"
                    mvarReqPDL = "Select * From PDL Where ? order by ccopre, ccosec, dnupla, dnupdl"
                    ' Owners are reached by joining Parcelle to Prop on DNUPRO, so the criterion
                    ' applies to Parcelle columns.
                    mvarReqProprietaire = "Select Prop.* From Parcelle, Prop Where ? And Parcelle.DNUPRO=Prop.DNUPRO order by dnulp"
                    ' Streets are those whose ccoriv appears among the parcels matching the
                    ' criterion.
                    mvarReqVoie = "Select * From Voie Where ccoriv in (Select ccoriv from Parcelle Where ?) order by libelle"

                    '3.0.3 plus d'entiteArticleBati
                    i = 0
                    ' The list order is the display and layout order used by AfficheTousEntite and
                    ' GesPosition. Each name is written at i, and then i moves on by one.
                    mvarLstEntite(i) = "entiteParc"
                    i = i + 1
                    mvarLstEntite(i) = "entiteSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteBati"
                    i = i + 1
                    mvarLstEntite(i) = "entitePEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoPEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpPEV"
                    ' BdService adds the DHA, DNH, Dep, PDL and Lot entities. For a parcel start
                    ' the last index is 14 with BdService and 9 without.
                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entiteDHA"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDNH"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDep"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteProp"
                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entitePDL"
                        i = i + 1
                        mvarLstEntite(i) = "entiteLot"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteVoie"

                    ' Shrinks the list to i + 2 slots while keeping the entries. The extra empty
                    ' slot at i + 1 is what GesPosition's UBound - 1 bound relies on.
                    ReDim Preserve mvarLstEntite(i + 1)
                    ' The last filled index, so 14 for a parcel start with BdService.
                    mvarNbEntite = i


                ' Owner start. Street templates are reached through Bati here, whereas the parcel
                ' start goes through Parcelle.
                Case "entiteProp".ToUpper
                    mvarReqProprietaire = "Select * From  Prop Where ? order by dnupro, dnulp"
                    mvarReqBatiment = "Select Bati.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Bati " & _
                               "LEFT JOIN Voie ON voie.ccoriv=bati.ccoriv Where ? order by invar"
                    mvarReqParcelle = "Select Parcelle.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Parcelle " & _
                            "LEFT JOIN Voie ON Parcelle.ccoriv=Voie.ccoriv " & _
                            "Where ? order by ccopre,ccosec,dnupla"
                    mvarReqPDL = "Select * From PDL Where ? order by ccopre, ccosec, dnupla, dnupdl"
                    ' Streets are those of the buildings matching the criterion.
                    mvarReqVoie = "Select * From Voie Where ccoriv in (Select ccoriv from Bati Where ?) order by libelle"
                    '3.0.3 plus d'entiteArticleBati
                    i = 0
                    mvarLstEntite(i) = "entiteProp"
                    i = i + 1
                    mvarLstEntite(i) = "entiteBati"
                    i = i + 1
                    mvarLstEntite(i) = "entitePEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoPEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpPEV"

                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entiteDHA"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDNH"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDep"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteParc"
                    i = i + 1
                    mvarLstEntite(i) = "entiteSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpSUF"

                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entitePDL"
                        i = i + 1
                        mvarLstEntite(i) = "entiteLot"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteVoie"

                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' Street start. The street itself comes first in the list, followed by the parcel,
                ' owner and building entities.
                Case "entiteVoie".ToUpper
                    mvarReqVoie = "Select * From Voie Where ? order by Voie.ccoriv"
                    ' No owner template for a street start. majEntite still runs it for "CAD"
                    ' through MajCritere and MsJet_ExecReq.
                    mvarReqProprietaire = ""
                    ' The placeholder is written as "Bati.?", so the criterion must begin with a
                    ' bare column name that the table prefix can qualify, for example ccoriv =
                    ' ....
                    mvarReqBatiment = "Select Bati.*, Voie.ccovoi, Voie.libelle, Voie.Typvoie From Bati, Voie Where Bati.? And Voie.ccoriv=Bati.ccoriv order by invar"
                    mvarReqParcelle = "Select Parcelle.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Parcelle, Voie Where Parcelle.? And Voie.ccoriv=Parcelle.ccoriv order by ccopre,ccosec,dnupla"
                    ' PDL rows are matched to parcels on the three columns CCOPRE, CCOSEC and
                    ' DNUPLA. The criterion is applied to Parcelle columns through the
                    ' "Parcelle.?" prefix.
                    mvarReqPDL = "Select pdl.* From PDL, parcelle Where pdl.CCOPRE = parcelle.CCOPRE and pdl.CCOSEC = parcelle.ccosec and pdl.DNUPLA = parcelle.dnupla and Parcelle.? order by pdl.ccopre, pdl.ccosec, pdl.dnupla, pdl.dnupdl"
                    '3.0.3 plus d'entiteArticleBati
                    i = 0
                    mvarLstEntite(i) = "entiteVoie"
                    i = i + 1
                    mvarLstEntite(i) = "entiteParc"
                    i = i + 1
                    mvarLstEntite(i) = "entiteSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteProp"
                    i = i + 1
                    mvarLstEntite(i) = "entiteBati"
                    i = i + 1
                    mvarLstEntite(i) = "entitePEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoPEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpPEV"

                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entiteDHA"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDNH"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDep"
                        i = i + 1
                        mvarLstEntite(i) = "entitePDL"
                        i = i + 1
                        mvarLstEntite(i) = "entiteLot"
                    End If
                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' Building start. The parcel template below joins Bati to Parcelle by comparing
                ' the concatenation of CCOPRE, CCOSEC and DNUPLA on both sides.
                Case "entiteBati".ToUpper
                    mvarReqBatiment = "Select Bati.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Bati " & _
                              "LEFT JOIN Voie ON voie.ccoriv = Bati.ccoriv Where ? order by invar"
                    ' The "=" with a subquery expects the subquery to return a single ccoriv, so
                    ' the criterion should select a single building.
                    mvarReqVoie = "Select * From Voie Where ccoriv = (Select ccoriv From Bati Where ? ) order by libelle"
                    mvarReqProprietaire = "Select Prop.* From Prop, Bati Where ? And Prop.dnupro=Bati.dnupro order by prop.dnupro"
                    'requete parcelle permettant d'afficher et d'editer les informations du bâti.
                    mvarReqParcelle = "Select Parcelle.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From (Parcelle " & _
                      "LEFT JOIN Voie ON Parcelle.ccoriv=Voie.ccoriv) " & _
                  "INNER JOIN Bati ON (Parcelle.CCOPRE & Parcelle.CCOSEC & Parcelle.DNUPLA = Bati.CCOPRE & Bati.CCOSEC & Bati.DNUPLA) Where ? order by parcelle.ccopre,parcelle.ccosec,parcelle.dnupla"
                    ' PDL rows are tied to the building on CCOPRE, CCOSEC and DNUPLA.
                    mvarReqPDL = "Select PDL.* From PDL, Bati Where ? And PDL.CCOPRE=Bati.CCOPRE And PDL.CCOSEC=Bati.CCOSEC And PDL.DNUPLA=BAti.DNUPLA order by PDL.ccopre, PDL.ccosec, PDL.dnupla, PDL.dnupdl"
                    '3.0.3 plus d'entiteArticleBati
                    i = 0
                    mvarLstEntite(i) = "entiteBati"
                    i = i + 1
                    mvarLstEntite(i) = "entitePEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoPEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpPEV"
                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entiteDHA"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDNH"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDep"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteProp"
                    i = i + 1
                    mvarLstEntite(i) = "entiteParc"
                    i = i + 1
                    mvarLstEntite(i) = "entiteSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpSUF"
                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entitePDL"
                        i = i + 1
                        mvarLstEntite(i) = "entiteLot"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteVoie"

                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' PDL start. Parcel, street and building templates find the parcel by comparing
                ' concatenated ccopre & ccosec & dnupla with the value from the PDL matching the
                ' criterion.
                Case "entitePDL".ToUpper

                    mvarReqPDL = "Select * From PDL Where ? order by ccopre, ccosec, dnupla, dnupdl"
                    mvarReqProprietaire = "Select Prop.* From Prop, PDL Where ? And Prop.dnupro=PDL.dnupro order by Prop.dnupro"
                    mvarReqParcelle = "Select Parcelle.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Parcelle " & _
                                "LEFT JOIN Voie ON Parcelle.ccoriv=Voie.ccoriv " & _
                                "Where ccopre & ccosec & dnupla = (Select ccopre & ccosec & dnupla From PDL Where ? ) " & _
                                "order by ccopre, ccosec, dnupla"
                    mvarReqVoie = "Select * From Voie Where ccoriv = (Select ccoriv From Parcelle Where ccopre & ccosec & dnupla = (Select ccopre & ccosec & dnupla From PDL Where ? ))"
                    mvarReqBatiment = "Select Bati.*, Voie.ccovoi, Voie.Libelle, Voie.Typvoie From Bati " & _
                               "LEFT JOIN Voie ON Voie.ccoriv=Bati.ccoriv " & _
                               "Where ccopre & ccosec & dnupla = (Select ccopre & ccosec & dnupla From PDL Where ?) "

                    ' The list starts at 0 whatever BdService is.
                    i = 0
                    If BdService = True Then
                        mvarLstEntite(i) = "entitePDL"
                        i = i + 1
                        mvarLstEntite(i) = "entiteLot"
                    End If
                    ' Without BdService nothing was written yet, so "entiteProp" takes slot 0.
                    ' With BdService, i is 1 after "entiteLot", and the increment moves to slot 2
                    ' so that Lot is kept. Final last index: 14 with BdService, 9 without.
                    If i > 0 Then
                        i = i + 1
                    End If
                    mvarLstEntite(i) = "entiteProp"
                    i = i + 1
                    mvarLstEntite(i) = "entiteBati"
                    i = i + 1
                    mvarLstEntite(i) = "entitePEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoPEV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpPEV"

                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entiteDHA"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDNH"
                        i = i + 1
                        mvarLstEntite(i) = "entiteDep"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteParc"
                    i = i + 1
                    mvarLstEntite(i) = "entiteSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteExoSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteImpSUF"
                    i = i + 1
                    mvarLstEntite(i) = "entiteVoie"

                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' TF start. The redevable template filters with the '?' criterion and excludes
                ' numtax 0 and 999999. Rows with numtax 0 feed the commune entity, and rows with a
                ' null numtax feed the agrégat entity.
                Case "entiteTFRedevable".ToUpper

                    ' Two columns are pulled from the memo field by finding a tag and cutting up
                    ' to the next '}'. Example: for memo "numimm{12}btq{B}libvoie{RUE X}", InStr
                    ' of 'numimm{' is 1 and Len is 30, so Right(memo, 23) starts at "12}", giving
                    ' "12". 'btq{' at 11 gives Right(memo, 16) and "B". numimm1 is then "{12 B"
                    ' and Adr1 is "RUE X". A missing tag yields an empty value.
                    mvarReqRedevableTF = "Select *, IIf(InStr(memo,'numimm{')=0,"""",'{' & Left(Right(memo,Len(memo)-InStr(memo,'numimm{')-6),InStr(Right(memo,Len(memo)-InStr(memo,'numimm{')-6),'}')-1) & ' ' &   ltrim(IIf(InStr(memo,'btq{')=0,"""",Left(Right(memo,Len(memo)-inStr(memo,'btq{')-3),InStr(Right(memo,Len(memo)-InStr(memo,'btq{')-3),'}')-1))) ) as numimm1, IIf(InStr(memo,'libvoie{')=0,"""",Left(Right(memo,Len(memo)-InStr(memo,'libvoie{')-7),InStr(Right(memo,Len(memo)-InStr(memo,'libvoie{')-7),'}')-1)) AS Adr1 From TF Where ? And numtax <> 0 and numtax <> 999999"
                    ' No '?' in this template, so the criterion has no slot in it.
                    mvarReqCommuneIFPTF = "Select * from TF Where numtax=0"
                    mvarReqCommuneAgregatTF = "Select * from TF Where numtax is null"

                    i = 0
                    mvarLstEntite(i) = "entiteTFRedevable"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTFNonbati"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTFBati"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTFCommune"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTFCommuneAgregat"
                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' TH start. It uses the same numtax split as TF: redevables exclude 0 and 999999,
                ' the commune entity uses 0 and the agrégat entity uses null.
                Case "entiteTHRedevable".ToUpper
                    mvarReqRedevableTH = "Select * From TH Where ? And numtax <> 0 and numtax <> 999999 "
                    mvarReqCommuneIFPTH = "Select * from TH Where numtax=0"
                    mvarReqCommuneAgregatTH = "Select * from TH Where numtax is null"
                    ' Both abattement templates have the same text as the agrégat one, so all
                    ' three select the TH rows whose numtax is null.
                    mvarReqAbattementsTH = "Select * from TH Where numtax is null"
                    mvarReqAbattementsReformeTH = "Select * from TH Where numtax is null"

                    '3.0.3 plus d'entiteArticleBati
                    i = 0
                    mvarLstEntite(i) = "entiteTHRedevable"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTHDetail"
                    ' With BdService the occupants entity goes at index 2, which moves the
                    ' following ones. The last index is 7 with BdService and 6 without.
                    If BdService = True Then
                        i = i + 1
                        mvarLstEntite(i) = "entiteTHOccupants"
                    End If
                    i = i + 1
                    mvarLstEntite(i) = "entiteTHDetailTHLV"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTHCommune"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTHCommuneAgregat"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTHAbattements"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTHAbattementsReforme"

                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' TP start. ncco separates the rows: not null for the contribuable, null with a
                ' libcom for the commune, null without a libcom for the agrégat.
                Case "entiteTPContribuable".ToUpper
                    ' Sorted by zrad11. Only this TP template holds a '?'.
                    mvarReqRedevableTP = "Select * From TP Where ? And ncco is not null order by zrad11"
                    mvarReqCommuneIFPTP = "Select * from TP Where ncco is null and libcom is not null"
                    mvarReqCommuneAgregatTP = "Select * from TP Where ncco is null and libcom is null"

                    i = 0
                    mvarLstEntite(i) = "entiteTPContribuable"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTPBases"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTPCotis"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTPCotisIFER"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTPCotisIFERH"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTPCommune"
                    i = i + 1
                    mvarLstEntite(i) = "entiteTPCommuneAgregat"

                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                Case "entitePUBRedevable".ToUpper
                    ' NomRedevable is built as "lncon lncons,lncopl" and then trimmed. The PUB
                    ' list holds only this entity, so mvarNbEntite becomes 0.
                    mvarReqRedevablePUB = "Select Trim$(lncon & "" "" & lncons & "","" & lncopl) as NomRedevable, pub.* From PUB Where ? order by lncon, lncopl, zltafc, ltafr,niaf "

                    i = 0
                    mvarLstEntite(i) = "entitePUBRedevable"
                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                Case "entiteTEST".ToUpper
                    ' Single-entity start. The list is one name plus the trailing empty slot.
                    mvarReqTEST = "Select * From TEST Where ?"

                    i = 0
                    mvarLstEntite(i) = "entiteTEST"
                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i

                ' IR start. It has two templates; majEntite chooses between them from the IRCdi
                ' field on the main form.
                Case "entiteIRRedevable".ToUpper
                    mvarReqRedevableIR = "Select * From IR Where ? order by zgl1av, nsco"
                    ' Keeps only the IR rows whose department, direction and csci/cscb/cssa codes
                    ' have a bconf row with csper '000'. The '?' joins that filter with "and".
                    mvarReqRedevableIR2 = "Select IR.* From IR, bconf Where IR.ccodep = bconf.csdep and IR.ccodir=bconf.csdir " & _
                        "and IR.csci=bconf.csci and IR.cscb=bconf.cscb and IR.cssa=bconf.cssa and bconf.csper='000' and ?" & _
                         " order by zgl1av, nsco"

                    i = 0
                    mvarLstEntite(i) = "entiteIRRedevable"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage1"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage2"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage3"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage4"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage5"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage6"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage7"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage8"
                    i = i + 1
                    mvarLstEntite(i) = "entiteIRPage9"
                    ReDim Preserve mvarLstEntite(i + 1)
                    mvarNbEntite = i
            End Select

        End Set
    End Property

    ''' <summary>
    ''' Parcel template read by majEntite. EntiteEntree replaces it in each case it handles.
    ''' </summary>
    Public Property ReqParcelle() As String
        Get
            ReqParcelle = mvarReqParcelle
        End Get
        Set(ByVal Value As String)

            mvarReqParcelle = Value
        End Set
    End Property

    ''' <summary>
    ''' The TF redevable template. In majEntite, MajCritere combines it with the caller's Arguments.
    ''' </summary>
    Public Property ReqRedevableTF() As String
        Get
            ReqRedevableTF = mvarReqRedevableTF
        End Get
        Set(ByVal Value As String)

            mvarReqRedevableTF = Value
        End Set
    End Property

    Public Property ReqCommuneIFPTF() As String
        Get
            ReqCommuneIFPTF = mvarReqCommuneIFPTF
        End Get
        Set(ByVal Value As String)

            mvarReqCommuneIFPTF = Value
        End Set
    End Property

    Public Property ReqCommuneAgregatTF() As String
        Get
            ReqCommuneAgregatTF = mvarReqCommuneAgregatTF
        End Get
        Set(ByVal Value As String)

            mvarReqCommuneAgregatTF = Value
        End Set
    End Property

    Public Property ReqRedevableTH() As String
        Get
            ReqRedevableTH = mvarReqRedevableTH
        End Get
        Set(ByVal Value As String)

            mvarReqRedevableTH = Value
        End Set
    End Property

    Public Property ReqCommuneIFPTH() As String
        Get
            ReqCommuneIFPTH = mvarReqCommuneIFPTH
        End Get
        Set(ByVal Value As String)

            mvarReqCommuneIFPTH = Value
        End Set
    End Property

    Public Property ReqCommuneAgregatTH() As String
        Get
            ReqCommuneAgregatTH = mvarReqCommuneAgregatTH
        End Get
        Set(ByVal Value As String)

            mvarReqCommuneAgregatTH = Value
        End Set
    End Property

    Public Property ReqAbattementsTH() As String
        Get
            ReqAbattementsTH = mvarReqAbattementsTH
        End Get
        Set(ByVal Value As String)

            mvarReqAbattementsTH = Value
        End Set
    End Property

    Public Property ReqAbattementsReformeTH() As String
        Get
            ReqAbattementsReformeTH = mvarReqAbattementsReformeTH
        End Get
        Set(ByVal Value As String)

            mvarReqAbattementsReformeTH = Value
        End Set
    End Property

    Public Property ReqRedevableTP() As String
        Get
            ReqRedevableTP = mvarReqRedevableTP
        End Get
        Set(ByVal Value As String)

            mvarReqRedevableTP = Value
        End Set
    End Property

    Public Property ReqCommuneIFPTP() As String
        Get
            ReqCommuneIFPTP = mvarReqCommuneIFPTP
        End Get
        Set(ByVal Value As String)

            mvarReqCommuneIFPTP = Value
        End Set
    End Property

    Public Property ReqCommuneAgregatTP() As String
        Get
            ReqCommuneAgregatTP = mvarReqCommuneAgregatTP
        End Get
        Set(ByVal Value As String)

            mvarReqCommuneAgregatTP = Value
        End Set
    End Property

    Public Property ReqRedevablePUB() As String
        Get
            ReqRedevablePUB = mvarReqRedevablePUB
        End Get
        Set(ByVal Value As String)

            mvarReqRedevablePUB = Value
        End Set
    End Property

    Public Property ReqTEST() As String
        Get
            ReqTEST = mvarReqTEST
        End Get
        Set(ByVal Value As String)

            mvarReqTEST = Value
        End Set
    End Property

    Public Property ReqRedevableIR() As String
        Get
            ReqRedevableIR = mvarReqRedevableIR
        End Get
        Set(ByVal Value As String)

            mvarReqRedevableIR = Value
        End Set
    End Property

    Public Property ReqRedevableIR2() As String
        Get
            ReqRedevableIR2 = mvarReqRedevableIR2
        End Get
        Set(ByVal Value As String)

            mvarReqRedevableIR2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this reallocates mvarLstEntite with the given value as its upper bound and drops
    ''' every name already in it.
    ''' </summary>
    Public Property NbEntite() As Short
        Get
            NbEntite = mvarNbEntite
        End Get
        Set(ByVal Value As Short)
            mvarNbEntite = Value
            ' After this the list has Value + 1 empty slots, and UBound equals mvarNbEntite rather
            ' than mvarNbEntite + 1 as EntiteEntree leaves it.
            ReDim mvarLstEntite(mvarNbEntite)
        End Set
    End Property

    ''' <summary>
    ''' Exposes the entity name list as an Object. The getter returns what DORROREL_Util.CopyArray
    ''' gives for the array, and the setter stores the given value as the new list.
    ''' </summary>
    Public Property LstEntite() As Object
        Get
            Dim TempFunc As System.Array = mvarLstEntite
            ' The array is passed through a System.Array variable and then stored back into
            ' mvarLstEntite as a String array.
            LstEntite = DORROREL_Util.CopyArray(TempFunc)
            mvarLstEntite = CType(TempFunc, String())
        End Get
        Set(ByVal Value As Object)
            ' Both branches store Value. It is converted to the String array type of mvarLstEntite
            ' when assigned.
            If IsReference(Value) And Not (TypeOf Value Is String) Then
                mvarLstEntite = Value
            Else
                mvarLstEntite = Value
            End If
        End Set
    End Property
End Class
