Partial Class FRMCRAPLE
    Inherits FRM__CHIL

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdOk As NTSButton
    Public WithEvents edCodlead As NTSTextBoxNum
    Public WithEvents lbCodlead As NTSLabel
    Public WithEvents cmdAnnulla As NTSButton
    Public WithEvents lbXx_codlead As NTSLabel
    Public WithEvents pnPanel As NTSPanel

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    Public Overridable Sub InitializeComponent()
        Me.cmdOk = New SytaVan.NTSButton
        Me.edCodlead = New SytaVan.NTSTextBoxNum
        Me.lbCodlead = New SytaVan.NTSLabel
        Me.cmdAnnulla = New SytaVan.NTSButton
        Me.lbXx_codlead = New SytaVan.NTSLabel
        Me.pnPanel = New SytaVan.NTSPanel
        CType(Me.edCodlead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(493, 21)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(131, 22)
        Me.cmdOk.TabIndex = 8
        Me.cmdOk.Text = "&Conferma"
        '
        'edCodlead
        '
        Me.edCodlead.Cursor = System.Windows.Forms.Cursors.Default
        Me.edCodlead.EditValue = "0"
        Me.edCodlead.Location = New System.Drawing.Point(84, 9)
        Me.edCodlead.Name = "edCodlead"
        Me.edCodlead.NTSDbField = ""
        Me.edCodlead.NTSFormat = "0"
        Me.edCodlead.NTSForzaVisZoom = False
        Me.edCodlead.NTSOldValue = ""
        Me.edCodlead.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edCodlead.Properties.Appearance.Options.UseBackColor = True
        Me.edCodlead.Properties.Appearance.Options.UseTextOptions = True
        Me.edCodlead.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edCodlead.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edCodlead.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edCodlead.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edCodlead.Properties.MaxLength = 65536
        Me.edCodlead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edCodlead.Size = New System.Drawing.Size(89, 20)
        Me.edCodlead.TabIndex = 6
        '
        'lbCodlead
        '
        Me.lbCodlead.AutoSize = True
        Me.lbCodlead.BackColor = System.Drawing.Color.Transparent
        Me.lbCodlead.Location = New System.Drawing.Point(9, 12)
        Me.lbCodlead.Name = "lbCodlead"
        Me.lbCodlead.NTSDbField = ""
        Me.lbCodlead.Size = New System.Drawing.Size(65, 13)
        Me.lbCodlead.TabIndex = 9
        Me.lbCodlead.Text = "Codice Lead"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(493, 49)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(131, 22)
        Me.cmdAnnulla.TabIndex = 7
        Me.cmdAnnulla.Text = "&Annulla"
        '
        'lbXx_codlead
        '
        Me.lbXx_codlead.BackColor = System.Drawing.Color.Transparent
        Me.lbXx_codlead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbXx_codlead.Location = New System.Drawing.Point(179, 9)
        Me.lbXx_codlead.Name = "lbXx_codlead"
        Me.lbXx_codlead.NTSDbField = ""
        Me.lbXx_codlead.Size = New System.Drawing.Size(271, 20)
        Me.lbXx_codlead.TabIndex = 80
        '
        'pnPanel
        '
        Me.pnPanel.AllowDrop = True
        Me.pnPanel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPanel.Appearance.Options.UseBackColor = True
        Me.pnPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPanel.Controls.Add(Me.lbXx_codlead)
        Me.pnPanel.Controls.Add(Me.lbCodlead)
        Me.pnPanel.Controls.Add(Me.edCodlead)
        Me.pnPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPanel.Location = New System.Drawing.Point(12, 21)
        Me.pnPanel.Name = "pnPanel"
        Me.pnPanel.Size = New System.Drawing.Size(465, 37)
        Me.pnPanel.TabIndex = 81
        Me.pnPanel.Text = "NtsPanel1"
        '
        'FRMCRAPLE
        '
        Me.ClientSize = New System.Drawing.Size(643, 89)
        Me.Controls.Add(Me.pnPanel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRMCRAPLE"
        Me.Text = "SELEZIONE LEAD"
        CType(Me.edCodlead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPanel.ResumeLayout(False)
        Me.pnPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
