Partial Class FRMCRLEAD_T
    Inherits FRM__CHIL
#Region " Windows Form Designer generated code "

    Private Sub InitializeComponentPart6()

        Me.og_dtfine.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_dtfine.Visible = True
        Me.og_dtfine.VisibleIndex = 25
        Me.og_codcont.AppearanceCell.Options.UseBackColor = True
        Me.og_codcont.AppearanceCell.Options.UseTextOptions = True
        Me.og_codcont.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_codcont.Caption = "Risorsa"
        Me.og_codcont.Enabled = True
        Me.og_codcont.FieldName = "og_codcont"
        Me.og_codcont.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_codcont.Name = "og_codcont"
        Me.og_codcont.NTSRepositoryComboBox = Nothing
        Me.og_codcont.NTSRepositoryItemCheck = Nothing
        Me.og_codcont.NTSRepositoryItemMemo = Nothing
        Me.og_codcont.NTSRepositoryItemText = Nothing
        Me.og_codcont.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_codcont.Visible = True
        Me.og_codcont.VisibleIndex = 26
        Me.og_usaem.AppearanceCell.Options.UseBackColor = True
        Me.og_usaem.AppearanceCell.Options.UseTextOptions = True
        Me.og_usaem.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.og_usaem.Caption = "Mod. corr."
        Me.og_usaem.Enabled = True
        Me.og_usaem.FieldName = "og_usaem"
        Me.og_usaem.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.og_usaem.Name = "og_usaem"
        Me.og_usaem.NTSRepositoryComboBox = Nothing
        Me.og_usaem.NTSRepositoryItemCheck = Nothing
        Me.og_usaem.NTSRepositoryItemMemo = Nothing
        Me.og_usaem.NTSRepositoryItemText = Nothing
        Me.og_usaem.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.og_usaem.Visible = True
        Me.og_usaem.VisibleIndex = 27
        Me.pnContattiTop.AllowDrop = True
        Me.pnContattiTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnContattiTop.Appearance.Options.UseBackColor = True
        Me.pnContattiTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnContattiTop.Controls.Add(Me.cmdContRuoli)
        Me.pnContattiTop.Controls.Add(Me.cmdContApri)
        Me.pnContattiTop.Controls.Add(Me.cmdContNuovo)
        Me.pnContattiTop.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnContattiTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnContattiTop.Location = New System.Drawing.Point(0, 0)
        Me.pnContattiTop.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnContattiTop.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnContattiTop.Name = "pnContattiTop"
        Me.pnContattiTop.NTSActiveTrasparency = True
        Me.pnContattiTop.Size = New System.Drawing.Size(771, 41)
        Me.pnContattiTop.TabIndex = 1
        Me.pnContattiTop.Text = "NtsPanel1"
        Me.cmdContRuoli.ImageText = ""
        Me.cmdContRuoli.Location = New System.Drawing.Point(247, 7)
        Me.cmdContRuoli.Name = "cmdContRuoli"
        Me.cmdContRuoli.NTSContextMenu = Nothing
        Me.cmdContRuoli.Size = New System.Drawing.Size(116, 28)
        Me.cmdContRuoli.TabIndex = 114
        Me.cmdContRuoli.Text = "Ruoli collegati"
        Me.cmdContApri.ImageText = ""
        Me.cmdContApri.Location = New System.Drawing.Point(125, 7)
        Me.cmdContApri.Name = "cmdContApri"
        Me.cmdContApri.NTSContextMenu = Nothing
        Me.cmdContApri.Size = New System.Drawing.Size(116, 28)
        Me.cmdContApri.TabIndex = 113
        Me.cmdContApri.Text = "Apri contatto"
        Me.cmdContNuovo.ImageText = ""
        Me.cmdContNuovo.Location = New System.Drawing.Point(3, 7)
        Me.cmdContNuovo.Name = "cmdContNuovo"
        Me.cmdContNuovo.NTSContextMenu = Nothing
        Me.cmdContNuovo.Size = New System.Drawing.Size(116, 28)
        Me.cmdContNuovo.TabIndex = 112
        Me.cmdContNuovo.Text = "Nuovo contatto"
        Me.tabPage4.AllowDrop = True
        Me.tabPage4.Controls.Add(Me.pnNoteLead)
        Me.tabPage4.Enable = True
        Me.tabPage4.Name = "tabPage4"
        Me.tabPage4.Size = New System.Drawing.Size(771, 493)
        Me.tabPage4.Text = "&5 - Note Lead"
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
        Me.pnNoteLead.Size = New System.Drawing.Size(771, 493)
        Me.pnNoteLead.TabIndex = 0
        Me.pnNoteLead.Text = "NtsPanel1"
        Me.edLe_notelead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edLe_notelead.Location = New System.Drawing.Point(0, 0)
        Me.edLe_notelead.Name = "edLe_notelead"
        Me.edLe_notelead.NTSDbField = ""
        Me.edLe_notelead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edLe_notelead.Size = New System.Drawing.Size(771, 493)
        Me.edLe_notelead.TabIndex = 0
        Me.ceColl.cmdApri = Nothing
        Me.ceColl.cmdNuovo = Nothing
        Me.ceColl.lbCounter = Nothing
        Me.ceColl.lbPost = Nothing
        Me.ceColl.Location = New System.Drawing.Point(651, 3)
        Me.ceColl.Name = "ceColl"
        Me.ceColl.pnAll = Nothing
        Me.ceColl.Size = New System.Drawing.Size(117, 28)
        Me.ceColl.strNomeCampo = ""
        Me.ceColl.TabIndex = 638
        Me.ceColl.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6, 13)
        Me.ClientSize = New System.Drawing.Size(780, 553)
        Me.Controls.Add(Me.tsLead)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMCRLEAD_T"
        Me.Text = "GESTIONE LEADS"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsLead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsLead.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.fmPage2Right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage2Right.ResumeLayout(False)
        CType(Me.fmPage2Left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage2Left.ResumeLayout(False)
        Me.fmPage2Left.PerformLayout()
        CType(Me.edLe_capogruppo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codcamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codstco.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edPortoConto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edPagaConto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_clascon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_banc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_banc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLe_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_conto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_coddest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_zona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_listino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_categ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_agente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_agente2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codcana.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codcptr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codpartn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codperv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_cab.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codling.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_note.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_abi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.pnPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPage1.ResumeLayout(False)
        CType(Me.fmPage1Top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage1Top.ResumeLayout(False)
        Me.fmPage1Top.PerformLayout()
        CType(Me.edLe_inlavoraz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.ckLe_nonint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_acclead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckLe_contattato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fmPage1TopLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fmPage1TopLeft.ResumeLayout(False)
        Me.fmPage1TopLeft.PerformLayout()
        CType(Me.edLe_prov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codlead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_pariva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_descr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLe_privacy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_contatt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_titolo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_descr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_telef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLe_usaem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_faxtlx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_siglaric.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_indir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_cell.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_codfis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_citta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_cap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edLe_stato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.pnPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPage2.ResumeLayout(False)
        CType(Me.edLe_note2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsPage4.ResumeLayout(False)
        CType(Me.pnContatti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnContatti.ResumeLayout(False)
        CType(Me.pnContattiGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnContattiGrid.ResumeLayout(False)
        CType(Me.grOrga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvOrga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnContattiTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnContattiTop.ResumeLayout(False)
        Me.tabPage4.ResumeLayout(False)
        CType(Me.pnNoteLead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnNoteLead.ResumeLayout(False)
        CType(Me.edLe_notelead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
