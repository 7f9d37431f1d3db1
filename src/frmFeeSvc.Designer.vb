<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeeSvc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeeSvc))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.txtFeeAmt = New System.Windows.Forms.TextBox()
        Me.lblFeeAmt = New System.Windows.Forms.Label()
        Me.lblFeeDesc = New System.Windows.Forms.Label()
        Me.cboFeeDesc = New System.Windows.Forms.ComboBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtCCExp = New System.Windows.Forms.TextBox()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblCCExp = New System.Windows.Forms.Label()
        Me.txtCCType = New System.Windows.Forms.TextBox()
        Me.lblCCtype = New System.Windows.Forms.Label()
        Me.txtCCNum = New System.Windows.Forms.TextBox()
        Me.lblCCNum = New System.Windows.Forms.Label()
        Me.lblWhichFee = New System.Windows.Forms.Label()
        Me.cboWhichFee = New System.Windows.Forms.ComboBox()
        Me.lbPaxAssoc = New System.Windows.Forms.Label()
        Me.cboPax = New System.Windows.Forms.ComboBox()
        Me.cbxInclSeg = New System.Windows.Forms.CheckBox()
        Me.tbSegCity = New System.Windows.Forms.TextBox()
        Me.dtpSegDate = New System.Windows.Forms.DateTimePicker()
        Me.lbSegCity = New System.Windows.Forms.Label()
        Me.lbSegDate = New System.Windows.Forms.Label()
        Me.cboTT = New System.Windows.Forms.ComboBox()
        Me.TTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1()
        Me.lblTT = New System.Windows.Forms.Label()
        Me.cboVendor = New System.Windows.Forms.ComboBox()
        Me.lblTourCo = New System.Windows.Forms.Label()
        Me.lbDefVendor = New System.Windows.Forms.Label()
        Me.btReset = New System.Windows.Forms.Button()
        Me.FeeVendorSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.TTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FeeVendorSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(134, 220)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 13
        Me.btnBack.Text = "&Previous"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(234, 220)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 12
        Me.btnOk.Text = "&Next"
        '
        'txtFeeAmt
        '
        Me.txtFeeAmt.BackColor = System.Drawing.Color.LightYellow
        Me.txtFeeAmt.Location = New System.Drawing.Point(89, 21)
        Me.txtFeeAmt.MaxLength = 13
        Me.txtFeeAmt.Name = "txtFeeAmt"
        Me.txtFeeAmt.Size = New System.Drawing.Size(72, 20)
        Me.txtFeeAmt.TabIndex = 0
        '
        'lblFeeAmt
        '
        Me.lblFeeAmt.ForeColor = System.Drawing.Color.Red
        Me.lblFeeAmt.Location = New System.Drawing.Point(23, 20)
        Me.lblFeeAmt.Name = "lblFeeAmt"
        Me.lblFeeAmt.Size = New System.Drawing.Size(66, 23)
        Me.lblFeeAmt.TabIndex = 15
        Me.lblFeeAmt.Tag = ""
        Me.lblFeeAmt.Text = "Fee Amount"
        Me.lblFeeAmt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFeeDesc
        '
        Me.lblFeeDesc.ForeColor = System.Drawing.Color.Red
        Me.lblFeeDesc.Location = New System.Drawing.Point(179, 20)
        Me.lblFeeDesc.Name = "lblFeeDesc"
        Me.lblFeeDesc.Size = New System.Drawing.Size(82, 23)
        Me.lblFeeDesc.TabIndex = 17
        Me.lblFeeDesc.Tag = ""
        Me.lblFeeDesc.Text = "Fee Description"
        Me.lblFeeDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFeeDesc
        '
        Me.cboFeeDesc.BackColor = System.Drawing.Color.LightYellow
        Me.cboFeeDesc.FormattingEnabled = True
        Me.cboFeeDesc.Items.AddRange(New Object() {"Service Fee", "Administrative Fee", "Managment Fee", "Ticketing Fee"})
        Me.cboFeeDesc.Location = New System.Drawing.Point(267, 21)
        Me.cboFeeDesc.Name = "cboFeeDesc"
        Me.cboFeeDesc.Size = New System.Drawing.Size(245, 21)
        Me.cboFeeDesc.TabIndex = 2
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(87, 252)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(13, 13)
        Me.lblErr.TabIndex = 14
        Me.lblErr.Text = ".."
        '
        'lblPayMethod
        '
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(49, 92)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(94, 18)
        Me.lblPayMethod.TabIndex = 18
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(336, 117)
        Me.txtCCExp.MaxLength = 4
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 6
        Me.txtCCExp.Tag = "fopboxes"
        Me.txtCCExp.Visible = False
        '
        'cboPayMethod
        '
        Me.cboPayMethod.AutoCompleteCustomSource.AddRange(New String() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Me.cboPayMethod.FormattingEnabled = True
        Me.cboPayMethod.Items.AddRange(New Object() {"Cash", "Check", "CC Merchant"})
        Me.cboPayMethod.Location = New System.Drawing.Point(39, 117)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 3
        '
        'lblCCExp
        '
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(336, 92)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(58, 18)
        Me.lblCCExp.TabIndex = 21
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'txtCCType
        '
        Me.txtCCType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCCType.Location = New System.Drawing.Point(170, 117)
        Me.txtCCType.MaxLength = 2
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 4
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(170, 92)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(56, 18)
        Me.lblCCtype.TabIndex = 19
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(225, 117)
        Me.txtCCNum.MaxLength = 25
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 5
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(225, 92)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(78, 18)
        Me.lblCCNum.TabIndex = 20
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'lblWhichFee
        '
        Me.lblWhichFee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWhichFee.Location = New System.Drawing.Point(86, 146)
        Me.lblWhichFee.Name = "lblWhichFee"
        Me.lblWhichFee.Size = New System.Drawing.Size(93, 15)
        Me.lblWhichFee.TabIndex = 22
        Me.lblWhichFee.Text = "Fee on this PNR"
        Me.lblWhichFee.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWhichFee
        '
        Me.cboWhichFee.FormattingEnabled = True
        Me.cboWhichFee.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th"})
        Me.cboWhichFee.Location = New System.Drawing.Point(35, 141)
        Me.cboWhichFee.Name = "cboWhichFee"
        Me.cboWhichFee.Size = New System.Drawing.Size(48, 21)
        Me.cboWhichFee.TabIndex = 7
        Me.cboWhichFee.Text = "1st"
        '
        'lbPaxAssoc
        '
        Me.lbPaxAssoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbPaxAssoc.Location = New System.Drawing.Point(186, 146)
        Me.lbPaxAssoc.Name = "lbPaxAssoc"
        Me.lbPaxAssoc.Size = New System.Drawing.Size(48, 14)
        Me.lbPaxAssoc.TabIndex = 23
        Me.lbPaxAssoc.Text = "(Opt) /P"
        Me.lbPaxAssoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboPax
        '
        Me.cboPax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPax.FormattingEnabled = True
        Me.cboPax.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPax.Location = New System.Drawing.Point(243, 144)
        Me.cboPax.Name = "cboPax"
        Me.cboPax.Size = New System.Drawing.Size(41, 21)
        Me.cboPax.TabIndex = 8
        '
        'cbxInclSeg
        '
        Me.cbxInclSeg.AutoSize = True
        Me.cbxInclSeg.Location = New System.Drawing.Point(35, 181)
        Me.cbxInclSeg.Name = "cbxInclSeg"
        Me.cbxInclSeg.Size = New System.Drawing.Size(138, 17)
        Me.cbxInclSeg.TabIndex = 9
        Me.cbxInclSeg.Text = "Include Memo &Segment"
        Me.cbxInclSeg.UseVisualStyleBackColor = True
        '
        'tbSegCity
        '
        Me.tbSegCity.Location = New System.Drawing.Point(324, 179)
        Me.tbSegCity.Name = "tbSegCity"
        Me.tbSegCity.Size = New System.Drawing.Size(51, 20)
        Me.tbSegCity.TabIndex = 11
        '
        'dtpSegDate
        '
        Me.dtpSegDate.CustomFormat = "ddMMM"
        Me.dtpSegDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSegDate.Location = New System.Drawing.Point(226, 179)
        Me.dtpSegDate.Name = "dtpSegDate"
        Me.dtpSegDate.Size = New System.Drawing.Size(58, 20)
        Me.dtpSegDate.TabIndex = 10
        '
        'lbSegCity
        '
        Me.lbSegCity.AutoSize = True
        Me.lbSegCity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSegCity.Location = New System.Drawing.Point(297, 183)
        Me.lbSegCity.Name = "lbSegCity"
        Me.lbSegCity.Size = New System.Drawing.Size(24, 13)
        Me.lbSegCity.TabIndex = 25
        Me.lbSegCity.Text = "City"
        Me.lbSegCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbSegDate
        '
        Me.lbSegDate.AutoSize = True
        Me.lbSegDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSegDate.Location = New System.Drawing.Point(179, 183)
        Me.lbSegDate.Name = "lbSegDate"
        Me.lbSegDate.Size = New System.Drawing.Size(30, 13)
        Me.lbSegDate.TabIndex = 24
        Me.lbSegDate.Text = "Date"
        Me.lbSegDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTT
        '
        Me.cboTT.DataSource = Me.TTBindingSource
        Me.cboTT.DisplayMember = "TvlType"
        Me.cboTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTT.FormattingEnabled = True
        Me.cboTT.Location = New System.Drawing.Point(89, 55)
        Me.cboTT.Name = "cboTT"
        Me.cboTT.Size = New System.Drawing.Size(124, 21)
        Me.cboTT.TabIndex = 1
        Me.cboTT.ValueMember = "TvlNum"
        '
        'TTBindingSource
        '
        Me.TTBindingSource.DataMember = "TravelTypes"
        Me.TTBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet11"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblTT
        '
        Me.lblTT.CausesValidation = False
        Me.lblTT.ForeColor = System.Drawing.Color.Red
        Me.lblTT.Location = New System.Drawing.Point(17, 59)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(66, 13)
        Me.lblTT.TabIndex = 16
        Me.lblTT.Text = "Travel Type"
        Me.lblTT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboVendor
        '
        Me.cboVendor.DataSource = Me.FeeVendorSource
        Me.cboVendor.DisplayMember = "VendorName"
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(282, 55)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(181, 21)
        Me.cboVendor.TabIndex = 26
        Me.cboVendor.ValueMember = "IID"
        '
        'lblTourCo
        '
        Me.lblTourCo.CausesValidation = False
        Me.lblTourCo.ForeColor = System.Drawing.Color.Red
        Me.lblTourCo.Location = New System.Drawing.Point(225, 59)
        Me.lblTourCo.Name = "lblTourCo"
        Me.lblTourCo.Size = New System.Drawing.Size(51, 13)
        Me.lblTourCo.TabIndex = 27
        Me.lblTourCo.Text = "Vendor"
        Me.lblTourCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbDefVendor
        '
        Me.lbDefVendor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbDefVendor.Location = New System.Drawing.Point(282, 79)
        Me.lbDefVendor.Name = "lbDefVendor"
        Me.lbDefVendor.Size = New System.Drawing.Size(181, 15)
        Me.lbDefVendor.TabIndex = 28
        Me.lbDefVendor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btReset
        '
        Me.btReset.Location = New System.Drawing.Point(469, 55)
        Me.btReset.Name = "btReset"
        Me.btReset.Size = New System.Drawing.Size(51, 23)
        Me.btReset.TabIndex = 29
        Me.btReset.Text = "Reset"
        '
        'FeeVendorSource
        '
        Me.FeeVendorSource.DataMember = "FeeVend"
        Me.FeeVendorSource.DataSource = Me.DataSet1
        '
        'frmFeeSvc
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(531, 269)
        Me.ControlBox = False
        Me.Controls.Add(Me.btReset)
        Me.Controls.Add(Me.lbDefVendor)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.lblTourCo)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.lbSegDate)
        Me.Controls.Add(Me.lbSegCity)
        Me.Controls.Add(Me.dtpSegDate)
        Me.Controls.Add(Me.tbSegCity)
        Me.Controls.Add(Me.cbxInclSeg)
        Me.Controls.Add(Me.cboPax)
        Me.Controls.Add(Me.lbPaxAssoc)
        Me.Controls.Add(Me.lblWhichFee)
        Me.Controls.Add(Me.cboWhichFee)
        Me.Controls.Add(Me.lblPayMethod)
        Me.Controls.Add(Me.txtCCExp)
        Me.Controls.Add(Me.cboPayMethod)
        Me.Controls.Add(Me.lblCCExp)
        Me.Controls.Add(Me.txtCCType)
        Me.Controls.Add(Me.lblCCtype)
        Me.Controls.Add(Me.txtCCNum)
        Me.Controls.Add(Me.lblCCNum)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboFeeDesc)
        Me.Controls.Add(Me.lblFeeDesc)
        Me.Controls.Add(Me.lblFeeAmt)
        Me.Controls.Add(Me.txtFeeAmt)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFeeSvc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Fee"
        CType(Me.TTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FeeVendorSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TTBindingSource.Sort = "TvlNum"
        Me.FeeVendorSource.Sort = "VendorName"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents txtFeeAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblFeeAmt As System.Windows.Forms.Label
    Friend WithEvents lblFeeDesc As System.Windows.Forms.Label
    Friend WithEvents cboFeeDesc As System.Windows.Forms.ComboBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents txtCCType As System.Windows.Forms.TextBox
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents lblWhichFee As System.Windows.Forms.Label
    Friend WithEvents cboWhichFee As System.Windows.Forms.ComboBox
    Friend WithEvents lbPaxAssoc As System.Windows.Forms.Label
    Friend WithEvents cboPax As System.Windows.Forms.ComboBox
    Friend WithEvents cbxInclSeg As System.Windows.Forms.CheckBox
    Friend WithEvents tbSegCity As System.Windows.Forms.TextBox
    Friend WithEvents dtpSegDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbSegCity As System.Windows.Forms.Label
    Friend WithEvents lbSegDate As System.Windows.Forms.Label
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents TTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents cboVendor As System.Windows.Forms.ComboBox
    Friend WithEvents lblTourCo As System.Windows.Forms.Label
    Friend WithEvents lbDefVendor As System.Windows.Forms.Label
    Friend WithEvents btReset As System.Windows.Forms.Button
    Friend WithEvents FeeVendorSource As System.Windows.Forms.BindingSource
End Class
