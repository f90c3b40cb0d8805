Public Module mdlDeclare
    Public tabCommune As Collection
    Public BdADmin As DAO.Database
    Public cnn As DAO.Database

    ''' <summary>
    ''' ctl_DORROREL_DecoderMemo splits decoded text into records on SEP_ENR, then splits each record
    ''' into values on SEP_C2. The decoders read these constants, not the ctl_ copies in mdlEntite,
    ''' so both sets must keep equal values.
    ''' </summary>
    Public Const SEP_ENR As String = "@"
    Public Const SEP_CHAMPS As String = "#"
    Public Const SEP_C2 As String = "$"
    ''' <summary>
    ''' In decoded text, a character code from 191 up to DEB_ZERO stands for a run of SEP_C2 of
    ''' length code minus 190. For example, code 195 gives "$$$$$".
    ''' </summary>
    Public Const DEB_CAR As Short = 190
    ''' <summary>
    ''' A code above DEB_ZERO stands for a run of "0" of length code minus 232. For example, code
    ''' 235 gives "000". Because this is Decimal, c - DEB_ZERO is Decimal and is converted with
    ''' CInt.
    ''' </summary>
    Public Const DEB_ZERO As Decimal = 232
    Public Const NBMAXDOL As Short = 40
    Public Const NBMAXZERO As Short = 8

    ' Variables pour le TH de LocCom
    Public tbmemoNBat() As String
    Public tbmemoBati() As String
    Public tbmemoBatiRP() As typeBatiRP
    Public tbmemoParcRP() As typeParcRP
    Public tbmemoPropRP() As typePropRP
    'Revenu cadastraux
    Public RevBatiImpos As Double
    Public RevParcImpos As Double
    Public ParcContenance As Double
    Public ParcExoCom As Double
    Public ParcImpCom As Double
    Public ParcExoDep As Double
    Public ParcImpDep As Double
    Public ParcExoReg As Double
    Public ParcImpReg As Double
    ' batis
    Public BatExoCom As Double
    Public BatImpCom As Double
    Public BatExoCGRP As Double
    Public BatImpCGRP As Double
    Public BatExoDep As Double
    Public BatImpDep As Double
    Public BatExoReg As Double
    Public BatImpReg As Double
    Public BatMajo As Double
    Public TbBatRP() As TypeTbMemo
    Public TbNBatRP() As TypeTbMemo
    Public TbPropRP() As TypeTbMemo
    Public TbFanrRP() As TypeTbMemo
    Public Structure TypeFicheHTML
        'Type de la ligne de bas de page
        Dim TypeLigne As String
        'Ligne de bas de page
        Dim txtLigne As String
        'Tableau de valeurs
        Dim tbVal() As String
    End Structure
    ''' <summary>
    ''' Filled by ctl_DORROREL_DecoderMemo. tbVal holds the "$"-separated values of one record, and
    ''' CodeEnreg always equals tbVal(0). So the record code also sits at index 0 of the values, and
    ''' real values start at 1.
    ''' </summary>
    Public Structure TypeTbMemo
        'type d'enregistrement - titre ou lot  
        Dim CodeEnreg As String
        'Tableau de valeurs
        Dim tbVal() As String
    End Structure
    ''' <summary>
    ''' RecupIddansMemo returns the position of a name within TbParam, or -1 when the name is
    ''' absent.
    ''' </summary>
    Public Structure TypeTbNomChamps
        Dim CodeFic As String 
        Dim CodeEnreg As String
        Dim TbParam() As String
    End Structure
    Public NbEntite As Integer
    ''' <summary>
    ''' RecupIddansMemo indexes this array with the result of DORROREL_Util.ChercherDescription.
    ''' </summary>
    Public TbNomChamps() As TypeTbNomChamps
    Public TbFormatChamps() As TypeTbNomChamps
    Public TbNatureChamps() As TypeTbNomChamps
    ''' <summary>
    ''' RecupEquivListe reads this collection with upper-case keys and returns the stored item
    ''' through ToString.
    ''' </summary>
    Public CollEquivalence As New Collection
    Public CollNonVisible As New Collection
    Public TFEntete() As TypeFicheHTML
    Public TFRedevable() As TypeFicheHTML
    Public TFCommuneIFP() As TypeFicheHTML
    Public TFRedevableSuite() As TypeFicheHTML
    Public TFNonBati() As TypeFicheHTML
    Public TFBati() As TypeFicheHTML
    Public TFTitreBati() As TypeFicheHTML
    Public TFPiedBati() As TypeFicheHTML
    Public THEntete() As TypeFicheHTML
    Public THRedev() As TypeFicheHTML
    Public THDetail() As TypeFicheHTML
    Public TPEntete() As TypeFicheHTML
    Public TPContrib() As TypeFicheHTML
    Public TPBases() As TypeFicheHTML
    Public TPCotis() As TypeFicheHTML
    Public IREntete() As TypeFicheHTML
    Public IRContrib() As TypeFicheHTML
    Public IRDetail() As TypeFicheHTML
    Public IRPied() As TypeFicheHTML
    Public CADBatiEntete() As TypeFicheHTML
    Public CADBatiIndiv() As TypeFicheHTML
    Public CADBatiLocal() As TypeFicheHTML
    Public CADBatiPrincipal() As TypeFicheHTML
    Public CADBatiEltIncorp() As TypeFicheHTML
    Public CADBatiDep() As TypeFicheHTML
    Public CADBatiFin() As TypeFicheHTML
    Public collCodeCommune As Collection
    Public DernExoPEV As String
    Public DernExoSUF As String
    Public DernCcogrbPEV As String

    Public CADEntete() As TypeFicheHTML
    Public CADTitre() As TypeFicheHTML
    Public CADProp() As TypeFicheHTML
    Public CADEnteteBati() As TypeFicheHTML
    Public CADBati() As TypeFicheHTML
    Public CADBatiLOT() As TypeFicheHTML
    Public CADPiedBati() As TypeFicheHTML
    Public CADEnteteNBat() As TypeFicheHTML
    Public CADNBat() As TypeFicheHTML
    Public CADPiedNBat() As TypeFicheHTML
    Public numrolerp As String
    Public gintInstanceCount As Short
    ' suite à la copie RP
    Public Const PT_INTER_RECH As String = "!!PTINTER!!"
    Public suiteEditionRP As Boolean
    'Code retour de la recherche multicriteres
    Public Structure typeBatiRP       ' Bati
        Dim jat As String
        Dim ccosec As String
        Dim dnupla As String
        'Numérateur de parcelle
        Dim cpart As String
        'Numéro de voirie
        Dim dnvoiri As String
        'Adresse
        Dim Adr As String
        'Clé RIVOLI
        Dim ccoriv As String
        'Numéro d'invariant
        Dim dnubat As String
        'Libellé du bien
        Dim Desc As String
        'Niveau
        Dim dniv As String
        'Porte
        Dim dpor As String
        'Bati Invariant 1 er char
        Dim invar As String
        'Bati Invariant 1 suivant
        Dim cleinvar As String
        'Etat
        Dim star As String
        'Clé de rue dans la roll de l'année
        Dim ccortar As String
        Dim ccoeva As String
        'Année D'Effet
        Dim af As String
        Dim ccomlc As String
        Dim categ As String
        Dim coll As String
        Dim gnextl As String
        Dim janimp As String
        Dim jandeb As String
        'Exonération au niveau commune
        Dim fcexba2 As String
        'Exonération au niveau communauté
        Dim rcexba2 As String

        'Taux et Coeff des ART 1388 Bis, 1390 et 1496
        Dim pourexo As String
        Dim tom As String
        'Valeur du Coef TOM
        Dim coeftom As String
        Dim bateom As String

        Dim revenuCadas As String
        'Tableau des lots du bati 
        Dim LotBati() As typeLotRP
        Dim toprev As String


    End Structure
    ''' <summary>
    ''' Shared by built and unbuilt records through LotBati and LotNBat. The lot's share is
    ''' Numerateur over Denominateur, both kept as text.
    ''' </summary>
    Public Structure typeLotRP       ' Les lots du Bati
        'Nature de propriété
        Dim ccopre As String
        Dim ccosec As String
        
        Dim dnupla As String
        Dim NumPDL As String
        'Numéro de lot
        Dim NumLot As String
        'Numérateur de la part
        Dim Numerateur As String
        'Denominateur de la part
        Dim Denominateur As String
        'Surface du lot
        Dim SurfaceLot As String
        'Date de mutation de l'attributaire
        Dim DatLot As String
        'Liste des parcelles 
        Dim LstParcPdl As String
    End Structure
    ' Code retour de la recherche multicriteres non bati
    Public Structure typeParcRP       ' Non bati
        Dim jdatat As String
        ' Section cadastrale
        Dim ccosec As String
        Dim dnupla As String
        '  Numéro de voie
        Dim dnvoiri As String
        '  Adresse
        Dim Adr As String
        '  Clé RIVOLI
        Dim ccoriv As String
        ' Parcelle primitive
        Dim parcprim As String
        Dim fpdp As String
        ' Etat
        Dim star As String
        ' Clé de rue dans la roll de l'année
        Dim ccortar As String
        '  Suffixe
        Dim suf As String
        '  Groupe et sous groupe
        Dim grssgr As String
        '  Classe
        Dim classe As String
        '  Nature de culture
        Dim natcult As String
        '  Contenance
        Dim contenance As String
        '  Revenu cadastral
        Dim Revcadas As String
        Dim coll As String
        '  Exonération
        Dim natexo As String
        '  Année de retour
        Dim anret As String
        '    Fraction de RC Exonéré
        Dim fracrcexo As String
        '    Taux d'exonération
        Dim pourcexo As String
        '    Taux Communal
        Dim tc As String
        'Tableau des lots 
        Dim LotNBat() As typeLotRP
        ' suite au cvb de RP
        Dim RefLF As String
        Dim dnupdl As String
        Dim dnulot As String
        Dim ccoprel As String
        Dim ccosecl As String
        Dim dnuplal As String
        Dim Afficher As Boolean
    End Structure
    ''' <summary>
    ''' Several rows may describe the same parcel, one per owner, each with its own TypeDroit and
    ''' DNUPER.
    ''' </summary>
    Public Structure typePropRP        ' liste des proprios
        'Plusieurs propio sur une parcelle. on découpe la chaine tbdomi et tbnumpro 
        'on récupère le type de droit, le numéro propio et les libellés des propios 
        Dim TypeDroit As String
        Dim DNUPER As String
        Dim Denom As String
        Dim DateNaiss As String
        Dim Adr As String
        Dim LieuNaiss As String
        Dim Qual As String
        Dim Nomlp As String
        Dim dnomus As String
        Dim dprnus As String
    End Structure
    Public TbHistoRech() As typeRech
    Public IdRech As Integer
    Public Structure typeRech
        Dim CodeRech As Short
        Dim CommuneRech As String
        Dim InfoRech As String
        Dim tbrecherche() As String
    End Structure
    ' couleur de la surface d'un MDI ou FORM
    Public Const CouleurSurface As Integer = &H9AF2FA
    ' couleur de la surface d'un MDI ou FORM
    Public Const CouleurFond As Integer = &HCFFCFB
    ' propriétés des champs TEXT
    ' -- style ( 0 rectangle   1 relief )
    Public Const txtStyleBord As Short = 0
    ' -- apparence ( 0 plat   1 relief )
    Public Const txtApparence As Short = 0
    '-- couleur pour le fond
    Public Const txtCouleurFond As Integer = &HCFFCFB
    '-- couleur pour le fond si non visible
    Public Const txtCouleurNonVisible As Integer = &H8000000C
    '-- couleur pour le texte
    Public Const txtCouleurTexte As Integer = &H8000000D
    '-- police pour le texte
    Public Const txtPolice As String = "MS Sans Serif"
    Public Const txtPoliceGras As Boolean = True
    Public Const txtTaillePolice As Short = 9

    ''' <summary>
    ''' Scope of the Relevé de propriété, as frmEditCAD passes it to EditerVueRP: whole account
    ''' for the owner (DA) or for a third party (FA), current parcel alone (DPC), current local
    ''' (BA), current parcel and its locals (FPC).
    ''' </summary>
    Public Enum enumSelectionEtat
        DA = 0
        FA = 1
        DPC = 2
        BA = 3
        FPC = 4
    End Enum
    
End Module
