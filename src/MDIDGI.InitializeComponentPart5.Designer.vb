Partial Class MDIDGI
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIDGI))
        Me.frmRechentiteProp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.frmRechentiteProp.Controls.Add(Me.PropDNUPER)
        Me.frmRechentiteProp.Controls.Add(Me.PropDNUPRO)
        Me.frmRechentiteProp.Controls.Add(Me.PropDNOMLP)
        Me.frmRechentiteProp.Controls.Add(Me._Label2_27)
        Me.frmRechentiteProp.Controls.Add(Me._Label2_3)
        Me.frmRechentiteProp.Controls.Add(Me._Label2_2)
        Me.frmRechentiteProp.Controls.Add(Me._Label2_1)
        Me.frmRechentiteProp.Controls.Add(Me._Label2_0)
        Me.frmRechentiteProp.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmRechentiteProp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRechentiteProp.Location = New System.Drawing.Point(0, 0)
        Me.frmRechentiteProp.Name = "frmRechentiteProp"
        Me.frmRechentiteProp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRechentiteProp.Size = New System.Drawing.Size(752, 50)
        Me.frmRechentiteProp.TabIndex = 59
        Me.frmRechentiteProp.Visible = False
        Me.PropDNUPER.AcceptsReturn = True
        Me.PropDNUPER.BackColor = System.Drawing.SystemColors.Window
        Me.PropDNUPER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PropDNUPER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PropDNUPER.Location = New System.Drawing.Point(635, 21)
        Me.PropDNUPER.MaxLength = 0
        Me.PropDNUPER.Name = "PropDNUPER"
        Me.PropDNUPER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PropDNUPER.Size = New System.Drawing.Size(110, 22)
        Me.PropDNUPER.TabIndex = 4
        Me.PropDNUPRO.AcceptsReturn = True
        Me.PropDNUPRO.BackColor = System.Drawing.SystemColors.Window
        Me.PropDNUPRO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PropDNUPRO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PropDNUPRO.Location = New System.Drawing.Point(515, 21)
        Me.PropDNUPRO.MaxLength = 0
        Me.PropDNUPRO.Name = "PropDNUPRO"
        Me.PropDNUPRO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PropDNUPRO.Size = New System.Drawing.Size(116, 22)
        Me.PropDNUPRO.TabIndex = 3
        Me.PropDNOMLP.AcceptsReturn = True
        Me.PropDNOMLP.BackColor = System.Drawing.SystemColors.Window
        Me.PropDNOMLP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PropDNOMLP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PropDNOMLP.Location = New System.Drawing.Point(275, 21)
        Me.PropDNOMLP.MaxLength = 0
        Me.PropDNOMLP.Name = "PropDNOMLP"
        Me.PropDNOMLP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PropDNOMLP.Size = New System.Drawing.Size(237, 22)
        Me.PropDNOMLP.TabIndex = 2
        Me._Label2_27.BackColor = System.Drawing.Color.Transparent
        Me._Label2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_27, CType(27, Short))
        Me._Label2_27.Location = New System.Drawing.Point(200, 1)
        Me._Label2_27.Name = "_Label2_27"
        Me._Label2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_27.Size = New System.Drawing.Size(58, 15)
        Me._Label2_27.TabIndex = 101
        Me._Label2_27.Text = "Insee"
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(636, 1)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(98, 15)
        Me._Label2_3.TabIndex = 63
        Me._Label2_3.Text = "N° personne"
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(516, 1)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(90, 15)
        Me._Label2_2.TabIndex = 62
        Me._Label2_2.Text = "N° compte"
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(278, 1)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(193, 15)
        Me._Label2_1.TabIndex = 61
        Me._Label2_1.Text = "Dénomination du propriétaire"
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(8, 1)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(149, 16)
        Me._Label2_0.TabIndex = 60
        Me._Label2_0.Text = "Commune"
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(0, 0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(1189, 0)
        Me.Picture1.TabIndex = 233
        Me.Picture1.TabStop = False
        Me.pctCacher.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.pctCacher.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctCacher.Cursor = System.Windows.Forms.Cursors.Default
        Me.pctCacher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pctCacher.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pctCacher.Location = New System.Drawing.Point(0, 0)
        Me.pctCacher.Name = "pctCacher"
        Me.pctCacher.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pctCacher.Size = New System.Drawing.Size(1189, 699)
        Me.pctCacher.TabIndex = 86
        Me.pctCacher.TabStop = True
        Me.Timer1.Interval = 60000
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1189, 699)
        Me.Controls.Add(Me.Picture5)
        Me.Controls.Add(Me.pctNavig)
        Me.Controls.Add(Me.pctHisto)
        Me.Controls.Add(Me.Picture7)
        Me.Controls.Add(Me.Picture4)
        Me.Controls.Add(Me.pctRech)
        Me.Controls.Add(Me.pctTop)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.pctCacher)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(11, 10)
        Me.Name = "MDIDGI"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VisuDGFiP - Torriria"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Picture5.ResumeLayout(False)
        Me.pctHisto.ResumeLayout(False)
        Me.pctNavig.ResumeLayout(False)
        CType(Me.entitePEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTFCommuneAgregat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTFCommune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTFBati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTFNonbati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTFRedevable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteVoie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteLot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entitePDL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteProp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteDNH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteDHA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteImpPEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteExoPEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteBati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteImpSUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteParc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHCommune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHRedevable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPContribuable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPCommune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPCotis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPBases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entitePUBRedevable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRRedevable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHCommuneAgregat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHoccupants, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPCommuneAgregat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHDetailTHLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteIRPage5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteExoSUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteSUF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHAbattements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPCotisIFER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTPCotisIFERH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entiteTHAbattementsReforme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pctTop.ResumeLayout(False)
        Me.tbRech.ResumeLayout(False)
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pctRech.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.frmRechentiteTH.ResumeLayout(False)
        Me.frmRechentiteTH.PerformLayout()
        Me.frmRechentiteTF.ResumeLayout(False)
        Me.frmRechentiteTF.PerformLayout()
        Me.frmRechentiteIR.ResumeLayout(False)
        Me.frmRechentiteIR.PerformLayout()
        Me.frmRechentitePub.ResumeLayout(False)
        Me.frmRechentitePub.PerformLayout()
        Me.frmRechentiteParc.ResumeLayout(False)
        Me.frmRechentiteParc.PerformLayout()
        Me.frmRechentitePDL.ResumeLayout(False)
        Me.frmRechentitePDL.PerformLayout()
        Me.frmRechentiteVoie.ResumeLayout(False)
        Me.frmRechentiteVoie.PerformLayout()
        Me.frmRechentiteTP.ResumeLayout(False)
        Me.frmRechentiteTP.PerformLayout()
        Me.frmRechentiteBati.ResumeLayout(False)
        Me.frmRechentiteBati.PerformLayout()
        Me.frmRechentiteProp.ResumeLayout(False)
        Me.frmRechentiteProp.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdRechPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_THRedevable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
