<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIns3Pty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIns3Pty))
        Me.dtpDep = New System.Windows.Forms.DateTimePicker()
        Me.txtSegCity = New System.Windows.Forms.TextBox()
        Me.txtConf = New System.Windows.Forms.TextBox()
        Me.txtTtlPrice = New System.Windows.Forms.TextBox()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.lblDetails = New System.Windows.Forms.Label()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblCfm = New System.Windows.Forms.Label()
        Me.lblSegCity = New System.Windows.Forms.Label()
        Me.lblTourCo = New System.Windows.Forms.Label()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.lblDep = New System.Windows.Forms.Label()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtCCExp = New System.Windows.Forms.TextBox()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblCCExp = New System.Windows.Forms.Label()
        Me.txtCCType = New System.Windows.Forms.TextBox()
        Me.lblCCtype = New System.Windows.Forms.Label()
        Me.txtCCNum = New System.Windows.Forms.TextBox()
        Me.lblCCNum = New System.Windows.Forms.Label()
        Me.cbo2Bkgs = New System.Windows.Forms.CheckBox()
        Me.lbl2bookexplain = New System.Windows.Forms.Label()
        Me.rboBtnPer = New System.Windows.Forms.RadioButton()
        Me.rdoBtnAll = New System.Windows.Forms.RadioButton()
        Me.grpBoxPerAll = New System.Windows.Forms.GroupBox()
        Me.lblComm = New System.Windows.Forms.Label()
        Me.txtComm = New System.Windows.Forms.TextBox()
        Me.cboDlrPcnt = New System.Windows.Forms.ComboBox()
        Me.lblInsFor = New System.Windows.Forms.Label()
        Me.cboInsureFor = New System.Windows.Forms.ComboBox()
        Me.cbxPayToday = New System.Windows.Forms.CheckBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.cboVendor = New System.Windows.Forms.ComboBox()
        Me.IVendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1()
        Me.cboNumPax = New System.Windows.Forms.ComboBox()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        Me.grpBoxPerAll.SuspendLayout()
        CType(Me.IVendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(224, 34)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(85, 20)
        Me.dtpDep.TabIndex = 3
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(79, 34)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 2
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.Location = New System.Drawing.Point(403, 5)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 1
        '
        'txtTtlPrice
        '
        Me.txtTtlPrice.BackColor = System.Drawing.Color.LightYellow
        Me.txtTtlPrice.Location = New System.Drawing.Point(122, 93)
        Me.txtTtlPrice.Name = "txtTtlPrice"
        Me.txtTtlPrice.Size = New System.Drawing.Size(72, 20)
        Me.txtTtlPrice.TabIndex = 7
        '
        'txtDesc
        '
        Me.txtDesc.CausesValidation = False
        Me.txtDesc.Location = New System.Drawing.Point(84, 157)
        Me.txtDesc.MaxLength = 64
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(416, 20)
        Me.txtDesc.TabIndex = 10
        '
        'lblDetails
        '
        Me.lblDetails.CausesValidation = False
        Me.lblDetails.Location = New System.Drawing.Point(12, 157)
        Me.lblDetails.Name = "lblDetails"
        Me.lblDetails.Size = New System.Drawing.Size(72, 23)
        Me.lblDetails.TabIndex = 54
        Me.lblDetails.Text = "Description"
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.ForeColor = System.Drawing.Color.Red
        Me.lblCost.Location = New System.Drawing.Point(119, 76)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(90, 13)
        Me.lblCost.TabIndex = 6
        Me.lblCost.Tag = ""
        Me.lblCost.Text = "Cost of Insurance"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(134, 311)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 18
        Me.btnBack.Text = "&Previous"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(246, 311)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 17
        Me.btnOk.Text = "&Next"
        '
        'lblCfm
        '
        Me.lblCfm.AutoSize = True
        Me.lblCfm.CausesValidation = False
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(325, 9)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(72, 13)
        Me.lblCfm.TabIndex = 47
        Me.lblCfm.Tag = "v"
        Me.lblCfm.Text = "Policy/Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSegCity
        '
        Me.lblSegCity.AutoSize = True
        Me.lblSegCity.CausesValidation = False
        Me.lblSegCity.ForeColor = System.Drawing.Color.Red
        Me.lblSegCity.Location = New System.Drawing.Point(12, 38)
        Me.lblSegCity.Name = "lblSegCity"
        Me.lblSegCity.Size = New System.Drawing.Size(52, 13)
        Me.lblSegCity.TabIndex = 45
        Me.lblSegCity.Text = "City Code"
        Me.lblSegCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTourCo
        '
        Me.lblTourCo.AutoSize = True
        Me.lblTourCo.CausesValidation = False
        Me.lblTourCo.ForeColor = System.Drawing.Color.Red
        Me.lblTourCo.Location = New System.Drawing.Point(19, 9)
        Me.lblTourCo.Name = "lblTourCo"
        Me.lblTourCo.Size = New System.Drawing.Size(101, 13)
        Me.lblTourCo.TabIndex = 43
        Me.lblTourCo.Text = "Insurance Company"
        Me.lblTourCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(349, 38)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(43, 13)
        Me.lblNumPax.TabIndex = 41
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDep
        '
        Me.lblDep.AutoSize = True
        Me.lblDep.CausesValidation = False
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(134, 38)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(75, 13)
        Me.lblDep.TabIndex = 39
        Me.lblDep.Text = "Segment Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayMethod
        '
        Me.lblPayMethod.AutoSize = True
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(6, 191)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(87, 13)
        Me.lblPayMethod.TabIndex = 69
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(318, 207)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 14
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
        Me.cboPayMethod.Location = New System.Drawing.Point(9, 207)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 11
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(315, 191)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(51, 13)
        Me.lblCCExp.TabIndex = 68
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'txtCCType
        '
        Me.txtCCType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCCType.Location = New System.Drawing.Point(151, 207)
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 12
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.AutoSize = True
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(148, 191)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(48, 13)
        Me.lblCCtype.TabIndex = 66
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(204, 207)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 13
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.AutoSize = True
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(201, 191)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(61, 13)
        Me.lblCCNum.TabIndex = 67
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'cbo2Bkgs
        '
        Me.cbo2Bkgs.AutoSize = True
        Me.cbo2Bkgs.Location = New System.Drawing.Point(389, 209)
        Me.cbo2Bkgs.Name = "cbo2Bkgs"
        Me.cbo2Bkgs.Size = New System.Drawing.Size(131, 17)
        Me.cbo2Bkgs.TabIndex = 15
        Me.cbo2Bkgs.Text = "&Requires Full Payment"
        Me.cbo2Bkgs.UseVisualStyleBackColor = True
        Me.cbo2Bkgs.Visible = False
        '
        'lbl2bookexplain
        '
        Me.lbl2bookexplain.ForeColor = System.Drawing.Color.Red
        Me.lbl2bookexplain.Location = New System.Drawing.Point(386, 229)
        Me.lbl2bookexplain.Name = "lbl2bookexplain"
        Me.lbl2bookexplain.Size = New System.Drawing.Size(144, 44)
        Me.lbl2bookexplain.TabIndex = 71
        Me.lbl2bookexplain.Tag = "fopboxes"
        Me.lbl2bookexplain.Text = "Check this if full payment due to vendor and commission is received later"
        Me.lbl2bookexplain.Visible = False
        '
        'rboBtnPer
        '
        Me.rboBtnPer.AutoSize = True
        Me.rboBtnPer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rboBtnPer.Location = New System.Drawing.Point(6, 12)
        Me.rboBtnPer.Name = "rboBtnPer"
        Me.rboBtnPer.Size = New System.Drawing.Size(77, 17)
        Me.rboBtnPer.TabIndex = 0
        Me.rboBtnPer.TabStop = True
        Me.rboBtnPer.Text = "Per Person"
        Me.rboBtnPer.UseVisualStyleBackColor = True
        '
        'rdoBtnAll
        '
        Me.rdoBtnAll.AutoSize = True
        Me.rdoBtnAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoBtnAll.Location = New System.Drawing.Point(30, 35)
        Me.rdoBtnAll.Name = "rdoBtnAll"
        Me.rdoBtnAll.Size = New System.Drawing.Size(54, 17)
        Me.rdoBtnAll.TabIndex = 1
        Me.rdoBtnAll.TabStop = True
        Me.rdoBtnAll.Text = "For All"
        Me.rdoBtnAll.UseVisualStyleBackColor = True
        '
        'grpBoxPerAll
        '
        Me.grpBoxPerAll.BackColor = System.Drawing.SystemColors.Control
        Me.grpBoxPerAll.Controls.Add(Me.rdoBtnAll)
        Me.grpBoxPerAll.Controls.Add(Me.rboBtnPer)
        Me.grpBoxPerAll.Location = New System.Drawing.Point(15, 60)
        Me.grpBoxPerAll.Name = "grpBoxPerAll"
        Me.grpBoxPerAll.Size = New System.Drawing.Size(94, 58)
        Me.grpBoxPerAll.TabIndex = 5
        Me.grpBoxPerAll.TabStop = False
        '
        'lblComm
        '
        Me.lblComm.AutoSize = True
        Me.lblComm.ForeColor = System.Drawing.Color.Red
        Me.lblComm.Location = New System.Drawing.Point(121, 117)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(62, 13)
        Me.lblComm.TabIndex = 73
        Me.lblComm.Tag = ""
        Me.lblComm.Text = "Commission"
        '
        'txtComm
        '
        Me.txtComm.BackColor = System.Drawing.Color.LightYellow
        Me.txtComm.Location = New System.Drawing.Point(124, 133)
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(72, 20)
        Me.txtComm.TabIndex = 8
        '
        'cboDlrPcnt
        '
        Me.cboDlrPcnt.BackColor = System.Drawing.SystemColors.Window
        Me.cboDlrPcnt.FormattingEnabled = True
        Me.cboDlrPcnt.Items.AddRange(New Object() {"$", "%"})
        Me.cboDlrPcnt.Location = New System.Drawing.Point(62, 133)
        Me.cboDlrPcnt.MaxDropDownItems = 6
        Me.cboDlrPcnt.Name = "cboDlrPcnt"
        Me.cboDlrPcnt.Size = New System.Drawing.Size(36, 21)
        Me.cboDlrPcnt.TabIndex = 7
        '
        'lblInsFor
        '
        Me.lblInsFor.AutoSize = True
        Me.lblInsFor.ForeColor = System.Drawing.Color.Red
        Me.lblInsFor.Location = New System.Drawing.Point(206, 117)
        Me.lblInsFor.Name = "lblInsFor"
        Me.lblInsFor.Size = New System.Drawing.Size(72, 13)
        Me.lblInsFor.TabIndex = 76
        Me.lblInsFor.Tag = ""
        Me.lblInsFor.Text = "Insurance For"
        '
        'cboInsureFor
        '
        Me.cboInsureFor.BackColor = System.Drawing.Color.LightYellow
        Me.cboInsureFor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInsureFor.FormattingEnabled = True
        Me.cboInsureFor.Items.AddRange(New Object() {"Air", "Cruise/Tour", "Hotel"})
        Me.cboInsureFor.Location = New System.Drawing.Point(209, 133)
        Me.cboInsureFor.MaxDropDownItems = 6
        Me.cboInsureFor.Name = "cboInsureFor"
        Me.cboInsureFor.Size = New System.Drawing.Size(87, 21)
        Me.cboInsureFor.TabIndex = 9
        '
        'cbxPayToday
        '
        Me.cbxPayToday.AutoSize = True
        Me.cbxPayToday.Location = New System.Drawing.Point(239, 100)
        Me.cbxPayToday.Name = "cbxPayToday"
        Me.cbxPayToday.Size = New System.Drawing.Size(149, 17)
        Me.cbxPayToday.TabIndex = 6
        Me.cbxPayToday.Text = "Payment Received Today"
        Me.cbxPayToday.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(25, 285)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(15, 15)
        Me.lblErr.TabIndex = 19
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboVendor
        '
        Me.cboVendor.DataSource = Me.IVendorBindingSource
        Me.cboVendor.DisplayMember = "Company"
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(126, 6)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(152, 21)
        Me.cboVendor.TabIndex = 0
        Me.cboVendor.ValueMember = "IID"
        '
        'IVendorBindingSource
        '
        Me.IVendorBindingSource.DataMember = "IVendor"
        Me.IVendorBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboNumPax
        '
        Me.cboNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.cboNumPax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumPax.FormattingEnabled = True
        Me.cboNumPax.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboNumPax.Location = New System.Drawing.Point(403, 34)
        Me.cboNumPax.Name = "cboNumPax"
        Me.cboNumPax.Size = New System.Drawing.Size(41, 21)
        Me.cboNumPax.TabIndex = 4
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(12, 245)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 16
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'frmIns3Pty
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(541, 346)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.cboNumPax)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.cbxPayToday)
        Me.Controls.Add(Me.cboInsureFor)
        Me.Controls.Add(Me.lblInsFor)
        Me.Controls.Add(Me.cboDlrPcnt)
        Me.Controls.Add(Me.txtComm)
        Me.Controls.Add(Me.lblComm)
        Me.Controls.Add(Me.grpBoxPerAll)
        Me.Controls.Add(Me.lbl2bookexplain)
        Me.Controls.Add(Me.cbo2Bkgs)
        Me.Controls.Add(Me.lblPayMethod)
        Me.Controls.Add(Me.txtCCExp)
        Me.Controls.Add(Me.cboPayMethod)
        Me.Controls.Add(Me.lblCCExp)
        Me.Controls.Add(Me.txtCCType)
        Me.Controls.Add(Me.lblCCtype)
        Me.Controls.Add(Me.txtCCNum)
        Me.Controls.Add(Me.lblCCNum)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.txtSegCity)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.txtTtlPrice)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.lblDetails)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblSegCity)
        Me.Controls.Add(Me.lblTourCo)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.lblDep)
        Me.Controls.Add(Me.lblErr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmIns3Pty"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3rd Party Insurance"
        Me.grpBoxPerAll.ResumeLayout(False)
        Me.grpBoxPerAll.PerformLayout()
        CType(Me.IVendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IVendorBindingSource.Sort = "Company"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtSegCity As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox
    Friend WithEvents txtTtlPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblDetails As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents lblSegCity As System.Windows.Forms.Label
    Friend WithEvents lblTourCo As System.Windows.Forms.Label
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents txtCCType As System.Windows.Forms.TextBox
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents cbo2Bkgs As System.Windows.Forms.CheckBox
    Friend WithEvents lbl2bookexplain As System.Windows.Forms.Label
    Friend WithEvents rboBtnPer As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBtnAll As System.Windows.Forms.RadioButton
    Friend WithEvents grpBoxPerAll As System.Windows.Forms.GroupBox
    Friend WithEvents lblComm As System.Windows.Forms.Label
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents cboDlrPcnt As System.Windows.Forms.ComboBox
    Friend WithEvents lblInsFor As System.Windows.Forms.Label
    Friend WithEvents cboInsureFor As System.Windows.Forms.ComboBox
    Friend WithEvents cbxPayToday As System.Windows.Forms.CheckBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents cboVendor As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents IVendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cboNumPax As System.Windows.Forms.ComboBox
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox
End Class
