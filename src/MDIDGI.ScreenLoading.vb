' Switches the MDI parent to a named data screen and fills it from the memo array and record set
' of the entity behind that screen. ChargeEcran maps the screen name to a form, an entity and one
' or two description counters from ChercherDescription, and sets up the extra search buttons
' cmdRechPlus. It then passes the entity's data to ChargerForm, or to ViderFormMemo for a second
' part with no matching memo entry. After filling, it calls the form's PostTraitement, sizes and
' shows the form, styles its lblTitre label and restores the parent's state. Timer1 is stopped on
' entry and restarted at the end, and pctCacher covers the client area while the previous child is
' hidden.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class MDIDGI
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' NomEcran selects the screen by form name, and numenr is the record index handed to
	''' ChargerForm. Both are stored in curNomEcran and curNumEnr on every call, before any check,
	''' so they are updated even when the name is not recognised below.
	''' </summary>
	Public Function ChargeEcran(ByRef NomEcran As String, ByRef numenr As Integer) As Object
		Dim j As Integer
		Dim AutrePageCD As String
      Dim MonControle As RectangleShapeArray
      Dim Ctl As Control

		Dim MonTableau() As TypeTbMemo
		Dim rsClone As DAO.Recordset
		Dim MaEntite As ctlEntite 'classe de l'écran de base
		Dim MonEcran As System.Windows.Forms.Form 'Variable de type Form pour l'écran de base
		' Compteur2 and i hold the description counters that ChercherDescription returns for the
		' first and second part of CodeEnreg. Both are Short in this declaration.
		Dim i, Compteur2 As Short
		
        curNomEcran = NomEcran
        curNumEnr = numenr
		
		' From here on, every runtime error is ignored and execution continues at the next
		' statement. A failing lookup or a late-bound call the form cannot answer therefore leaves
		' variables at their previous values instead of stopping the load.
		On Error Resume Next

        ' Timer1 is stopped for the whole load and is only re-enabled at the end, after
        ' compteurTimer is reset, so its tick handler cannot run while the screen is half filled.
        Timer1.Enabled = False
		
        ' The wait cursor is set, and DoEvents processes pending messages so the cursor change is
        ' visible before the load, which may be slow.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()
		
		'Before loading file (can take a while), change mouse icon.
		Compteur2 = 0
		' Both counters are reset on every call. Only the two-part cases below assign i, so
		' single-code screens keep i = 0 and skip the second fill.
		i = 0

        ' When another child is active and a different screen is requested, that child is hidden
        ' and pctCacher is stretched over the client area from the top-left corner. Requesting the
        ' screen that is already active skips this step.
        If Not Me.ActiveMdiChild Is Nothing Then
            If NomEcran <> ActiveMdiChild.Name Then
                Me.ActiveMdiChild.Hide()
                pctCacher.Visible = True
                pctCacher.Top = 0
                pctCacher.Left = 0
                ' The cover is 1.28 times the stored form size; for example, a stored width of
                ' 1000 gives a cover 1280 wide. On the very first load, Form_Width and Form_Height
                ' are still 0, so the cover has no size.
                pctCacher.Width = Var_globales.Form_Width * 1.28
                pctCacher.Height = Var_globales.Form_Height * 1.28
            End If
        End If

        ' All four extra search buttons are hidden first, and each case below shows again only the
        ' ones its screen uses, so buttons from the previous screen do not stay visible.
        cmdRechPlus(0).Visible = False
        cmdRechPlus(1).Visible = False
        cmdRechPlus(2).Visible = False
        cmdRechPlus(3).Visible = False


        ' Button 3 does not depend on the screen. For CAD media it is shown when a service
        ' database is addressed to SERVICE, or when a non-service database is addressed to
        ' COMMUNE; any other combination keeps it hidden.
        If Var_globales.TypeCD = "CAD" Then
            If (Var_globales.BdService And Var_globales.DestinataireCD = "SERVICE") Or ((Var_globales.BdService = False) And (Var_globales.DestinataireCD = "COMMUNE")) Then
                cmdRechPlus(3).Text = "Stats"
                ToolTip1.SetToolTip(Me.cmdRechPlus(3), "Fiches 6034/6035")
                cmdRechPlus(3).Visible = True
                cmdRechPlus(3).Tag = "6034/6035"
            End If
        End If


        ' Each case sets MonEcran to the screen form and MaEntite to the entity whose CodeEnreg,
        ' memo and lstEnreg feed it. Compteur2 is set from the description found for that code in
        ' the family string passed to ChercherDescription. Cases that show a cmdRechPlus button
        ' give it a caption, a tooltip and a Tag naming the follow-up search.
        Select Case NomEcran
            Case "frmParc"
                MonEcran = frmParc
                AutrePageCD = entiteParc.CodeEnreg
                ' The parcel screen looks its code up in the NBAT family and offers one follow-up
                ' search on the communal account.
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "NBAT")
                MaEntite = entiteParc
                cmdRechPlus(0).Text = "Compte"
                ToolTip1.SetToolTip(Me.cmdRechPlus(0), "Relancer la recherche sur le Compte Communal")
                cmdRechPlus(0).Visible = True
                cmdRechPlus(0).Tag = "Parc_Prop"

            Case "frmSUF"
                MonEcran = frmSUF
                AutrePageCD = entiteSUF.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "NBAT")
                MaEntite = entiteSUF

            Case "frmExoSUF"
                MonEcran = frmExoSUF
                AutrePageCD = entiteExoSUF.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "NBAT")
                MaEntite = entiteExoSUF

            Case "frmImpSUF"
                MonEcran = frmImpSUF
                AutrePageCD = entiteImpSUF.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "NBAT")
                MaEntite = entiteImpSUF

            Case "frmBati"
                MonEcran = frmBati
                ' Composite codes are split at the first pipe. For "AB|CD", InStr returns 3, so
                ' Mid(code, 1, 2) gives "AB" for Compteur2 and Mid(code, 4) gives "CD" for i.
                AutrePageCD = Mid(entiteBati.CodeEnreg, 1, InStr(entiteBati.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "BATI")
                AutrePageCD = Mid(entiteBati.CodeEnreg, InStr(entiteBati.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entiteBati
                cmdRechPlus(0).Text = "Compte"
                ToolTip1.SetToolTip(Me.cmdRechPlus(0), "Relancer la recherche sur le Compte Communal")
                cmdRechPlus(0).Visible = True
                cmdRechPlus(0).Tag = "Bati_Prop"
                cmdRechPlus(1).Text = "Parcelle"
                ToolTip1.SetToolTip(Me.cmdRechPlus(1), "Relancer la recherche sur la Parcelle")
                cmdRechPlus(1).Visible = True
                cmdRechPlus(1).Tag = "Bati_Parc"

                ' The PDL follow-up button is added only when a service database is open, so a
                ' building screen shows two or three buttons depending on BdService.
                If Var_globales.BdService Then
                    cmdRechPlus(2).Text = "PDL"
                    ToolTip1.SetToolTip(Me.cmdRechPlus(2), "Relancer la recherche sur la PDL de ce bâtiment")
                    cmdRechPlus(2).Visible = True
                    cmdRechPlus(2).Tag = "Bati_PDL"
                End If

            Case "frmPEV"
                MonEcran = frmPEV
                AutrePageCD = entitePEV.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entitePEV

            Case "frmExoPEV"
                MonEcran = frmExoPEV
                AutrePageCD = entiteExoPEV.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entiteExoPEV

            Case "frmImpPEV"
                MonEcran = frmImpPEV
                AutrePageCD = entiteImpPEV.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entiteImpPEV

            Case "frmDHA"
                MonEcran = frmDHA
                AutrePageCD = entiteDHA.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entiteDHA

            Case "frmDNH"
                MonEcran = frmDNH
                AutrePageCD = entiteDNH.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entiteDNH

            Case "frmDep"
                MonEcran = frmDep
                AutrePageCD = entiteDep.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "BATI")
                MaEntite = entiteDep

            Case "frmProp"
                MonEcran = frmProp
                AutrePageCD = entiteProp.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "PROP")
                MaEntite = entiteProp
                cmdRechPlus(0).Text = "Compte"
                ToolTip1.SetToolTip(Me.cmdRechPlus(0), "Relancer la recherche sur le Compte Communal")
                cmdRechPlus(0).Visible = True
                cmdRechPlus(0).Tag = "Prop_Prop"

            Case "frmPDL"
                MonEcran = frmPDL
                AutrePageCD = entitePDL.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "FPDL")
                MaEntite = entitePDL
                cmdRechPlus(0).Text = "Compte"
                ToolTip1.SetToolTip(Me.cmdRechPlus(0), "Relancer la recherche sur le Compte Communal")
                cmdRechPlus(0).Visible = True
                cmdRechPlus(0).Tag = "Pdl_Prop"

            ' The lot screen shares the FPDL family with frmPDL and adds a second button that
            ' searches on the building.
            Case "frmLot"
                MonEcran = frmLot
                AutrePageCD = entiteLot.CodeEnreg
                Compteur2 = ChercherDescription(AutrePageCD, "FPDL")
                MaEntite = entiteLot
                cmdRechPlus(0).Text = "Compte"
                ToolTip1.SetToolTip(Me.cmdRechPlus(0), "Relancer la recherche sur le Compte Communal")
                cmdRechPlus(0).Visible = True
                cmdRechPlus(0).Tag = "Lot_Prop"
                cmdRechPlus(1).Text = "Bati"
                ToolTip1.SetToolTip(Me.cmdRechPlus(1), "Relancer la recherche sur le Bâtiment")
                cmdRechPlus(1).Visible = True
                cmdRechPlus(1).Tag = "Lot_Bati"

            Case "frmVoie"
                MonEcran = frmVoie
                AutrePageCD = entiteVoie.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "FANR")
                MaEntite = entiteVoie

            ' This follows the same two-part pattern as frmBati: the first code gives Compteur2,
            ' the second gives i, and a positive i triggers the second fill further down.
            Case "frmRedevableTF"
                MonEcran = frmRedevableTF
                AutrePageCD = Mid(entiteTFRedevable.CodeEnreg, 1, InStr(entiteTFRedevable.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                AutrePageCD = Mid(entiteTFRedevable.CodeEnreg, InStr(entiteTFRedevable.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                MaEntite = entiteTFRedevable

            Case "frmBatiTF"
                MonEcran = frmBatiTF
                AutrePageCD = entiteTFBati.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                MaEntite = entiteTFBati

            Case "frmNonbatiTF"
                MonEcran = frmNonbatiTF
                AutrePageCD = entiteTFNonbati.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                MaEntite = entiteTFNonbati

            Case "frmCommuneTF"
                MonEcran = frmCommuneTF
                AutrePageCD = entiteTFCommune.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                MaEntite = entiteTFCommune

            Case "frmCommuneAgregatTF"
                MonEcran = frmCommuneAgregatTF
                AutrePageCD = Mid(entiteTFCommuneAgregat.CodeEnreg, 1, InStr(entiteTFCommuneAgregat.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                AutrePageCD = Mid(entiteTFCommuneAgregat.CodeEnreg, InStr(entiteTFCommuneAgregat.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TF")
                MaEntite = entiteTFCommuneAgregat

            Case "frmRedevableTH"
                MonEcran = frmRedevableTH
                AutrePageCD = Mid(entiteTHRedevable.CodeEnreg, 1, InStr(entiteTHRedevable.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                AutrePageCD = Mid(entiteTHRedevable.CodeEnreg, InStr(entiteTHRedevable.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHRedevable

            Case "frmDetailTH"
                MonEcran = frmDetailTH
                AutrePageCD = Mid(entiteTHDetail.CodeEnreg, 1, InStr(entiteTHDetail.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                AutrePageCD = Mid(entiteTHDetail.CodeEnreg, InStr(entiteTHDetail.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHDetail

            Case "frmDetailTHLV"
                MonEcran = frmDetailTHLV
                AutrePageCD = Mid(entiteTHDetailTHLV.CodeEnreg, 1, InStr(entiteTHDetailTHLV.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                AutrePageCD = Mid(entiteTHDetailTHLV.CodeEnreg, InStr(entiteTHDetailTHLV.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHDetailTHLV

            Case "frmOccupantsTH"
                MonEcran = frmOccupantsTH
                AutrePageCD = Mid(entiteTHoccupants.CodeEnreg, 1, InStr(entiteTHoccupants.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                AutrePageCD = Mid(entiteTHoccupants.CodeEnreg, InStr(entiteTHoccupants.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHoccupants

            Case "frmCommuneTH"
                MonEcran = frmCommuneTH
                AutrePageCD = entiteTHCommune.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHCommune

            ' Unlike the TF and TP aggregate screens, this TH aggregate screen reads its CodeEnreg
            ' as a single code, so i stays 0 and no second fill happens.
            Case "frmCommuneAgregatTH"
                MonEcran = frmCommuneAgregatTH
                AutrePageCD = entiteTHCommuneAgregat.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHCommuneAgregat

            Case "frmAbattementsTH"
                MonEcran = frmAbattementsTH
                AutrePageCD = entiteTHAbattements.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHAbattements

            Case "frmAbattementsTHReforme"
                MonEcran = frmAbattementsTHReforme
                AutrePageCD = entiteTHAbattementsReforme.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TH")
                MaEntite = entiteTHAbattementsReforme

            Case "frmContribuableTP"
                MonEcran = frmContribuableTP
                AutrePageCD = Mid(entiteTPContribuable.CodeEnreg, 1, InStr(entiteTPContribuable.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                AutrePageCD = Mid(entiteTPContribuable.CodeEnreg, InStr(entiteTPContribuable.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPContribuable

            Case "frmBasesTP"
                MonEcran = frmBasesTP
                AutrePageCD = Mid(entiteTPBases.CodeEnreg, 1, InStr(entiteTPBases.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                AutrePageCD = Mid(entiteTPBases.CodeEnreg, InStr(entiteTPBases.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPBases

            Case "frmCotisTP"
                MonEcran = frmCotisTP
                AutrePageCD = Mid(entiteTPCotis.CodeEnreg, 1, InStr(entiteTPCotis.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                AutrePageCD = Mid(entiteTPCotis.CodeEnreg, InStr(entiteTPCotis.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPCotis

            Case "frmCotisIFER"
                MonEcran = frmCotisIFER
                AutrePageCD = Mid(entiteTPCotisIFER.CodeEnreg, 1, InStr(entiteTPCotisIFER.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                AutrePageCD = Mid(entiteTPCotisIFER.CodeEnreg, InStr(entiteTPCotisIFER.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPCotisIFER

            Case "frmCotisIFERH"
                MonEcran = frmCotisIFERH
                AutrePageCD = Mid(entiteTPCotisIFERH.CodeEnreg, 1, InStr(entiteTPCotisIFERH.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                AutrePageCD = Mid(entiteTPCotisIFERH.CodeEnreg, InStr(entiteTPCotisIFERH.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPCotisIFERH

            Case "frmCommuneTP"
                MonEcran = frmCommuneTP
                AutrePageCD = entiteTPCommune.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPCommune

            Case "frmCommuneAgregatTP"
                MonEcran = frmCommuneAgregatTP
                AutrePageCD = Mid(entiteTPCommuneAgregat.CodeEnreg, 1, InStr(entiteTPCommuneAgregat.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                AutrePageCD = Mid(entiteTPCommuneAgregat.CodeEnreg, InStr(entiteTPCommuneAgregat.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "TP")
                MaEntite = entiteTPCommuneAgregat

            Case "frmPub"
                MonEcran = frmPub
                AutrePageCD = entitePUBRedevable.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "PUB")
                MaEntite = entitePUBRedevable

            Case "frmIRRedevable"
                MonEcran = frmIRRedevable
                AutrePageCD = Mid(entiteIRRedevable.CodeEnreg, 1, InStr(entiteIRRedevable.CodeEnreg, "|") - 1)
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                AutrePageCD = Mid(entiteIRRedevable.CodeEnreg, InStr(entiteIRRedevable.CodeEnreg, "|") + 1)
                i = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRRedevable

            Case "frmPage1IR"
                MonEcran = frmPage1IR
                AutrePageCD = entiteIRPage1.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage1

            ' The "b" IR pages reuse the entity of their numbered page. For example, frmPage1IR
            ' and frmPage1bIR read the same CodeEnreg, memo and record set, and differ only in the
            ' form being filled.
            Case "frmPage1bIR"
                MonEcran = frmPage1bIR
                AutrePageCD = entiteIRPage1.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage1

            Case "frmPage2IR"
                MonEcran = frmPage2IR
                AutrePageCD = entiteIRPage2.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage2

            Case "frmPage2bIR"
                MonEcran = frmPage2bIR
                AutrePageCD = entiteIRPage2.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage2

            Case "frmPage3IR"
                MonEcran = frmPage3IR
                AutrePageCD = entiteIRPage3.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage3

            Case "frmPage3bIR"
                MonEcran = frmPage3bIR
                AutrePageCD = entiteIRPage3.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage3

            Case "frmPage4IR"
                MonEcran = frmPage4IR
                AutrePageCD = entiteIRPage4.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage4

            Case "frmPage4bIR"
                MonEcran = frmPage4bIR
                AutrePageCD = entiteIRPage4.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage4

            Case "frmPage5IR"
                MonEcran = frmPage5IR
                AutrePageCD = entiteIRPage5.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage5

            Case "frmPage5bIR"
                MonEcran = frmPage5bIR
                AutrePageCD = entiteIRPage5.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage5

            Case "frmPage6IR"
                MonEcran = frmPage6IR
                AutrePageCD = entiteIRPage6.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage6

            Case "frmPage6bIR"
                MonEcran = frmPage6bIR
                AutrePageCD = entiteIRPage6.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage6

            Case "frmPage7IR"
                MonEcran = frmPage7IR
                AutrePageCD = entiteIRPage7.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage7

            Case "frmPage7bIR"
                MonEcran = frmPage7bIR
                AutrePageCD = entiteIRPage7.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage7

            Case "frmPage8IR"
                MonEcran = frmPage8IR
                AutrePageCD = entiteIRPage8.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage8

            Case "frmPage8bIR"
                MonEcran = frmPage8bIR
                AutrePageCD = entiteIRPage8.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage8

            Case "frmPage9IR"
                MonEcran = frmPage9IR
                AutrePageCD = entiteIRPage9.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage9

            Case "frmPage9bIR"
                MonEcran = frmPage9bIR
                AutrePageCD = entiteIRPage9.CodeEnreg
                Compteur2 = DORROREL_Util.ChercherDescription(AutrePageCD, "IR")
                MaEntite = entiteIRPage9

            ' An unlisted name leaves the function here, before any data is loaded. The later
            ' steps that restart Timer1, hide pctCacher and restore the arrow cursor do not run
            ' for it.
            Case Else
                Exit Function
        End Select

        ' VB6.CopyArray gives ChargerForm a new array built from the entity's memo, while the
        ' entity's record set is passed as it is.
        MonTableau = VB6.CopyArray(MaEntite.memo)
        rsClone = MaEntite.lstEnreg

        ' The main fill uses the first description counter, the requested record and both data
        ' sources. With numenr = -1, this fill is skipped and the form is still shown.
        If numenr > -1 Then ChargerForm(Compteur2, numenr, MonEcran, MonTableau, rsClone)

        ' For two-part screens, the second part is filled from the memo array alone: rsClone is
        ' cleared first, so ChargerForm receives Nothing as the record set.
        If i > 0 Then
            rsClone = Nothing
            ' filtre is the part of CodeEnreg after the pipe. The whole array is scanned without
            ' stopping at the first hit, and match is set if any memo entry carries that code; for
            ' example, memo codes "AB" and "CD" with filtre "CD" give match = True.
            Dim filtre As String = Mid(MaEntite.CodeEnreg, InStr(MaEntite.CodeEnreg, "|") + 1)
            Dim match As Boolean = False
            For j = 0 To UBound(MonTableau)
                If MonTableau(j).CodeEnreg = filtre Then match = True
            Next
            If match Then
                ' A match fills the second part at record index numenr + 1, so numenr 0 gives 1
                ' and numenr -1 gives 0. Without a matching memo entry, that part is passed to
                ' ViderFormMemo instead.
                ChargerForm(i, numenr + 1, MonEcran, MonTableau, rsClone)
            Else
                ViderFormMemo(i, MonEcran, MonTableau)
            End If
        End If

        ' PostTraitement is called late-bound by name, so each screen form above is expected to
        ' expose a public method with that name. If a form lacks it, the error is ignored under On
        ' Error Resume Next.
        CallByName(MonEcran, "PostTraitement", vbMethod)

        MonEcran.Top = 0
        MonEcran.Left = 0
        ' The form is pinned to the parent's top-left corner and given a fixed background colour
        ' converted from an OLE colour value.
        MonEcran.BackColor = ColorTranslator.FromOle(13630715)
        On Error Resume Next
        MonControle = CObj(MonEcran).Surface

        MonEcran.Show()

        ' The size is measured only while either stored value is 0. The form is maximized, its
        ' size is stored with 20 added to the height, and the form is restored; a maximized 1200
        ' by 800 form stores 1200 and 820. Later calls reuse these values, which also size
        ' pctCacher.
        If Var_globales.Form_Width = 0 OrElse Var_globales.Form_Height = 0 Then
            ' on memorise la largeur pour une autre fois
            MonEcran.WindowState = FormWindowState.Maximized
            Var_globales.Form_Width = MonEcran.Width
            Var_globales.Form_Height = MonEcran.Height + 20
            MonEcran.WindowState = FormWindowState.Normal
        End If
        ' Every screen gets the same stored size, normal state and no docking. It is anchored on
        ' all four sides, so it stretches when its container is resized.
        MonEcran.Width = Var_globales.Form_Width
        MonEcran.Height = Var_globales.Form_Height
        MonEcran.WindowState = FormWindowState.Normal
        MonEcran.Dock = DockStyle.None
        MonEcran.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom _
                          Or AnchorStyles.Left Or AnchorStyles.Right

        MonEcran.Top = 0
        MonEcran.Left = 0
        ' lblTitre is looked up by name. When found, it becomes a full-width banner at the top,
        ' coloured with the entity's ColBtn OLE colour, and its trimmed text becomes the form
        ' caption. Screens without this label keep their own caption.
        Ctl = DORROREL_Util.FindControl(MonEcran, "lblTitre")
        If Not Ctl Is Nothing Then
            Ctl.Top = 0
            Ctl.Left = 0
            Ctl.Width = Var_globales.Form_Width
            Ctl.BackColor = ColorTranslator.FromOle(MaEntite.ColBtn)
            MonEcran.Text = Ctl.Text.Trim()
        End If

        ' The cover is hidden only now, after the new screen has been shown and sized.
        pctCacher.Visible = False
        ' Timer1 restarts only at run time, not in the designer, and compteurTimer restarts from 0
        ' for the new screen. The arrow cursor then replaces the wait cursor set on entry.
        If Not Me.DesignMode Then
            Timer1.Enabled = True
        End If
        Var_globales.compteurTimer = 0
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
    End Function

End Class
