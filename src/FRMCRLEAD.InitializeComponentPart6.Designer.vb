Imports SytaVan.CLN__STD
Imports SytaVan.HD__CHIL

Partial Class FRMCRLEAD
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart6()
        Me.edLe_conto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edLe_conto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edLe_conto.Properties.AutoHeight = False
        Me.edLe_conto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edLe_conto.Properties.MaxLength = 65536
        Me.edLe_conto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_conto.Size = New System.Drawing.Size(89, 20)
        Me.edLe_conto.TabIndex = 127
        Me.edLe_conto.TextDec = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edLe_conto.TextInt = 0
        '
        'lbXx_conto
        '
        Me.lbXx_conto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbXx_conto.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_conto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_conto.Location = New System.Drawing.Point(221, 28)
        Me.lbXx_conto.Name = "lbXx_conto"
        Me.lbXx_conto.NTSDbField = ""
        Me.lbXx_conto.Size = New System.Drawing.Size(285, 20)
        Me.lbXx_conto.TabIndex = 128
        Me.lbXx_conto.Tooltip = ""
        Me.lbXx_conto.UseMnemonic = False
        '
        'lbLe_status
        '
        Me.lbLe_status.AutoSize = True
        Me.lbLe_status.BackColor = System.Drawing.Color.Transparent
        Me.lbLe_status.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lbLe_status.Location = New System.Drawing.Point(9, 9)
        Me.lbLe_status.Name = "lbLe_status"
        Me.lbLe_status.NTSDbField = ""
        Me.lbLe_status.Size = New System.Drawing.Size(38, 13)
        Me.lbLe_status.TabIndex = 125
        Me.lbLe_status.Text = "Status"
        Me.lbLe_status.Tooltip = ""
        Me.lbLe_status.UseMnemonic = False
        '
        'cbLe_status
        '
        Me.cbLe_status.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbLe_status.DataSource = Nothing
        Me.cbLe_status.DisplayMember = ""
        Me.cbLe_status.Enabled = False
        Me.cbLe_status.Location = New System.Drawing.Point(128, 6)
        Me.cbLe_status.Name = "cbLe_status"
        Me.cbLe_status.NTSDbField = ""
        Me.cbLe_status.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbLe_status.Properties.Appearance.Options.UseBackColor = True
        Me.cbLe_status.Properties.AutoHeight = False
        Me.cbLe_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbLe_status.Properties.DropDownRows = 30
        Me.cbLe_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbLe_status.SelectedValue = ""
        Me.cbLe_status.Size = New System.Drawing.Size(89, 20)
        Me.cbLe_status.TabIndex = 124
        Me.cbLe_status.ValueMember = ""
        '
        'TabPage3
        '
        Me.TabPage3.AllowDrop = True
        Me.TabPage3.Controls.Add(Me.pnPage2)
        Me.TabPage3.Enable = True
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(781, 469)
        Me.TabPage3.Text = "&3 - Note"
        '
        'pnPage2
        '
        Me.pnPage2.AllowDrop = True
        Me.pnPage2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage2.Appearance.Options.UseBackColor = True
        Me.pnPage2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage2.Controls.Add(Me.edLe_note2)
        Me.pnPage2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPage2.Location = New System.Drawing.Point(0, 0)
        Me.pnPage2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPage2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPage2.Name = "pnPage2"
        Me.pnPage2.NTSActiveTrasparency = True
        Me.pnPage2.Size = New System.Drawing.Size(781, 469)
        Me.pnPage2.TabIndex = 0
        '
        'edLe_note2
        '
        Me.edLe_note2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edLe_note2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edLe_note2.Location = New System.Drawing.Point(0, 0)
        Me.edLe_note2.Name = "edLe_note2"
        Me.edLe_note2.NTSDbField = ""
        Me.edLe_note2.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.edLe_note2.Properties.Appearance.Options.UseBackColor = True
        Me.edLe_note2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_note2.Size = New System.Drawing.Size(781, 469)
        Me.edLe_note2.TabIndex = 1
        '
        'TabPage4
        '
        Me.TabPage4.AllowDrop = True
        Me.TabPage4.Controls.Add(Me.pnNoteLead)
        Me.TabPage4.Enable = True
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(781, 469)
        Me.TabPage4.Text = "&4 - Note Lead"
        '
        'pnNoteLead
        '
        Me.pnNoteLead.AllowDrop = True
        Me.pnNoteLead.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnNoteLead.Appearance.Options.UseBackColor = True
        Me.pnNoteLead.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnNoteLead.Controls.Add(Me.edLe_notelead)
        Me.pnNoteLead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnNoteLead.Location = New System.Drawing.Point(0, 0)
        Me.pnNoteLead.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnNoteLead.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnNoteLead.Name = "pnNoteLead"
        Me.pnNoteLead.NTSActiveTrasparency = True
        Me.pnNoteLead.Size = New System.Drawing.Size(781, 469)
        Me.pnNoteLead.TabIndex = 0
        Me.pnNoteLead.Text = "NtsPanel1"
        '
        'edLe_notelead
        '
        Me.edLe_notelead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edLe_notelead.Location = New System.Drawing.Point(0, 0)
        Me.edLe_notelead.Name = "edLe_notelead"
        Me.edLe_notelead.NTSDbField = ""
        Me.edLe_notelead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_notelead.Size = New System.Drawing.Size(781, 469)
        Me.edLe_notelead.TabIndex = 0
        '
        'ceColl
        '
        Me.ceColl.Location = New System.Drawing.Point(682, 30)
        Me.ceColl.Name = "ceColl"
        Me.ceColl.Size = New System.Drawing.Size(97, 22)
        Me.ceColl.strNomeCampo = ""
        Me.ceColl.TabIndex = 4
        Me.ceColl.Visible = False
        '
        'FRMCRLEAD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(790, 529)
        Me.Controls.Add(Me.ceColl)
        Me.Controls.Add(Me.tsLead)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMCRLEAD"
        Me.Text = "GESTIONE LEADS"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsLead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsLead.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.pnPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPage1.ResumeLayout(False)
        CType(Me.fmContatti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmContatti.ResumeLayout(False)
        CType(Me.grOrga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvOrga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPage1Top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage1Top.ResumeLayout(False)
        CType(Me.fmPage1TopLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage1TopLeft.ResumeLayout(False)
        Me.fmPage1TopLeft.PerformLayout()
        CType(Me.edLe_acclead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_pariva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codfis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_stato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_prov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codlead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_citta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_descr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_cap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_indir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_titolo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_descr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPage1TopRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage1TopRight.ResumeLayout(False)
        Me.fmPage1TopRight.PerformLayout()
        CType(Me.ckLe_nonint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckLe_contattato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLe_privacy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_contatt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_cell.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLe_usaem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_faxtlx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_telef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_siglaric.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.fmPage2Right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage2Right.ResumeLayout(False)
        Me.fmPage2Right.PerformLayout()
        CType(Me.fmPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPosition.ResumeLayout(False)
        Me.fmPosition.PerformLayout()
        CType(Me.edLe_latitud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_longitud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmSitoWeb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmSitoWeb.ResumeLayout(False)
        Me.fmSitoWeb.PerformLayout()
        CType(Me.edLe_webpwd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_webuid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_website.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_inlavoraz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPage2Left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage2Left.ResumeLayout(False)
        Me.fmPage2Left.PerformLayout()
        CType(Me.edLe_capogruppo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codcamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codstco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edPortoConto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edPagaConto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_clascon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_listino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_banc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_cab.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_banc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_abi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_note.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codling.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codperv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codpartn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codcptr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codcana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_agente2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_agente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_categ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_zona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_coddest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_conto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLe_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.pnPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPage2.ResumeLayout(False)
        CType(Me.edLe_note2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.pnNoteLead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnNoteLead.ResumeLayout(False)
        CType(Me.edLe_notelead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
