Module Var_globales

    ''' <summary>
    ''' These public fields are shared by the whole program, so any module can read or overwrite
    ''' them.
    ''' </summary>
    Public dataref As String
    Public utilisateur As String
    Public mdpUtilisateur As String
    Public password As String
    Public nbConnexion As Short

    Public CheminBd As String

    Public Const nbRecordset As Short = 28

    Public NumCD As String
    Public AnneeCD As String
    Public DptCD As String
    Public NumCommune As String

    Public BdService As Boolean

    Public LstCommune As String ' numéro(s) des communes pour lesquelles la cdp est à sortir

    'Numéros CD et version de IDGI
    Public DestinataireCD As String

    ' TYPES DE COMPTE DISPONIBLES
    Public TypeCD As String

    'Compte cadastre
    Public Const TYPE_CD_CAD As String = "CAD"
    'CAD_DLOT = Compte cadastre optique sans restitution des parcelles bâties non taxables
    'CAD_PROP = CAD_DLOT + propriétaires des parcelles
    Public Const CAD_BATI As String = "BATI"
    Public Const CAD_NBAT As String = "NBAT"
    Public Const CAD_DLOT As String = "DLOT"
    Public Const CAD_FPDL As String = "FPDL"
    Public Const CAD_PROP As String = "PROP"
    Public Const CAD_FANR As String = "FANR" 'fichier des nouvelles rues
    'Compte redevance foncière
    Public Const TYPE_CD_TF As String = "TF"
    'Compte taxe d'habitation
    Public Const TYPE_CD_TH As String = "TH"
    'Compte taxe professionnelle
    Public Const TYPE_CD_TP As String = "TP"
    'Compte impôts ruraux
    Public Const TYPE_CD_IR As String = "IR"
    'Compte bases conformes
    Public Const BCONF As String = "BCONF"
    'Compte publicitaire 
    Public Const TYPE_CD_PUB As String = "PUB"

    'Type de renvoi pour CDPGetTiers
    Public Const RP_COMPLETE As Short = 0
    ''' <summary>
    ''' Return types for CDPGetTiers run from 0 to 4, and each value names one type, so they must
    ''' stay distinct.
    ''' </summary>
    Public Const RP_TIERS As Short = 1
    Public Const RP_PARCELLE As Short = 2
    Public Const RP_LOCAL As Short = 3
    Public Const RP_PARCELLE_LOCAUX As Short = 4

    ' Type lot obtenu via la recherche par lot
    Public Const LOT_NBAT As Short = 1
    ''' <summary>
    ''' Lot types run from 1 to 3, and none of them uses 0.
    ''' </summary>
    Public Const LOT_BATI As Short = 2
    Public Const LOT_MIXTE As Short = 3

    ' Type Destinataire
    Public Const TYPE_DEST_SERVICE As String = "SERVICE"
    ''' <summary>
    ''' Destination types are upper-case strings.
    ''' </summary>
    Public Const TYPE_DEST_DEPARTEMENT As String = "DEPARTEMENT"
    Public Const TYPE_DEST_REGION As String = "REGION"
    Public Const TYPE_DEST_COMMUNE As String = "COMMUNE"
    Public Const TYPE_DEST_CGRP As String = "CGRP"
    Public Const TYPE_DEST_AUTRE As String = "AUTRE"

    'INFO TIMER
    Public compteurTimer As Integer
    Public AfficherTPCFE As Boolean
    ''' <summary>
    ''' The TP and CFE display choices use the values 1 and 2.
    ''' </summary>
    Public Const AFFICHER_TP As Short = 1
    Public Const AFFICHER_CFE As Short = 2
    Public TPCFE As Integer

    Public MDIDGI_Width As Integer
    Public MDIDGI_Height As Integer
    ''' <summary>
    ''' These start at zero, as the main window sizes do by default.
    ''' </summary>
    Public Form_Width As Integer = 0
    Public Form_Height As Integer = 0
End Module
