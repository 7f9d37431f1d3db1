<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNonArc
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNonArc))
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
        Me.AVendorBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New LorneZo.DataSet1()
        Me.txtNumPax = New System.Windows.Forms.TextBox()
        Me.lblCarrier = New System.Windows.Forms.Label()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.txtRecloc = New System.Windows.Forms.TextBox()
        Me.lblRecLoc = New System.Windows.Forms.Label()
        Me.txtTaxTtl = New System.Windows.Forms.TextBox()
        Me.txtBaseFare = New System.Windows.Forms.TextBox()
        Me.lblTaxes = New System.Windows.Forms.Label()
        Me.lblBaseFare = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.txtTotalFare = New System.Windows.Forms.TextBox()
        Me.txtComm = New System.Windows.Forms.TextBox()
        Me.lblComm = New System.Windows.Forms.Label()
        Me.cboPcnt = New System.Windows.Forms.ComboBox()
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
        Me.lblWhichAir = New System.Windows.Forms.Label()
        Me.cboWhichCon = New System.Windows.Forms.ComboBox()
        Me.lbSubmit = New System.Windows.Forms.Label()
        Me.cboSubmit = New System.Windows.Forms.ComboBox()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        Me.cbxNoRIA = New System.Windows.Forms.CheckBox()
        Me.cbxNoRII = New System.Windows.Forms.CheckBox()
        Me.lbAltRecLoc = New System.Windows.Forms.Label()
        Me.TT1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.AVendorBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TravelTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(245, 246)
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
        Me.btnBack.Location = New System.Drawing.Point(152, 246)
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
        Me.lblPayMethod.Location = New System.Drawing.Point(39, 144)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(87, 13)
        Me.lblPayMethod.TabIndex = 77
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(351, 160)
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
        Me.cboPayMethod.Location = New System.Drawing.Point(42, 160)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 14
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(348, 144)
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
        Me.txtCCType.Location = New System.Drawing.Point(184, 160)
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
        Me.lblCCtype.Location = New System.Drawing.Point(181, 144)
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
        Me.txtCCNum.Location = New System.Drawing.Point(237, 160)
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
        Me.lblCCNum.Location = New System.Drawing.Point(234, 144)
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
        Me.cboVendor.DataSource = Me.AVendorBindingSource1
        Me.cboVendor.DisplayMember = "Company"
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(82, 28)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(152, 21)
        Me.cboVendor.TabIndex = 0
        Me.cboVendor.ValueMember = "IID"
        '
        'AVendorBindingSource1
        '
        Me.AVendorBindingSource1.DataMember = "AVendor"
        Me.AVendorBindingSource1.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(288, 28)
        Me.txtNumPax.Name = "txtNumPax"
        Me.txtNumPax.Size = New System.Drawing.Size(23, 20)
        Me.txtNumPax.TabIndex = 1
        '
        'lblCarrier
        '
        Me.lblCarrier.AutoSize = True
        Me.lblCarrier.CausesValidation = False
        Me.lblCarrier.ForeColor = System.Drawing.Color.Red
        Me.lblCarrier.Location = New System.Drawing.Point(39, 32)
        Me.lblCarrier.Name = "lblCarrier"
        Me.lblCarrier.Size = New System.Drawing.Size(37, 13)
        Me.lblCarrier.TabIndex = 86
        Me.lblCarrier.Text = "Carrier"
        Me.lblCarrier.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(239, 32)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(43, 13)
        Me.lblNumPax.TabIndex = 85
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRecloc
        '
        Me.txtRecloc.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecloc.Location = New System.Drawing.Point(404, 28)
        Me.txtRecloc.MaxLength = 20
        Me.txtRecloc.Name = "txtRecloc"
        Me.txtRecloc.Size = New System.Drawing.Size(94, 20)
        Me.txtRecloc.TabIndex = 2
        Me.TT1.SetToolTip(Me.txtRecloc, "Record Locator, Tkt Number, or Conf. #")
        '
        'lblRecLoc
        '
        Me.lblRecLoc.AutoSize = True
        Me.lblRecLoc.CausesValidation = False
        Me.lblRecLoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecLoc.Location = New System.Drawing.Point(319, 22)
        Me.lblRecLoc.Name = "lblRecLoc"
        Me.lblRecLoc.Size = New System.Drawing.Size(81, 13)
        Me.lblRecLoc.TabIndex = 90
        Me.lblRecLoc.Tag = ""
        Me.lblRecLoc.Text = "Record Locator"
        Me.lblRecLoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTaxTtl
        '
        Me.txtTaxTtl.Location = New System.Drawing.Point(178, 56)
        Me.txtTaxTtl.Name = "txtTaxTtl"
        Me.txtTaxTtl.Size = New System.Drawing.Size(56, 20)
        Me.txtTaxTtl.TabIndex = 4
        '
        'txtBaseFare
        '
        Me.txtBaseFare.BackColor = System.Drawing.SystemColors.Window
        Me.txtBaseFare.Location = New System.Drawing.Point(295, 52)
        Me.txtBaseFare.Name = "txtBaseFare"
        Me.txtBaseFare.Size = New System.Drawing.Size(56, 20)
        Me.txtBaseFare.TabIndex = 5
        '
        'lblTaxes
        '
        Me.lblTaxes.AutoSize = True
        Me.lblTaxes.Location = New System.Drawing.Point(139, 58)
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Size = New System.Drawing.Size(36, 13)
        Me.lblTaxes.TabIndex = 92
        Me.lblTaxes.Text = "Taxes"
        '
        'lblBaseFare
        '
        Me.lblBaseFare.AutoSize = True
        Me.lblBaseFare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBaseFare.Location = New System.Drawing.Point(237, 59)
        Me.lblBaseFare.Name = "lblBaseFare"
        Me.lblBaseFare.Size = New System.Drawing.Size(55, 13)
        Me.lblBaseFare.TabIndex = 91
        Me.lblBaseFare.Text = "Base Fare"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.ForeColor = System.Drawing.Color.Red
        Me.lblTotal.Location = New System.Drawing.Point(21, 59)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(55, 13)
        Me.lblTotal.TabIndex = 95
        Me.lblTotal.Text = "Total Fare"
        '
        'txtTotalFare
        '
        Me.txtTotalFare.BackColor = System.Drawing.Color.LightYellow
        Me.txtTotalFare.Location = New System.Drawing.Point(82, 55)
        Me.txtTotalFare.Name = "txtTotalFare"
        Me.txtTotalFare.Size = New System.Drawing.Size(56, 20)
        Me.txtTotalFare.TabIndex = 3
        '
        'txtComm
        '
        Me.txtComm.Location = New System.Drawing.Point(446, 53)
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(52, 20)
        Me.txtComm.TabIndex = 7
        '
        'lblComm
        '
        Me.lblComm.AutoSize = True
        Me.lblComm.Location = New System.Drawing.Point(362, 55)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(36, 13)
        Me.lblComm.TabIndex = 97
        Me.lblComm.Text = "Comm"
        '
        'cboPcnt
        '
        Me.cboPcnt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPcnt.FormattingEnabled = True
        Me.cboPcnt.Items.AddRange(New Object() {"$", "%"})
        Me.cboPcnt.Location = New System.Drawing.Point(404, 52)
        Me.cboPcnt.Name = "cboPcnt"
        Me.cboPcnt.Size = New System.Drawing.Size(36, 21)
        Me.cboPcnt.TabIndex = 6
        '
        'txtPaid
        '
        Me.txtPaid.BackColor = System.Drawing.Color.LightYellow
        Me.txtPaid.Location = New System.Drawing.Point(82, 114)
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.Size = New System.Drawing.Size(56, 20)
        Me.txtPaid.TabIndex = 11
        '
        'lblPaid
        '
        Me.lblPaid.AutoSize = True
        Me.lblPaid.ForeColor = System.Drawing.Color.Red
        Me.lblPaid.Location = New System.Drawing.Point(9, 118)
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
        Me.dtpRcvDt.Location = New System.Drawing.Point(223, 114)
        Me.dtpRcvDt.Name = "dtpRcvDt"
        Me.dtpRcvDt.Size = New System.Drawing.Size(76, 20)
        Me.dtpRcvDt.TabIndex = 12
        '
        'lblPayDate
        '
        Me.lblPayDate.AutoSize = True
        Me.lblPayDate.ForeColor = System.Drawing.Color.Red
        Me.lblPayDate.Location = New System.Drawing.Point(144, 118)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(73, 13)
        Me.lblPayDate.TabIndex = 104
        Me.lblPayDate.Text = "Receive Date"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(356, 114)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 13
        '
        'lblGrp
        '
        Me.lblGrp.AutoSize = True
        Me.lblGrp.Location = New System.Drawing.Point(312, 118)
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
        Me.lblErr.Location = New System.Drawing.Point(77, 226)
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
        Me.cboTT.Location = New System.Drawing.Point(82, 83)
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
        Me.lblTT.Location = New System.Drawing.Point(12, 87)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(64, 13)
        Me.lblTT.TabIndex = 115
        Me.lblTT.Text = "Travel Type"
        Me.lblTT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWhichAir
        '
        Me.lblWhichAir.AutoSize = True
        Me.lblWhichAir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWhichAir.Location = New System.Drawing.Point(408, 88)
        Me.lblWhichAir.Name = "lblWhichAir"
        Me.lblWhichAir.Size = New System.Drawing.Size(112, 13)
        Me.lblWhichAir.TabIndex = 114
        Me.lblWhichAir.Text = "Non ARC Air this PNR"
        Me.lblWhichAir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWhichCon
        '
        Me.cboWhichCon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWhichCon.FormattingEnabled = True
        Me.cboWhichCon.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th"})
        Me.cboWhichCon.Location = New System.Drawing.Point(356, 84)
        Me.cboWhichCon.Name = "cboWhichCon"
        Me.cboWhichCon.Size = New System.Drawing.Size(44, 21)
        Me.cboWhichCon.TabIndex = 10
        Me.TT1.SetToolTip(Me.cboWhichCon, "For Multiple Accounting lines in one PNR")
        '
        'lbSubmit
        '
        Me.lbSubmit.AutoSize = True
        Me.lbSubmit.CausesValidation = False
        Me.lbSubmit.ForeColor = System.Drawing.Color.Red
        Me.lbSubmit.Location = New System.Drawing.Point(180, 87)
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
        Me.cboSubmit.Location = New System.Drawing.Point(240, 84)
        Me.cboSubmit.Name = "cboSubmit"
        Me.cboSubmit.Size = New System.Drawing.Size(84, 21)
        Me.cboSubmit.TabIndex = 9
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(83, 196)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 20
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'cbxNoRIA
        '
        Me.cbxNoRIA.AutoSize = True
        Me.cbxNoRIA.Location = New System.Drawing.Point(249, 196)
        Me.cbxNoRIA.Name = "cbxNoRIA"
        Me.cbxNoRIA.Size = New System.Drawing.Size(84, 17)
        Me.cbxNoRIA.TabIndex = 21
        Me.cbxNoRIA.Text = "No RI&A Line"
        Me.TT1.SetToolTip(Me.cbxNoRIA, "Omit RIA line (EMD's)")
        Me.cbxNoRIA.UseVisualStyleBackColor = True
        '
        'cbxNoRII
        '
        Me.cbxNoRII.AutoSize = True
        Me.cbxNoRII.Location = New System.Drawing.Point(361, 196)
        Me.cbxNoRII.Name = "cbxNoRII"
        Me.cbxNoRII.Size = New System.Drawing.Size(80, 17)
        Me.cbxNoRII.TabIndex = 22
        Me.cbxNoRII.Text = "No RI&I Line"
        Me.TT1.SetToolTip(Me.cbxNoRII, "Omit RII line (EMD's)")
        Me.cbxNoRII.UseVisualStyleBackColor = True
        '
        'lbAltRecLoc
        '
        Me.lbAltRecLoc.AutoSize = True
        Me.lbAltRecLoc.CausesValidation = False
        Me.lbAltRecLoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbAltRecLoc.Location = New System.Drawing.Point(341, 35)
        Me.lbAltRecLoc.Name = "lbAltRecLoc"
        Me.lbAltRecLoc.Size = New System.Drawing.Size(57, 13)
        Me.lbAltRecLoc.TabIndex = 117
        Me.lbAltRecLoc.Tag = ""
        Me.lbAltRecLoc.Text = "(or Conf #)"
        Me.lbAltRecLoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmNonArc
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(524, 282)
        Me.Controls.Add(Me.lbAltRecLoc)
        Me.Controls.Add(Me.cbxNoRII)
        Me.Controls.Add(Me.cbxNoRIA)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.cboSubmit)
        Me.Controls.Add(Me.lbSubmit)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.lblWhichAir)
        Me.Controls.Add(Me.cboWhichCon)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.lblGrp)
        Me.Controls.Add(Me.dtpRcvDt)
        Me.Controls.Add(Me.lblPayDate)
        Me.Controls.Add(Me.txtPaid)
        Me.Controls.Add(Me.lblPaid)
        Me.Controls.Add(Me.cboPcnt)
        Me.Controls.Add(Me.txtComm)
        Me.Controls.Add(Me.lblComm)
        Me.Controls.Add(Me.txtTotalFare)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.txtTaxTtl)
        Me.Controls.Add(Me.txtBaseFare)
        Me.Controls.Add(Me.lblTaxes)
        Me.Controls.Add(Me.lblBaseFare)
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
        Me.Name = "frmNonArc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Non ARC Air"
        CType(Me.AVendorBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TravelTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AVendorBindingSource1.Sort = "Company"
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents txtTaxTtl As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseFare As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxes As System.Windows.Forms.Label
    Friend WithEvents lblBaseFare As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotalFare As System.Windows.Forms.TextBox
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents lblComm As System.Windows.Forms.Label
    Friend WithEvents cboPcnt As System.Windows.Forms.ComboBox
    Friend WithEvents txtPaid As System.Windows.Forms.TextBox
    Friend WithEvents lblPaid As System.Windows.Forms.Label
    Friend WithEvents dtpRcvDt As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPayDate As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents lblGrp As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents DataSet11 As LorneZo.DataSet1
    Friend WithEvents AVendorBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents lblWhichAir As System.Windows.Forms.Label
    Friend WithEvents cboWhichCon As System.Windows.Forms.ComboBox
    Friend WithEvents lbSubmit As System.Windows.Forms.Label
    Friend WithEvents cboSubmit As System.Windows.Forms.ComboBox
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox
    Friend WithEvents TravelTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cbxNoRIA As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoRII As System.Windows.Forms.CheckBox
    Friend WithEvents lbAltRecLoc As System.Windows.Forms.Label
    Friend WithEvents TT1 As System.Windows.Forms.ToolTip
End Class
