<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAncillary
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents txtCCType As System.Windows.Forms.TextBox
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents cboVendor As System.Windows.Forms.ComboBox
    Friend WithEvents txtNumPax As System.Windows.Forms.TextBox
    Friend WithEvents lblCarrier As System.Windows.Forms.Label
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents txtRecloc As System.Windows.Forms.TextBox
    Friend WithEvents lblRecLoc As System.Windows.Forms.Label
    Friend WithEvents txtPaid As System.Windows.Forms.TextBox
    Friend WithEvents lblPaid As System.Windows.Forms.Label
    Friend WithEvents dtpRcvDt As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPayDate As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents lblGrp As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents DataSet11 As DataSet1
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents lbSubmit As System.Windows.Forms.Label
    Friend WithEvents cboSubmit As System.Windows.Forms.ComboBox
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox
    Friend WithEvents TravelTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbType As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents AllVendorsDataSet As LorneZo.NewDataSet
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAncillary))
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtCCExp = New System.Windows.Forms.TextBox()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblCCExp = New System.Windows.Forms.Label()
        Me.txtCCType = New System.Windows.Forms.TextBox()
        Me.lblCCtype = New System.Windows.Forms.Label()
        Me.txtCCNum = New System.Windows.Forms.TextBox()
        Me.lblCCNum = New System.Windows.Forms.Label()
        Me.cboVendor = New System.Windows.Forms.ComboBox()
        Me.DataSet11 = New LorneZo.DataSet1()
        Me.txtNumPax = New System.Windows.Forms.TextBox()
        Me.lblCarrier = New System.Windows.Forms.Label()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.txtRecloc = New System.Windows.Forms.TextBox()
        Me.lblRecLoc = New System.Windows.Forms.Label()
        Me.txtPaid = New System.Windows.Forms.TextBox()
        Me.lblPaid = New System.Windows.Forms.Label()
        Me.dtpRcvDt = New System.Windows.Forms.DateTimePicker()
        Me.lblPayDate = New System.Windows.Forms.Label()
        Me.cboGroup = New System.Windows.Forms.ComboBox()
        Me.lblGrp = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.cboTT = New System.Windows.Forms.ComboBox()
        Me.TravelTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTT = New System.Windows.Forms.Label()
        Me.lbSubmit = New System.Windows.Forms.Label()
        Me.cboSubmit = New System.Windows.Forms.ComboBox()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        Me.lbType = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.AllVendorsDataSet = New LorneZo.NewDataSet()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TravelTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllVendorsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 214)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 18
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(155, 214)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 19
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblPayMethod
        '
        Me.lblPayMethod.AutoSize = True
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(42, 112)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(87, 13)
        Me.lblPayMethod.TabIndex = 77
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(354, 128)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 17
        Me.txtCCExp.Tag = "fopboxes"
        Me.txtCCExp.Visible = False
        '
        'cboPayMethod
        '
        Me.cboPayMethod.AutoCompleteCustomSource.AddRange(New String() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.FormattingEnabled = True
        Me.cboPayMethod.Items.AddRange(New Object() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.Location = New System.Drawing.Point(45, 128)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 14
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(351, 112)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(51, 13)
        Me.lblCCExp.TabIndex = 76
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'txtCCType
        '
        Me.txtCCType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCCType.Location = New System.Drawing.Point(187, 128)
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 15
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.AutoSize = True
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(184, 112)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(48, 13)
        Me.lblCCtype.TabIndex = 74
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(240, 128)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 16
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.AutoSize = True
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(237, 112)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(61, 13)
        Me.lblCCNum.TabIndex = 75
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'cboVendor
        '
        Me.cboVendor.DisplayMember = "IID"
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(91, 45)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(98, 21)
        Me.cboVendor.TabIndex = 0
        Me.cboVendor.ValueMember = "IID"
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(262, 45)
        Me.txtNumPax.Name = "txtNumPax"
        Me.txtNumPax.Size = New System.Drawing.Size(23, 20)
        Me.txtNumPax.TabIndex = 1
        '
        'lblCarrier
        '
        Me.lblCarrier.AutoSize = True
        Me.lblCarrier.CausesValidation = False
        Me.lblCarrier.ForeColor = System.Drawing.Color.Red
        Me.lblCarrier.Location = New System.Drawing.Point(48, 49)
        Me.lblCarrier.Name = "lblCarrier"
        Me.lblCarrier.Size = New System.Drawing.Size(41, 13)
        Me.lblCarrier.TabIndex = 86
        Me.lblCarrier.Text = "Vendor"
        Me.lblCarrier.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(213, 48)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(43, 13)
        Me.lblNumPax.TabIndex = 85
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRecloc
        '
        Me.txtRecloc.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecloc.Location = New System.Drawing.Point(413, 45)
        Me.txtRecloc.MaxLength = 20
        Me.txtRecloc.Name = "txtRecloc"
        Me.txtRecloc.Size = New System.Drawing.Size(63, 20)
        Me.txtRecloc.TabIndex = 2
        '
        'lblRecLoc
        '
        Me.lblRecLoc.AutoSize = True
        Me.lblRecLoc.CausesValidation = False
        Me.lblRecLoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecLoc.Location = New System.Drawing.Point(326, 49)
        Me.lblRecLoc.Name = "lblRecLoc"
        Me.lblRecLoc.Size = New System.Drawing.Size(81, 13)
        Me.lblRecLoc.TabIndex = 90
        Me.lblRecLoc.Tag = ""
        Me.lblRecLoc.Text = "Record Locator"
        Me.lblRecLoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPaid
        '
        Me.txtPaid.BackColor = System.Drawing.Color.LightYellow
        Me.txtPaid.Location = New System.Drawing.Point(85, 82)
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.Size = New System.Drawing.Size(56, 20)
        Me.txtPaid.TabIndex = 11
        '
        'lblPaid
        '
        Me.lblPaid.AutoSize = True
        Me.lblPaid.ForeColor = System.Drawing.Color.Red
        Me.lblPaid.Location = New System.Drawing.Point(12, 86)
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.Size = New System.Drawing.Size(67, 13)
        Me.lblPaid.TabIndex = 101
        Me.lblPaid.Text = "Amount Paid"
        '
        'dtpRcvDt
        '
        Me.dtpRcvDt.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRcvDt.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRcvDt.CustomFormat = "MM/dd/yy"
        Me.dtpRcvDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRcvDt.Location = New System.Drawing.Point(226, 82)
        Me.dtpRcvDt.Name = "dtpRcvDt"
        Me.dtpRcvDt.Size = New System.Drawing.Size(76, 20)
        Me.dtpRcvDt.TabIndex = 12
        '
        'lblPayDate
        '
        Me.lblPayDate.AutoSize = True
        Me.lblPayDate.ForeColor = System.Drawing.Color.Red
        Me.lblPayDate.Location = New System.Drawing.Point(147, 86)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(73, 13)
        Me.lblPayDate.TabIndex = 104
        Me.lblPayDate.Text = "Receive Date"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(359, 82)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 13
        '
        'lblGrp
        '
        Me.lblGrp.AutoSize = True
        Me.lblGrp.Location = New System.Drawing.Point(315, 86)
        Me.lblGrp.Name = "lblGrp"
        Me.lblGrp.Size = New System.Drawing.Size(36, 13)
        Me.lblGrp.TabIndex = 106
        Me.lblGrp.Tag = ""
        Me.lblGrp.Text = "Group"
        Me.lblGrp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(80, 194)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(15, 13)
        Me.lblErr.TabIndex = 107
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboTT
        '
        Me.cboTT.DataSource = Me.TravelTypesBindingSource
        Me.cboTT.DisplayMember = "TvlType"
        Me.cboTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTT.FormattingEnabled = True
        Me.cboTT.Location = New System.Drawing.Point(283, 17)
        Me.cboTT.Name = "cboTT"
        Me.cboTT.Size = New System.Drawing.Size(94, 21)
        Me.cboTT.TabIndex = 8
        Me.cboTT.ValueMember = "TvlNum"
        '
        'TravelTypesBindingSource
        '
        Me.TravelTypesBindingSource.DataMember = "TravelTypes"
        Me.TravelTypesBindingSource.DataSource = Me.DataSet11
        '
        'lblTT
        '
        Me.lblTT.AutoSize = True
        Me.lblTT.CausesValidation = False
        Me.lblTT.ForeColor = System.Drawing.Color.Red
        Me.lblTT.Location = New System.Drawing.Point(213, 21)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(64, 13)
        Me.lblTT.TabIndex = 115
        Me.lblTT.Text = "Travel Type"
        Me.lblTT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSubmit
        '
        Me.lbSubmit.AutoSize = True
        Me.lbSubmit.CausesValidation = False
        Me.lbSubmit.ForeColor = System.Drawing.Color.Red
        Me.lbSubmit.Location = New System.Drawing.Point(383, 21)
        Me.lbSubmit.Name = "lbSubmit"
        Me.lbSubmit.Size = New System.Drawing.Size(55, 13)
        Me.lbSubmit.TabIndex = 116
        Me.lbSubmit.Text = "Submit To"
        Me.lbSubmit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboSubmit
        '
        Me.cboSubmit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSubmit.FormattingEnabled = True
        Me.cboSubmit.Items.AddRange(New Object() {"Supplier", "CommTrack", "Arc"})
        Me.cboSubmit.Location = New System.Drawing.Point(443, 18)
        Me.cboSubmit.Name = "cboSubmit"
        Me.cboSubmit.Size = New System.Drawing.Size(84, 21)
        Me.cboSubmit.TabIndex = 9
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(45, 164)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 117
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'lbType
        '
        Me.lbType.AutoSize = True
        Me.lbType.CausesValidation = False
        Me.lbType.ForeColor = System.Drawing.Color.Red
        Me.lbType.Location = New System.Drawing.Point(12, 20)
        Me.lbType.Name = "lbType"
        Me.lbType.Size = New System.Drawing.Size(70, 13)
        Me.lbType.TabIndex = 118
        Me.lbType.Text = "Service Type"
        Me.lbType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboType
        '
        Me.cboType.DisplayMember = "TvlNum"
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"", "Seat", "Baggage", "Preferred Checkin"})
        Me.cboType.Location = New System.Drawing.Point(91, 18)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(116, 21)
        Me.cboType.TabIndex = 119
        Me.cboType.Text = "Seat"
        Me.cboType.ValueMember = "TvlNum"
        '
        'AllVendorsDataSet
        '
        Me.AllVendorsDataSet.DataSetName = "NewDataSet"
        Me.AllVendorsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataSource = Me.AllVendorsDataSet
        Me.VendorBindingSource.Position = 0
        '
        'frmAncillary
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(596, 270)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.lbType)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.cboSubmit)
        Me.Controls.Add(Me.lbSubmit)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.lblGrp)
        Me.Controls.Add(Me.dtpRcvDt)
        Me.Controls.Add(Me.lblPayDate)
        Me.Controls.Add(Me.txtPaid)
        Me.Controls.Add(Me.lblPaid)
        Me.Controls.Add(Me.txtRecloc)
        Me.Controls.Add(Me.lblRecLoc)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.txtNumPax)
        Me.Controls.Add(Me.lblCarrier)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.lblPayMethod)
        Me.Controls.Add(Me.txtCCExp)
        Me.Controls.Add(Me.cboPayMethod)
        Me.Controls.Add(Me.lblCCExp)
        Me.Controls.Add(Me.txtCCType)
        Me.Controls.Add(Me.lblCCtype)
        Me.Controls.Add(Me.txtCCNum)
        Me.Controls.Add(Me.lblCCNum)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnBack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAncillary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ancillary Services"
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TravelTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllVendorsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
