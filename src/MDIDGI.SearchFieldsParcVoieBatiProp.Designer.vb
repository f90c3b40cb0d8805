Partial Class MDIDGI
    Inherits System.Windows.Forms.Form

    Public WithEvents ParcCCOPRE As System.Windows.Forms.TextBox
    Public WithEvents ParcDNUPRO As System.Windows.Forms.TextBox
    Public WithEvents ParcCCORIV As System.Windows.Forms.TextBox
    Public WithEvents ParcCCOSEC As System.Windows.Forms.TextBox
    Public WithEvents ParcLibVoie As System.Windows.Forms.ComboBox
    Public WithEvents _Label2_31 As System.Windows.Forms.Label
    Public WithEvents _Label2_15 As System.Windows.Forms.Label
    Public WithEvents _Label2_14 As System.Windows.Forms.Label
    Public WithEvents _Label2_13 As System.Windows.Forms.Label
    Public WithEvents LabelParcLibVoie As System.Windows.Forms.Label
    Public WithEvents _Label2_12 As System.Windows.Forms.Label
    Public WithEvents frmRechentiteParc As System.Windows.Forms.Panel
    Public WithEvents VoieLibelle As System.Windows.Forms.ComboBox
    Public WithEvents VoiePrefixe As System.Windows.Forms.ComboBox
    Public WithEvents voieCCOVOI As System.Windows.Forms.ComboBox
    Public WithEvents voieCCORIV As System.Windows.Forms.ComboBox
    Public WithEvents Voiedindic As System.Windows.Forms.TextBox
    Public WithEvents Voiednvoiri As System.Windows.Forms.TextBox
    Public WithEvents _Label2_51 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _Label2_30 As System.Windows.Forms.Label
    Public WithEvents _Label2_17 As System.Windows.Forms.Label
    Public WithEvents _Label2_19 As System.Windows.Forms.Label
    Public WithEvents _Label2_18 As System.Windows.Forms.Label
    Public WithEvents _Label2_16 As System.Windows.Forms.Label
    Public WithEvents frmRechentiteVoie As System.Windows.Forms.Panel
    Public WithEvents BatiInseeInvar As System.Windows.Forms.TextBox
    Public WithEvents BatiDNUPLA As System.Windows.Forms.TextBox
    Public WithEvents BatiDNUPRO As System.Windows.Forms.TextBox
    Public WithEvents BatiInvar As System.Windows.Forms.TextBox
    Public WithEvents BatiCCOSEC As System.Windows.Forms.TextBox
    Public WithEvents BatiCCOPRE As System.Windows.Forms.TextBox
    Public WithEvents _Label2_25 As System.Windows.Forms.Label
    Public WithEvents _Label2_7 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents frmRechentiteBati As System.Windows.Forms.Panel
    Public WithEvents PropDNUPER As System.Windows.Forms.TextBox
    Public WithEvents PropDNUPRO As System.Windows.Forms.TextBox
    Public WithEvents PropDNOMLP As System.Windows.Forms.TextBox
    Public WithEvents _Label2_27 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents frmRechentiteProp As System.Windows.Forms.Panel
    Public WithEvents TPccoriv As System.Windows.Forms.TextBox
    Public WithEvents TPadrtaxation As System.Windows.Forms.ComboBox
    Public WithEvents TPbtq As System.Windows.Forms.TextBox
    Public WithEvents TPnumimm As System.Windows.Forms.TextBox
    Public WithEvents TPNic As System.Windows.Forms.TextBox

End Class
