<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsolidator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsolidator))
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
        Me.ConBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New LorneZo.DataSet1()
        Me.txtNumPax = New System.Windows.Forms.TextBox()
        Me.lblVendor = New System.Windows.Forms.Label()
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
        Me.lblWhichCon = New System.Windows.Forms.Label()
        Me.cboWhichCon = New System.Windows.Forms.ComboBox()
        Me.cboTT = New System.Windows.Forms.ComboBox()
        Me.ttBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTT = New System.Windows.Forms.Label()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        Me.lblSubmitTo = New System.Windows.Forms.Label()
        Me.cboSubmit = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.ConBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ttBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(253, 259)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 18
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(160, 259)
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
        Me.lblPayMethod.Location = New System.Drawing.Point(17, 166)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(87, 13)
        Me.lblPayMethod.TabIndex = 77
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(329, 182)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 16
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
        Me.cboPayMethod.Location = New System.Drawing.Point(20, 182)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 13
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(326, 166)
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
        Me.txtCCType.Location = New System.Drawing.Point(162, 182)
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 14
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.AutoSize = True
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(159, 166)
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
        Me.txtCCNum.Location = New System.Drawing.Point(215, 182)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 15
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.AutoSize = True
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(212, 166)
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
        Me.cboVendor.DataSource = Me.ConBindingSource
        Me.cboVendor.DisplayMember = "Company"
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(87, 28)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(152, 21)
        Me.cboVendor.TabIndex = 0
        Me.cboVendor.ValueMember = "IID"
        '
        'ConBindingSource
        '
        Me.ConBindingSource.DataMember = "ConVend"
        Me.ConBindingSource.DataSource = Me.DataSet11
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
        'lblVendor
        '
        Me.lblVendor.AutoSize = True
        Me.lblVendor.CausesValidation = False
        Me.lblVendor.ForeColor = System.Drawing.Color.Red
        Me.lblVendor.Location = New System.Drawing.Point(40, 32)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(41, 13)
        Me.lblVendor.TabIndex = 86
        Me.lblVendor.Text = "Vendor"
        Me.lblVendor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.txtRecloc.Location = New System.Drawing.Point(417, 29)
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
        Me.lblRecLoc.Location = New System.Drawing.Point(326, 31)
        Me.lblRecLoc.Name = "lblRecLoc"
        Me.lblRecLoc.Size = New System.Drawing.Size(81, 13)
        Me.lblRecLoc.TabIndex = 90
        Me.lblRecLoc.Tag = ""
        Me.lblRecLoc.Text = "Record Locator"
        Me.lblRecLoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTaxTtl
        '
        Me.txtTaxTtl.Location = New System.Drawing.Point(179, 64)
        Me.txtTaxTtl.Name = "txtTaxTtl"
        Me.txtTaxTtl.Size = New System.Drawing.Size(56, 20)
        Me.txtTaxTtl.TabIndex = 4
        '
        'txtBaseFare
        '
        Me.txtBaseFare.BackColor = System.Drawing.SystemColors.Window
        Me.txtBaseFare.Location = New System.Drawing.Point(297, 64)
        Me.txtBaseFare.Name = "txtBaseFare"
        Me.txtBaseFare.Size = New System.Drawing.Size(56, 20)
        Me.txtBaseFare.TabIndex = 5
        '
        'lblTaxes
        '
        Me.lblTaxes.AutoSize = True
        Me.lblTaxes.Location = New System.Drawing.Point(145, 67)
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Size = New System.Drawing.Size(36, 13)
        Me.lblTaxes.TabIndex = 92
        Me.lblTaxes.Text = "Taxes"
        '
        'lblBaseFare
        '
        Me.lblBaseFare.AutoSize = True
        Me.lblBaseFare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBaseFare.Location = New System.Drawing.Point(241, 68)
        Me.lblBaseFare.Name = "lblBaseFare"
        Me.lblBaseFare.Size = New System.Drawing.Size(55, 13)
        Me.lblBaseFare.TabIndex = 91
        Me.lblBaseFare.Text = "Base Fare"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.ForeColor = System.Drawing.Color.Red
        Me.lblTotal.Location = New System.Drawing.Point(26, 68)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(55, 13)
        Me.lblTotal.TabIndex = 95
        Me.lblTotal.Text = "Total Fare"
        '
        'txtTotalFare
        '
        Me.txtTotalFare.BackColor = System.Drawing.Color.LightYellow
        Me.txtTotalFare.Location = New System.Drawing.Point(87, 64)
        Me.txtTotalFare.Name = "txtTotalFare"
        Me.txtTotalFare.Size = New System.Drawing.Size(56, 20)
        Me.txtTotalFare.TabIndex = 3
        '
        'txtComm
        '
        Me.txtComm.Location = New System.Drawing.Point(459, 64)
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(56, 20)
        Me.txtComm.TabIndex = 7
        '
        'lblComm
        '
        Me.lblComm.AutoSize = True
        Me.lblComm.Location = New System.Drawing.Point(354, 67)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(60, 13)
        Me.lblComm.TabIndex = 97
        Me.lblComm.Text = "Commisson"
        '
        'cboPcnt
        '
        Me.cboPcnt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPcnt.FormattingEnabled = True
        Me.cboPcnt.Items.AddRange(New Object() {"$", "%"})
        Me.cboPcnt.Location = New System.Drawing.Point(417, 64)
        Me.cboPcnt.Name = "cboPcnt"
        Me.cboPcnt.Size = New System.Drawing.Size(36, 21)
        Me.cboPcnt.TabIndex = 6
        '
        'txtPaid
        '
        Me.txtPaid.BackColor = System.Drawing.Color.LightYellow
        Me.txtPaid.Location = New System.Drawing.Point(87, 130)
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.Size = New System.Drawing.Size(56, 20)
        Me.txtPaid.TabIndex = 10
        '
        'lblPaid
        '
        Me.lblPaid.AutoSize = True
        Me.lblPaid.ForeColor = System.Drawing.Color.Red
        Me.lblPaid.Location = New System.Drawing.Point(10, 134)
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
        Me.dtpRcvDt.Location = New System.Drawing.Point(224, 130)
        Me.dtpRcvDt.Name = "dtpRcvDt"
        Me.dtpRcvDt.Size = New System.Drawing.Size(76, 20)
        Me.dtpRcvDt.TabIndex = 11
        '
        'lblPayDate
        '
        Me.lblPayDate.AutoSize = True
        Me.lblPayDate.ForeColor = System.Drawing.Color.Red
        Me.lblPayDate.Location = New System.Drawing.Point(145, 134)
        Me.lblPayDate.Name = "lblPayDate"
        Me.lblPayDate.Size = New System.Drawing.Size(73, 13)
        Me.lblPayDate.TabIndex = 104
        Me.lblPayDate.Text = "Receive Date"
        Me.lblPayDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(357, 130)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 12
        '
        'lblGrp
        '
        Me.lblGrp.AutoSize = True
        Me.lblGrp.Location = New System.Drawing.Point(317, 134)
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
        Me.lblErr.Location = New System.Drawing.Point(84, 241)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(15, 13)
        Me.lblErr.TabIndex = 20
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWhichCon
        '
        Me.lblWhichCon.AutoSize = True
        Me.lblWhichCon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWhichCon.Location = New System.Drawing.Point(359, 97)
        Me.lblWhichCon.Name = "lblWhichCon"
        Me.lblWhichCon.Size = New System.Drawing.Size(110, 13)
        Me.lblWhichCon.TabIndex = 109
        Me.lblWhichCon.Text = "Consolidator this PNR"
        Me.lblWhichCon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWhichCon
        '
        Me.cboWhichCon.FormattingEnabled = True
        Me.cboWhichCon.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th"})
        Me.cboWhichCon.Location = New System.Drawing.Point(297, 93)
        Me.cboWhichCon.Name = "cboWhichCon"
        Me.cboWhichCon.Size = New System.Drawing.Size(48, 21)
        Me.cboWhichCon.TabIndex = 9
        Me.cboWhichCon.Text = "1st"
        '
        'cboTT
        '
        Me.cboTT.DataSource = Me.ttBindingSource
        Me.cboTT.DisplayMember = "TvlType"
        Me.cboTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTT.FormattingEnabled = True
        Me.cboTT.Location = New System.Drawing.Point(87, 93)
        Me.cboTT.Name = "cboTT"
        Me.cboTT.Size = New System.Drawing.Size(94, 21)
        Me.cboTT.TabIndex = 8
        Me.cboTT.ValueMember = "TvlNum"
        '
        'ttBindingSource
        '
        Me.ttBindingSource.DataMember = "TravelTypes"
        Me.ttBindingSource.DataSource = Me.DataSet11
        '
        'lblTT
        '
        Me.lblTT.AutoSize = True
        Me.lblTT.CausesValidation = False
        Me.lblTT.ForeColor = System.Drawing.Color.Red
        Me.lblTT.Location = New System.Drawing.Point(17, 97)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(64, 13)
        Me.lblTT.TabIndex = 111
        Me.lblTT.Text = "Travel Type"
        Me.lblTT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(20, 209)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 17
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'lblSubmitTo
        '
        Me.lblSubmitTo.AutoSize = True
        Me.lblSubmitTo.Location = New System.Drawing.Point(194, 210)
        Me.lblSubmitTo.Name = "lblSubmitTo"
        Me.lblSubmitTo.Size = New System.Drawing.Size(98, 13)
        Me.lblSubmitTo.TabIndex = 112
        Me.lblSubmitTo.Text = "Override Submit To"
        '
        'cboSubmit
        '
        Me.cboSubmit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSubmit.FormattingEnabled = True
        Me.cboSubmit.Items.AddRange(New Object() {"", "Supplier", "Comm Track"})
        Me.cboSubmit.Location = New System.Drawing.Point(298, 207)
        Me.cboSubmit.Name = "cboSubmit"
        Me.cboSubmit.Size = New System.Drawing.Size(62, 21)
        Me.cboSubmit.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(212, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "(Optional)"
        '
        'frmConsolidator
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(540, 314)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboSubmit)
        Me.Controls.Add(Me.lblSubmitTo)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.lblWhichCon)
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
        Me.Controls.Add(Me.lblVendor)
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
        Me.Name = "frmConsolidator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consolidator Air"
        CType(Me.ConBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ttBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConBindingSource.Sort = "Company"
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
    Friend WithEvents lblVendor As System.Windows.Forms.Label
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
    Friend WithEvents ConBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblWhichCon As System.Windows.Forms.Label
    Friend WithEvents cboWhichCon As System.Windows.Forms.ComboBox
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox
    Friend WithEvents ttBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblSubmitTo As System.Windows.Forms.Label
    Friend WithEvents cboSubmit As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
