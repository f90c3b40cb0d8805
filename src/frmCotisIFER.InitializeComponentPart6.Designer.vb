Partial Class frmCotisIFER
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Me.nbtpsn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpsn.Location = New System.Drawing.Point(800, 896)
		Me.nbtpsn.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpsn.MaxLength = 0
		Me.nbtpsn.Name = "nbtpsn"
		Me.nbtpsn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpsn.Size = New System.Drawing.Size(120, 22)
		Me.nbtpsn.TabIndex = 205
		Me.nbtpsn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10ab.AcceptsReturn = True
		Me.bn10ab.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ab.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ab.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ab.Location = New System.Drawing.Point(309, 916)
		Me.bn10ab.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ab.MaxLength = 0
		Me.bn10ab.Name = "bn10ab"
		Me.bn10ab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ab.Size = New System.Drawing.Size(120, 22)
		Me.bn10ab.TabIndex = 160
		Me.bn10ab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10aap2.AcceptsReturn = True
		Me.bn10aap2.BackColor = System.Drawing.SystemColors.Window
		Me.bn10aap2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10aap2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10aap2.Location = New System.Drawing.Point(437, 916)
		Me.bn10aap2.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10aap2.MaxLength = 0
		Me.bn10aap2.Name = "bn10aap2"
		Me.bn10aap2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10aap2.Size = New System.Drawing.Size(120, 22)
		Me.bn10aap2.TabIndex = 159
		Me.bn10aap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10aap3.AcceptsReturn = True
		Me.bn10aap3.BackColor = System.Drawing.SystemColors.Window
		Me.bn10aap3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10aap3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10aap3.Location = New System.Drawing.Point(437, 886)
		Me.bn10aap3.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10aap3.MaxLength = 0
		Me.bn10aap3.Name = "bn10aap3"
		Me.bn10aap3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10aap3.Size = New System.Drawing.Size(120, 22)
		Me.bn10aap3.TabIndex = 158
		Me.bn10aap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10aep4.AcceptsReturn = True
		Me.bn10aep4.BackColor = System.Drawing.SystemColors.Window
		Me.bn10aep4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10aep4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10aep4.Location = New System.Drawing.Point(309, 857)
		Me.bn10aep4.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10aep4.MaxLength = 0
		Me.bn10aep4.Name = "bn10aep4"
		Me.bn10aep4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10aep4.Size = New System.Drawing.Size(120, 22)
		Me.bn10aep4.TabIndex = 157
		Me.bn10aep4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpva.AcceptsReturn = True
		Me.mntpva.BackColor = System.Drawing.SystemColors.Window
		Me.mntpva.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpva.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpva.Location = New System.Drawing.Point(856, 817)
		Me.mntpva.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpva.MaxLength = 0
		Me.mntpva.Name = "mntpva"
		Me.mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpva.Size = New System.Drawing.Size(99, 22)
		Me.mntpva.TabIndex = 37
		Me.mntpva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._bn10b_0.AcceptsReturn = True
		Me._bn10b_0.BackColor = System.Drawing.SystemColors.Window
		Me._bn10b_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._bn10b_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10b.SetIndex(Me._bn10b_0, CType(0, Short))
		Me._bn10b_0.Location = New System.Drawing.Point(437, 768)
		Me._bn10b_0.Margin = New System.Windows.Forms.Padding(4)
		Me._bn10b_0.MaxLength = 0
		Me._bn10b_0.Name = "_bn10b_0"
		Me._bn10b_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._bn10b_0.Size = New System.Drawing.Size(120, 22)
		Me._bn10b_0.TabIndex = 36
		Me._bn10b_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10a.AcceptsReturn = True
		Me.bn10a.BackColor = System.Drawing.SystemColors.Window
		Me.bn10a.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10a.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10a.Location = New System.Drawing.Point(309, 768)
		Me.bn10a.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10a.MaxLength = 0
		Me.bn10a.Name = "bn10a"
		Me.bn10a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10a.Size = New System.Drawing.Size(120, 22)
		Me.bn10a.TabIndex = 35
		Me.bn10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mbbsav.AcceptsReturn = True
		Me.mbbsav.BackColor = System.Drawing.SystemColors.Window
		Me.mbbsav.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mbbsav.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mbbsav.Location = New System.Drawing.Point(43, 768)
		Me.mbbsav.Margin = New System.Windows.Forms.Padding(4)
		Me.mbbsav.MaxLength = 0
		Me.mbbsav.Name = "mbbsav"
		Me.mbbsav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mbbsav.Size = New System.Drawing.Size(120, 22)
		Me.mbbsav.TabIndex = 34
		Me.mbbsav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpisomme.AcceptsReturn = True
		Me.mntpisomme.BackColor = System.Drawing.SystemColors.Window
		Me.mntpisomme.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpisomme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpisomme.Location = New System.Drawing.Point(864, 768)
		Me.mntpisomme.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpisomme.MaxLength = 0
		Me.mntpisomme.Name = "mntpisomme"
		Me.mntpisomme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpisomme.Size = New System.Drawing.Size(120, 22)
		Me.mntpisomme.TabIndex = 4
		Me.mntpisomme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lib_mntpva.AcceptsReturn = True
		Me.lib_mntpva.BackColor = System.Drawing.SystemColors.Window
		Me.lib_mntpva.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lib_mntpva.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lib_mntpva.Location = New System.Drawing.Point(768, 798)
		Me.lib_mntpva.Margin = New System.Windows.Forms.Padding(4)
		Me.lib_mntpva.MaxLength = 0
		Me.lib_mntpva.Name = "lib_mntpva"
		Me.lib_mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lib_mntpva.Size = New System.Drawing.Size(291, 22)
		Me.lib_mntpva.TabIndex = 1
		Me.lib_mntpva.Text = "ex mntpva ne pas supprimer pour le moment"
		Me.lib_mntpva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lib_mntpva.Visible = False
		Me._Label3_160.BackColor = System.Drawing.Color.Transparent
		Me._Label3_160.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_160.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_160, CType(160, Short))
		Me._Label3_160.Location = New System.Drawing.Point(1141, 871)
		Me._Label3_160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_160.Name = "_Label3_160"
		Me._Label3_160.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_160.Size = New System.Drawing.Size(392, 25)
		Me._Label3_160.TabIndex = 269
		Me._Label3_160.Text = " Cartes d'abonnés"
		Me._Label3_160.Visible = False
		Me._Label3_159.BackColor = System.Drawing.Color.Transparent
		Me._Label3_159.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_159.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_159, CType(159, Short))
		Me._Label3_159.Location = New System.Drawing.Point(1141, 847)
		Me._Label3_159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_159.Name = "_Label3_159"
		Me._Label3_159.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_159.Size = New System.Drawing.Size(392, 25)
		Me._Label3_159.TabIndex = 268
		Me._Label3_159.Text = " Unités de raccordement"
		Me._Label3_159.Visible = False
		Me._Label3_157.AutoSize = True
		Me._Label3_157.BackColor = System.Drawing.Color.Transparent
		Me._Label3_157.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_157.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_157, CType(157, Short))
		Me._Label3_157.Location = New System.Drawing.Point(1451, 871)
		Me._Label3_157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_157.Name = "_Label3_157"
		Me._Label3_157.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_157.Size = New System.Drawing.Size(56, 17)
		Me._Label3_157.TabIndex = 267
		Me._Label3_157.Text = "18,28 €"
		Me._Label3_157.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_157.Visible = False
		Me._Label3_156.AutoSize = True
		Me._Label3_156.BackColor = System.Drawing.Color.Transparent
		Me._Label3_156.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_156.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_156, CType(156, Short))
		Me._Label3_156.Location = New System.Drawing.Point(1451, 847)
		Me._Label3_156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_156.Name = "_Label3_156"
		Me._Label3_156.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_156.Size = New System.Drawing.Size(56, 17)
		Me._Label3_156.TabIndex = 266
		Me._Label3_156.Text = "1 675 €"
		Me._Label3_156.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_156.Visible = False
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(0, 0)
		Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(849, 20)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "COTISATIONS"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1789, 1024)
		Me.Controls.Add(Me.tbInfo)
		Me.Controls.Add(Me.mntpr3)
		Me.Controls.Add(Me.mntpr4_)
		Me.Controls.Add(Me.nbtpr3)
		Me.Controls.Add(Me.nbtpr4_)
		Me.Controls.Add(Me.bn10acp4)
		Me.Controls.Add(Me.mntpmr)
		Me.Controls.Add(Me.nbtpsn)
		Me.Controls.Add(Me.bn10ab)
		Me.Controls.Add(Me.bn10aap2)
		Me.Controls.Add(Me.bn10aap3)
		Me.Controls.Add(Me.bn10aep4)
		Me.Controls.Add(Me.mntpva)
		Me.Controls.Add(Me._bn10b_0)
		Me.Controls.Add(Me.bn10a)
		Me.Controls.Add(Me.mbbsav)
		Me.Controls.Add(Me.mntpisomme)
		Me.Controls.Add(Me.lib_mntpva)
		Me.Controls.Add(Me._Label3_160)
		Me.Controls.Add(Me._Label3_159)
		Me.Controls.Add(Me._Label3_157)
		Me.Controls.Add(Me._Label3_156)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.frmIFERDEF)
		Me.Controls.Add(Me.frmIFERquaterA)
		Me.Controls.Add(Me.frmIFERA)
		Me.Controls.Add(Me.frmIFERGquaterB)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmCotisIFER"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.frmIFERquaterA.ResumeLayout(False)
		Me.frmIFERquaterA.PerformLayout()
		Me.frm_iferquaterA.ResumeLayout(False)
		Me.frm_iferquaterA.PerformLayout()
		Me.frmIFERGquaterB.ResumeLayout(False)
		Me.frmIFERGquaterB.PerformLayout()
		Me.frmIFERA.ResumeLayout(False)
		Me.frmIFERA.PerformLayout()
		Me.frmIFERDEF.ResumeLayout(False)
		Me.frmIFERDEF.PerformLayout()
		Me.tbInfo.ResumeLayout(False)
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bn10b, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
