<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeeMCO
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeeMCO))
        Me.dtpMCO = New System.Windows.Forms.DateTimePicker
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.txtFeeAmt = New System.Windows.Forms.TextBox
        Me.lblFeeAmt = New System.Windows.Forms.Label
        Me.lblMcoDate = New System.Windows.Forms.Label
        Me.lblFeeDesc = New System.Windows.Forms.Label
        Me.cboFeeDesc = New System.Windows.Forms.ComboBox
        Me.lblErr = New System.Windows.Forms.Label
        Me.lblTT = New System.Windows.Forms.Label
        Me.cboTT = New System.Windows.Forms.ComboBox
        Me.TvlTypeBindingSrc = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1
        Me.lbTtlExplain = New System.Windows.Forms.Label
        Me.cboPsgrAssoc = New System.Windows.Forms.ComboBox
        Me.lpPsgrAssoc = New System.Windows.Forms.Label
        Me.lbOpt = New System.Windows.Forms.Label
        CType(Me.TvlTypeBindingSrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpMCO
        '
        Me.dtpMCO.BackColor = System.Drawing.Color.LightYellow
        Me.dtpMCO.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpMCO.CustomFormat = "ddMMM"
        Me.dtpMCO.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMCO.Location = New System.Drawing.Point(138, 12)
        Me.dtpMCO.Name = "dtpMCO"
        Me.dtpMCO.Size = New System.Drawing.Size(63, 20)
        Me.dtpMCO.TabIndex = 5
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(138, 151)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "&Previous"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(238, 151)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "&Next"
        '
        'txtFeeAmt
        '
        Me.txtFeeAmt.BackColor = System.Drawing.Color.LightYellow
        Me.txtFeeAmt.Location = New System.Drawing.Point(138, 46)
        Me.txtFeeAmt.Name = "txtFeeAmt"
        Me.txtFeeAmt.Size = New System.Drawing.Size(72, 20)
        Me.txtFeeAmt.TabIndex = 0
        '
        'lblFeeAmt
        '
        Me.lblFeeAmt.AutoSize = True
        Me.lblFeeAmt.ForeColor = System.Drawing.Color.Red
        Me.lblFeeAmt.Location = New System.Drawing.Point(61, 50)
        Me.lblFeeAmt.Name = "lblFeeAmt"
        Me.lblFeeAmt.Size = New System.Drawing.Size(64, 13)
        Me.lblFeeAmt.TabIndex = 8
        Me.lblFeeAmt.Tag = ""
        Me.lblFeeAmt.Text = "Fee Amount"
        Me.lblFeeAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMcoDate
        '
        Me.lblMcoDate.AutoSize = True
        Me.lblMcoDate.ForeColor = System.Drawing.Color.Red
        Me.lblMcoDate.Location = New System.Drawing.Point(68, 16)
        Me.lblMcoDate.Name = "lblMcoDate"
        Me.lblMcoDate.Size = New System.Drawing.Size(57, 13)
        Me.lblMcoDate.TabIndex = 7
        Me.lblMcoDate.Tag = ""
        Me.lblMcoDate.Text = "MCO Date"
        Me.lblMcoDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFeeDesc
        '
        Me.lblFeeDesc.AutoSize = True
        Me.lblFeeDesc.ForeColor = System.Drawing.Color.Red
        Me.lblFeeDesc.Location = New System.Drawing.Point(44, 84)
        Me.lblFeeDesc.Name = "lblFeeDesc"
        Me.lblFeeDesc.Size = New System.Drawing.Size(81, 13)
        Me.lblFeeDesc.TabIndex = 9
        Me.lblFeeDesc.Tag = ""
        Me.lblFeeDesc.Text = "Fee Description"
        Me.lblFeeDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFeeDesc
        '
        Me.cboFeeDesc.BackColor = System.Drawing.Color.LightYellow
        Me.cboFeeDesc.FormattingEnabled = True
        Me.cboFeeDesc.Items.AddRange(New Object() {"Service Fee", "Administrative Fee", "Managment Fee", "Ticketing Fee"})
        Me.cboFeeDesc.Location = New System.Drawing.Point(138, 80)
        Me.cboFeeDesc.Name = "cboFeeDesc"
        Me.cboFeeDesc.Size = New System.Drawing.Size(245, 21)
        Me.cboFeeDesc.TabIndex = 1
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(96, 191)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(13, 13)
        Me.lblErr.TabIndex = 10
        Me.lblErr.Text = ".."
        '
        'lblTT
        '
        Me.lblTT.AutoSize = True
        Me.lblTT.ForeColor = System.Drawing.Color.Red
        Me.lblTT.Location = New System.Drawing.Point(76, 119)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(49, 13)
        Me.lblTT.TabIndex = 12
        Me.lblTT.Tag = ""
        Me.lblTT.Text = "Tvl Type"
        Me.lblTT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTT
        '
        Me.cboTT.BackColor = System.Drawing.Color.LightYellow
        Me.cboTT.DataSource = Me.TvlTypeBindingSrc
        Me.cboTT.DisplayMember = "TvlType"
        Me.cboTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTT.FormattingEnabled = True
        Me.cboTT.Location = New System.Drawing.Point(138, 115)
        Me.cboTT.Name = "cboTT"
        Me.cboTT.Size = New System.Drawing.Size(100, 21)
        Me.cboTT.TabIndex = 2
        Me.cboTT.ValueMember = "TvlNum"
        '
        'TvlTypeBindingSrc
        '
        Me.TvlTypeBindingSrc.DataMember = "TravelTypes"
        Me.TvlTypeBindingSrc.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lbTtlExplain
        '
        Me.lbTtlExplain.AutoSize = True
        Me.lbTtlExplain.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbTtlExplain.Location = New System.Drawing.Point(216, 49)
        Me.lbTtlExplain.Name = "lbTtlExplain"
        Me.lbTtlExplain.Size = New System.Drawing.Size(93, 13)
        Me.lbTtlExplain.TabIndex = 13
        Me.lbTtlExplain.Tag = ""
        Me.lbTtlExplain.Text = "(Total for all psgrs)"
        Me.lbTtlExplain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPsgrAssoc
        '
        Me.cboPsgrAssoc.BackColor = System.Drawing.SystemColors.Window
        Me.cboPsgrAssoc.CausesValidation = False
        Me.cboPsgrAssoc.FormattingEnabled = True
        Me.cboPsgrAssoc.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPsgrAssoc.Location = New System.Drawing.Point(336, 12)
        Me.cboPsgrAssoc.Name = "cboPsgrAssoc"
        Me.cboPsgrAssoc.Size = New System.Drawing.Size(37, 21)
        Me.cboPsgrAssoc.TabIndex = 6
        '
        'lpPsgrAssoc
        '
        Me.lpPsgrAssoc.AutoSize = True
        Me.lpPsgrAssoc.CausesValidation = False
        Me.lpPsgrAssoc.Location = New System.Drawing.Point(255, 16)
        Me.lpPsgrAssoc.Name = "lpPsgrAssoc"
        Me.lpPsgrAssoc.Size = New System.Drawing.Size(75, 13)
        Me.lpPsgrAssoc.TabIndex = 57
        Me.lpPsgrAssoc.Text = "Psgr Assoc /P"
        '
        'lbOpt
        '
        Me.lbOpt.AutoSize = True
        Me.lbOpt.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbOpt.Location = New System.Drawing.Point(381, 16)
        Me.lbOpt.Name = "lbOpt"
        Me.lbOpt.Size = New System.Drawing.Size(52, 13)
        Me.lbOpt.TabIndex = 59
        Me.lbOpt.Tag = ""
        Me.lbOpt.Text = "(Optional)"
        Me.lbOpt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmFeeMCO
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(452, 233)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbOpt)
        Me.Controls.Add(Me.cboPsgrAssoc)
        Me.Controls.Add(Me.lpPsgrAssoc)
        Me.Controls.Add(Me.lbTtlExplain)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboFeeDesc)
        Me.Controls.Add(Me.lblFeeDesc)
        Me.Controls.Add(Me.lblMcoDate)
        Me.Controls.Add(Me.lblFeeAmt)
        Me.Controls.Add(Me.txtFeeAmt)
        Me.Controls.Add(Me.dtpMCO)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFeeMCO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ARC Service Fee"
        CType(Me.TvlTypeBindingSrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpMCO As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents txtFeeAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblFeeAmt As System.Windows.Forms.Label
    Friend WithEvents lblMcoDate As System.Windows.Forms.Label
    Friend WithEvents lblFeeDesc As System.Windows.Forms.Label
    Friend WithEvents cboFeeDesc As System.Windows.Forms.ComboBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents TvlTypeBindingSrc As System.Windows.Forms.BindingSource
    Friend WithEvents lbTtlExplain As System.Windows.Forms.Label
    Friend WithEvents cboPsgrAssoc As System.Windows.Forms.ComboBox
    Friend WithEvents lpPsgrAssoc As System.Windows.Forms.Label
    Friend WithEvents lbOpt As System.Windows.Forms.Label
End Class
