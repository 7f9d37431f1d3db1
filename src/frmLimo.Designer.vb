<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLimo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLimo))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.dtpRet = New System.Windows.Forms.DateTimePicker()
        Me.dtpDep = New System.Windows.Forms.DateTimePicker()
        Me.lblRet = New System.Windows.Forms.Label()
        Me.lblDep = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblFromOut = New System.Windows.Forms.Label()
        Me.lblFromIn = New System.Windows.Forms.Label()
        Me.lbProvOut = New System.Windows.Forms.Label()
        Me.lbProvIn = New System.Windows.Forms.Label()
        Me.txtFromOut = New System.Windows.Forms.TextBox()
        Me.txtFromIn = New System.Windows.Forms.TextBox()
        Me.txtProvOut = New System.Windows.Forms.TextBox()
        Me.txtProvIn = New System.Windows.Forms.TextBox()
        Me.lblDepTimeOut = New System.Windows.Forms.Label()
        Me.lblArrTimeIn = New System.Windows.Forms.Label()
        Me.dtpDepTimeOut = New System.Windows.Forms.DateTimePicker()
        Me.dtpArrTimeIn = New System.Windows.Forms.DateTimePicker()
        Me.lblAmountOut = New System.Windows.Forms.Label()
        Me.txtAmountOut = New System.Windows.Forms.TextBox()
        Me.cbxPPD = New System.Windows.Forms.CheckBox()
        Me.lblAmountIn = New System.Windows.Forms.Label()
        Me.txtAmountIn = New System.Windows.Forms.TextBox()
        Me.cboLimoCo = New System.Windows.Forms.ComboBox()
        Me.VendorBindingSrc = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1()
        Me.lblLimoCo = New System.Windows.Forms.Label()
        Me.cboTT = New System.Windows.Forms.ComboBox()
        Me.TvlTypeBindingSrc = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbTT = New System.Windows.Forms.Label()
        Me.txtConfOut = New System.Windows.Forms.TextBox()
        Me.lblCfmOut = New System.Windows.Forms.Label()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtCCExp = New System.Windows.Forms.TextBox()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblCCExp = New System.Windows.Forms.Label()
        Me.txtCCType = New System.Windows.Forms.TextBox()
        Me.lblCCtype = New System.Windows.Forms.Label()
        Me.txtCCNum = New System.Windows.Forms.TextBox()
        Me.lblCCNum = New System.Windows.Forms.Label()
        Me.txtVehTypeOut = New System.Windows.Forms.TextBox()
        Me.lbVehTypeOut = New System.Windows.Forms.Label()
        Me.txtVehTypeIn = New System.Windows.Forms.TextBox()
        Me.lbVehTypeIn = New System.Windows.Forms.Label()
        Me.dtpDepTimeIn = New System.Windows.Forms.DateTimePicker()
        Me.dtpArrTimeOut = New System.Windows.Forms.DateTimePicker()
        Me.lbArrtimeOut = New System.Windows.Forms.Label()
        Me.lblDepTimeIn = New System.Windows.Forms.Label()
        Me.txtToOut = New System.Windows.Forms.TextBox()
        Me.lbToOut = New System.Windows.Forms.Label()
        Me.lbToIn = New System.Windows.Forms.Label()
        Me.txtToIn = New System.Windows.Forms.TextBox()
        Me.lblConfIn = New System.Windows.Forms.Label()
        Me.txtConfIn = New System.Windows.Forms.TextBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.cbxRT = New System.Windows.Forms.CheckBox()
        Me.lbAPCodeOut = New System.Windows.Forms.Label()
        Me.txtAPCodeOut = New System.Windows.Forms.TextBox()
        Me.txtAPcodeIn = New System.Windows.Forms.TextBox()
        Me.lbAPCodeIn = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCommOut = New System.Windows.Forms.Label()
        Me.txtCommOut = New System.Windows.Forms.TextBox()
        Me.txtOutProvCtc = New System.Windows.Forms.TextBox()
        Me.lblOutProvCtc = New System.Windows.Forms.Label()
        Me.txtSplInstOut = New System.Windows.Forms.TextBox()
        Me.lbSplInst1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblCommIn = New System.Windows.Forms.Label()
        Me.txtCommIn = New System.Windows.Forms.TextBox()
        Me.txtInProvCtc = New System.Windows.Forms.TextBox()
        Me.lblInProvCtc = New System.Windows.Forms.Label()
        Me.txtSplInstIn = New System.Windows.Forms.TextBox()
        Me.lbSplInst2 = New System.Windows.Forms.Label()
        Me.TT1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtRII = New System.Windows.Forms.TextBox()
        Me.lblRIILines = New System.Windows.Forms.Label()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        Me.cboPsgrAssoc1 = New System.Windows.Forms.ComboBox()
        Me.lpPsgrAssoc1 = New System.Windows.Forms.Label()
        CType(Me.VendorBindingSrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvlTypeBindingSrc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(175, 550)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 15
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(286, 550)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 14
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yyyy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(400, 35)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 5
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yyyy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(70, 35)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(96, 20)
        Me.dtpDep.TabIndex = 2
        '
        'lblRet
        '
        Me.lblRet.AutoSize = True
        Me.lblRet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRet.Location = New System.Drawing.Point(344, 39)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(52, 13)
        Me.lblRet.TabIndex = 11
        Me.lblRet.Text = "Svc Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDep
        '
        Me.lblDep.AutoSize = True
        Me.lblDep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDep.Location = New System.Drawing.Point(12, 39)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(52, 13)
        Me.lblDep.TabIndex = 8
        Me.lblDep.Text = "Svc Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(180, 521)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(13, 15)
        Me.lblErr.TabIndex = 0
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFromOut
        '
        Me.lblFromOut.AutoSize = True
        Me.lblFromOut.ForeColor = System.Drawing.Color.Red
        Me.lblFromOut.Location = New System.Drawing.Point(51, 28)
        Me.lblFromOut.Name = "lblFromOut"
        Me.lblFromOut.Size = New System.Drawing.Size(30, 13)
        Me.lblFromOut.TabIndex = 18
        Me.lblFromOut.Text = "From"
        Me.lblFromOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFromIn
        '
        Me.lblFromIn.AutoSize = True
        Me.lblFromIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFromIn.Location = New System.Drawing.Point(52, 28)
        Me.lblFromIn.Name = "lblFromIn"
        Me.lblFromIn.Size = New System.Drawing.Size(30, 13)
        Me.lblFromIn.TabIndex = 19
        Me.lblFromIn.Text = "From"
        Me.lblFromIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProvOut
        '
        Me.lbProvOut.AutoSize = True
        Me.lbProvOut.ForeColor = System.Drawing.Color.Red
        Me.lbProvOut.Location = New System.Drawing.Point(35, 130)
        Me.lbProvOut.Name = "lbProvOut"
        Me.lbProvOut.Size = New System.Drawing.Size(46, 13)
        Me.lbProvOut.TabIndex = 20
        Me.lbProvOut.Text = "Provider"
        Me.lbProvOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbProvIn
        '
        Me.lbProvIn.AutoSize = True
        Me.lbProvIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbProvIn.Location = New System.Drawing.Point(36, 130)
        Me.lbProvIn.Name = "lbProvIn"
        Me.lbProvIn.Size = New System.Drawing.Size(46, 13)
        Me.lbProvIn.TabIndex = 21
        Me.lbProvIn.Text = "Provider"
        Me.lbProvIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFromOut
        '
        Me.txtFromOut.Location = New System.Drawing.Point(87, 28)
        Me.txtFromOut.MaxLength = 80
        Me.txtFromOut.Multiline = True
        Me.txtFromOut.Name = "txtFromOut"
        Me.txtFromOut.Size = New System.Drawing.Size(165, 46)
        Me.txtFromOut.TabIndex = 1
        Me.TT1.SetToolTip(Me.txtFromOut, "Enter for Addl Lines")
        '
        'txtFromIn
        '
        Me.txtFromIn.Location = New System.Drawing.Point(91, 28)
        Me.txtFromIn.MaxLength = 80
        Me.txtFromIn.Multiline = True
        Me.txtFromIn.Name = "txtFromIn"
        Me.txtFromIn.Size = New System.Drawing.Size(165, 46)
        Me.txtFromIn.TabIndex = 1
        Me.TT1.SetToolTip(Me.txtFromIn, "Enter for Addl Lines")
        '
        'txtProvOut
        '
        Me.txtProvOut.Location = New System.Drawing.Point(87, 126)
        Me.txtProvOut.MaxLength = 30
        Me.txtProvOut.Name = "txtProvOut"
        Me.txtProvOut.Size = New System.Drawing.Size(165, 20)
        Me.txtProvOut.TabIndex = 3
        '
        'txtProvIn
        '
        Me.txtProvIn.Location = New System.Drawing.Point(91, 126)
        Me.txtProvIn.MaxLength = 30
        Me.txtProvIn.Name = "txtProvIn"
        Me.txtProvIn.Size = New System.Drawing.Size(158, 20)
        Me.txtProvIn.TabIndex = 3
        '
        'lblDepTimeOut
        '
        Me.lblDepTimeOut.AutoSize = True
        Me.lblDepTimeOut.ForeColor = System.Drawing.Color.Red
        Me.lblDepTimeOut.Location = New System.Drawing.Point(15, 216)
        Me.lblDepTimeOut.Name = "lblDepTimeOut"
        Me.lblDepTimeOut.Size = New System.Drawing.Size(66, 13)
        Me.lblDepTimeOut.TabIndex = 26
        Me.lblDepTimeOut.Text = "Pickup Time"
        Me.lblDepTimeOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArrTimeIn
        '
        Me.lblArrTimeIn.AutoSize = True
        Me.lblArrTimeIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArrTimeIn.Location = New System.Drawing.Point(9, 239)
        Me.lblArrTimeIn.Name = "lblArrTimeIn"
        Me.lblArrTimeIn.Size = New System.Drawing.Size(73, 13)
        Me.lblArrTimeIn.TabIndex = 27
        Me.lblArrTimeIn.Text = "Drop Off Time"
        Me.lblArrTimeIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDepTimeOut
        '
        Me.dtpDepTimeOut.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDepTimeOut.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDepTimeOut.CustomFormat = "hh:mm tt"
        Me.dtpDepTimeOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTimeOut.Location = New System.Drawing.Point(87, 212)
        Me.dtpDepTimeOut.Name = "dtpDepTimeOut"
        Me.dtpDepTimeOut.ShowUpDown = True
        Me.dtpDepTimeOut.Size = New System.Drawing.Size(87, 20)
        Me.dtpDepTimeOut.TabIndex = 6
        '
        'dtpArrTimeIn
        '
        Me.dtpArrTimeIn.BackColor = System.Drawing.Color.LightYellow
        Me.dtpArrTimeIn.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpArrTimeIn.CustomFormat = "hh:mm tt"
        Me.dtpArrTimeIn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTimeIn.Location = New System.Drawing.Point(91, 235)
        Me.dtpArrTimeIn.Name = "dtpArrTimeIn"
        Me.dtpArrTimeIn.ShowUpDown = True
        Me.dtpArrTimeIn.Size = New System.Drawing.Size(87, 20)
        Me.dtpArrTimeIn.TabIndex = 7
        '
        'lblAmountOut
        '
        Me.lblAmountOut.AutoSize = True
        Me.lblAmountOut.ForeColor = System.Drawing.Color.Red
        Me.lblAmountOut.Location = New System.Drawing.Point(25, 285)
        Me.lblAmountOut.Name = "lblAmountOut"
        Me.lblAmountOut.Size = New System.Drawing.Size(56, 13)
        Me.lblAmountOut.TabIndex = 30
        Me.lblAmountOut.Text = "Limo Total"
        Me.lblAmountOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmountOut
        '
        Me.txtAmountOut.BackColor = System.Drawing.Color.LightYellow
        Me.txtAmountOut.Location = New System.Drawing.Point(87, 281)
        Me.txtAmountOut.MaxLength = 12
        Me.txtAmountOut.Name = "txtAmountOut"
        Me.txtAmountOut.Size = New System.Drawing.Size(54, 20)
        Me.txtAmountOut.TabIndex = 9
        Me.TT1.SetToolTip(Me.txtAmountOut, "Estimated Amount")
        '
        'cbxPPD
        '
        Me.cbxPPD.AutoSize = True
        Me.cbxPPD.Location = New System.Drawing.Point(32, 413)
        Me.cbxPPD.Name = "cbxPPD"
        Me.cbxPPD.Size = New System.Drawing.Size(68, 17)
        Me.cbxPPD.TabIndex = 7
        Me.cbxPPD.Text = "Prepaid?"
        Me.cbxPPD.UseVisualStyleBackColor = True
        '
        'lblAmountIn
        '
        Me.lblAmountIn.AutoSize = True
        Me.lblAmountIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAmountIn.Location = New System.Drawing.Point(26, 285)
        Me.lblAmountIn.Name = "lblAmountIn"
        Me.lblAmountIn.Size = New System.Drawing.Size(56, 13)
        Me.lblAmountIn.TabIndex = 32
        Me.lblAmountIn.Text = "Limo Total"
        Me.lblAmountIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmountIn
        '
        Me.txtAmountIn.BackColor = System.Drawing.Color.LightYellow
        Me.txtAmountIn.Location = New System.Drawing.Point(91, 281)
        Me.txtAmountIn.MaxLength = 12
        Me.txtAmountIn.Name = "txtAmountIn"
        Me.txtAmountIn.Size = New System.Drawing.Size(69, 20)
        Me.txtAmountIn.TabIndex = 9
        Me.TT1.SetToolTip(Me.txtAmountIn, "Estimated Amount")
        '
        'cboLimoCo
        '
        Me.cboLimoCo.DataSource = Me.VendorBindingSrc
        Me.cboLimoCo.DisplayMember = "Company"
        Me.cboLimoCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLimoCo.FormattingEnabled = True
        Me.cboLimoCo.Location = New System.Drawing.Point(104, 1)
        Me.cboLimoCo.Name = "cboLimoCo"
        Me.cboLimoCo.Size = New System.Drawing.Size(181, 21)
        Me.cboLimoCo.TabIndex = 0
        Me.cboLimoCo.ValueMember = "IID"
        '
        'VendorBindingSrc
        '
        Me.VendorBindingSrc.DataMember = "TVendor"
        Me.VendorBindingSrc.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblLimoCo
        '
        Me.lblLimoCo.AutoSize = True
        Me.lblLimoCo.CausesValidation = False
        Me.lblLimoCo.ForeColor = System.Drawing.Color.Red
        Me.lblLimoCo.Location = New System.Drawing.Point(32, 4)
        Me.lblLimoCo.Name = "lblLimoCo"
        Me.lblLimoCo.Size = New System.Drawing.Size(66, 13)
        Me.lblLimoCo.TabIndex = 35
        Me.lblLimoCo.Text = "Limo Vendor"
        Me.lblLimoCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTT
        '
        Me.cboTT.DataSource = Me.TvlTypeBindingSrc
        Me.cboTT.DisplayMember = "TvlType"
        Me.cboTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTT.FormattingEnabled = True
        Me.cboTT.Location = New System.Drawing.Point(380, 4)
        Me.cboTT.Name = "cboTT"
        Me.cboTT.Size = New System.Drawing.Size(106, 21)
        Me.cboTT.TabIndex = 1
        Me.cboTT.ValueMember = "TvlNum"
        '
        'TvlTypeBindingSrc
        '
        Me.TvlTypeBindingSrc.DataMember = "TravelTypes"
        Me.TvlTypeBindingSrc.DataSource = Me.DataSet1
        '
        'lbTT
        '
        Me.lbTT.AutoSize = True
        Me.lbTT.CausesValidation = False
        Me.lbTT.ForeColor = System.Drawing.Color.Red
        Me.lbTT.Location = New System.Drawing.Point(312, 7)
        Me.lbTT.Name = "lbTT"
        Me.lbTT.Size = New System.Drawing.Size(64, 13)
        Me.lbTT.TabIndex = 37
        Me.lbTT.Text = "Travel Type"
        Me.lbTT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtConfOut
        '
        Me.txtConfOut.BackColor = System.Drawing.Color.LightYellow
        Me.txtConfOut.Location = New System.Drawing.Point(87, 304)
        Me.txtConfOut.MaxLength = 20
        Me.txtConfOut.Name = "txtConfOut"
        Me.txtConfOut.Size = New System.Drawing.Size(98, 20)
        Me.txtConfOut.TabIndex = 11
        '
        'lblCfmOut
        '
        Me.lblCfmOut.AutoSize = True
        Me.lblCfmOut.CausesValidation = False
        Me.lblCfmOut.ForeColor = System.Drawing.Color.Red
        Me.lblCfmOut.Location = New System.Drawing.Point(42, 308)
        Me.lblCfmOut.Name = "lblCfmOut"
        Me.lblCfmOut.Size = New System.Drawing.Size(39, 13)
        Me.lblCfmOut.TabIndex = 39
        Me.lblCfmOut.Tag = "v"
        Me.lblCfmOut.Text = "Conf #"
        Me.lblCfmOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayMethod
        '
        Me.lblPayMethod.AutoSize = True
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(106, 413)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(87, 13)
        Me.lblPayMethod.TabIndex = 8
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPayMethod.Visible = False
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(400, 432)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 11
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
        Me.cboPayMethod.Location = New System.Drawing.Point(106, 432)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 8
        Me.cboPayMethod.Visible = False
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(400, 413)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(51, 13)
        Me.lblCCExp.TabIndex = 11
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'txtCCType
        '
        Me.txtCCType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCCType.Location = New System.Drawing.Point(239, 432)
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 9
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.AutoSize = True
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(239, 413)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(48, 13)
        Me.lblCCtype.TabIndex = 9
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(286, 432)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 10
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.AutoSize = True
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(286, 413)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(61, 13)
        Me.lblCCNum.TabIndex = 10
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'txtVehTypeOut
        '
        Me.txtVehTypeOut.Location = New System.Drawing.Point(87, 258)
        Me.txtVehTypeOut.MaxLength = 30
        Me.txtVehTypeOut.Name = "txtVehTypeOut"
        Me.txtVehTypeOut.Size = New System.Drawing.Size(118, 20)
        Me.txtVehTypeOut.TabIndex = 8
        '
        'lbVehTypeOut
        '
        Me.lbVehTypeOut.AutoSize = True
        Me.lbVehTypeOut.ForeColor = System.Drawing.Color.Red
        Me.lbVehTypeOut.Location = New System.Drawing.Point(12, 262)
        Me.lbVehTypeOut.Name = "lbVehTypeOut"
        Me.lbVehTypeOut.Size = New System.Drawing.Size(69, 13)
        Me.lbVehTypeOut.TabIndex = 73
        Me.lbVehTypeOut.Text = "Vehicle Type"
        Me.lbVehTypeOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVehTypeIn
        '
        Me.txtVehTypeIn.Location = New System.Drawing.Point(91, 258)
        Me.txtVehTypeIn.MaxLength = 30
        Me.txtVehTypeIn.Name = "txtVehTypeIn"
        Me.txtVehTypeIn.Size = New System.Drawing.Size(118, 20)
        Me.txtVehTypeIn.TabIndex = 8
        '
        'lbVehTypeIn
        '
        Me.lbVehTypeIn.AutoSize = True
        Me.lbVehTypeIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbVehTypeIn.Location = New System.Drawing.Point(13, 262)
        Me.lbVehTypeIn.Name = "lbVehTypeIn"
        Me.lbVehTypeIn.Size = New System.Drawing.Size(69, 13)
        Me.lbVehTypeIn.TabIndex = 75
        Me.lbVehTypeIn.Text = "Vehicle Type"
        Me.lbVehTypeIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDepTimeIn
        '
        Me.dtpDepTimeIn.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDepTimeIn.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDepTimeIn.CustomFormat = "hh:mm tt"
        Me.dtpDepTimeIn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTimeIn.Location = New System.Drawing.Point(91, 212)
        Me.dtpDepTimeIn.Name = "dtpDepTimeIn"
        Me.dtpDepTimeIn.ShowUpDown = True
        Me.dtpDepTimeIn.Size = New System.Drawing.Size(87, 20)
        Me.dtpDepTimeIn.TabIndex = 6
        '
        'dtpArrTimeOut
        '
        Me.dtpArrTimeOut.BackColor = System.Drawing.Color.LightYellow
        Me.dtpArrTimeOut.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpArrTimeOut.CustomFormat = "hh:mm tt"
        Me.dtpArrTimeOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTimeOut.Location = New System.Drawing.Point(87, 235)
        Me.dtpArrTimeOut.Name = "dtpArrTimeOut"
        Me.dtpArrTimeOut.ShowUpDown = True
        Me.dtpArrTimeOut.Size = New System.Drawing.Size(87, 20)
        Me.dtpArrTimeOut.TabIndex = 7
        '
        'lbArrtimeOut
        '
        Me.lbArrtimeOut.AutoSize = True
        Me.lbArrtimeOut.ForeColor = System.Drawing.Color.Red
        Me.lbArrtimeOut.Location = New System.Drawing.Point(8, 239)
        Me.lbArrtimeOut.Name = "lbArrtimeOut"
        Me.lbArrtimeOut.Size = New System.Drawing.Size(73, 13)
        Me.lbArrtimeOut.TabIndex = 79
        Me.lbArrtimeOut.Text = "Drop Off Time"
        Me.lbArrtimeOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDepTimeIn
        '
        Me.lblDepTimeIn.AutoSize = True
        Me.lblDepTimeIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDepTimeIn.Location = New System.Drawing.Point(16, 216)
        Me.lblDepTimeIn.Name = "lblDepTimeIn"
        Me.lblDepTimeIn.Size = New System.Drawing.Size(66, 13)
        Me.lblDepTimeIn.TabIndex = 78
        Me.lblDepTimeIn.Text = "Pickup Time"
        Me.lblDepTimeIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtToOut
        '
        Me.txtToOut.Location = New System.Drawing.Point(87, 77)
        Me.txtToOut.MaxLength = 80
        Me.txtToOut.Multiline = True
        Me.txtToOut.Name = "txtToOut"
        Me.txtToOut.Size = New System.Drawing.Size(165, 46)
        Me.txtToOut.TabIndex = 2
        Me.TT1.SetToolTip(Me.txtToOut, "Enter for Addl Lines")
        '
        'lbToOut
        '
        Me.lbToOut.AutoSize = True
        Me.lbToOut.ForeColor = System.Drawing.Color.Red
        Me.lbToOut.Location = New System.Drawing.Point(61, 77)
        Me.lbToOut.Name = "lbToOut"
        Me.lbToOut.Size = New System.Drawing.Size(20, 13)
        Me.lbToOut.TabIndex = 83
        Me.lbToOut.Text = "To"
        Me.lbToOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbToIn
        '
        Me.lbToIn.AutoSize = True
        Me.lbToIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbToIn.Location = New System.Drawing.Point(62, 77)
        Me.lbToIn.Name = "lbToIn"
        Me.lbToIn.Size = New System.Drawing.Size(20, 13)
        Me.lbToIn.TabIndex = 19
        Me.lbToIn.Text = "To"
        Me.lbToIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtToIn
        '
        Me.txtToIn.Location = New System.Drawing.Point(91, 77)
        Me.txtToIn.MaxLength = 80
        Me.txtToIn.Multiline = True
        Me.txtToIn.Name = "txtToIn"
        Me.txtToIn.Size = New System.Drawing.Size(165, 46)
        Me.txtToIn.TabIndex = 2
        Me.TT1.SetToolTip(Me.txtToIn, "Enter for Addl Lines")
        '
        'lblConfIn
        '
        Me.lblConfIn.AutoSize = True
        Me.lblConfIn.CausesValidation = False
        Me.lblConfIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConfIn.Location = New System.Drawing.Point(43, 308)
        Me.lblConfIn.Name = "lblConfIn"
        Me.lblConfIn.Size = New System.Drawing.Size(39, 13)
        Me.lblConfIn.TabIndex = 84
        Me.lblConfIn.Tag = "v"
        Me.lblConfIn.Text = "Conf #"
        Me.lblConfIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtConfIn
        '
        Me.txtConfIn.BackColor = System.Drawing.Color.LightYellow
        Me.txtConfIn.Location = New System.Drawing.Point(91, 304)
        Me.txtConfIn.MaxLength = 20
        Me.txtConfIn.Name = "txtConfIn"
        Me.txtConfIn.Size = New System.Drawing.Size(98, 20)
        Me.txtConfIn.TabIndex = 11
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(289, 202)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(19, 23)
        Me.btnCopy.TabIndex = 27
        Me.btnCopy.Text = ">"
        Me.TT1.SetToolTip(Me.btnCopy, "Copy and Reverse")
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'cbxRT
        '
        Me.cbxRT.AutoSize = True
        Me.cbxRT.Location = New System.Drawing.Point(279, 37)
        Me.cbxRT.Name = "cbxRT"
        Me.cbxRT.Size = New System.Drawing.Size(57, 17)
        Me.cbxRT.TabIndex = 4
        Me.cbxRT.Text = "Limo 2"
        Me.TT1.SetToolTip(Me.cbxRT, "Enable Second Limo")
        Me.cbxRT.UseVisualStyleBackColor = True
        '
        'lbAPCodeOut
        '
        Me.lbAPCodeOut.AutoSize = True
        Me.lbAPCodeOut.ForeColor = System.Drawing.Color.Red
        Me.lbAPCodeOut.Location = New System.Drawing.Point(16, 9)
        Me.lbAPCodeOut.Name = "lbAPCodeOut"
        Me.lbAPCodeOut.Size = New System.Drawing.Size(65, 13)
        Me.lbAPCodeOut.TabIndex = 88
        Me.lbAPCodeOut.Text = "Airport Code"
        Me.lbAPCodeOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAPCodeOut
        '
        Me.txtAPCodeOut.Location = New System.Drawing.Point(87, 5)
        Me.txtAPCodeOut.MaxLength = 3
        Me.txtAPCodeOut.Name = "txtAPCodeOut"
        Me.txtAPCodeOut.Size = New System.Drawing.Size(54, 20)
        Me.txtAPCodeOut.TabIndex = 0
        '
        'txtAPcodeIn
        '
        Me.txtAPcodeIn.Location = New System.Drawing.Point(91, 5)
        Me.txtAPcodeIn.MaxLength = 3
        Me.txtAPcodeIn.Name = "txtAPcodeIn"
        Me.txtAPcodeIn.Size = New System.Drawing.Size(54, 20)
        Me.txtAPcodeIn.TabIndex = 0
        '
        'lbAPCodeIn
        '
        Me.lbAPCodeIn.AutoSize = True
        Me.lbAPCodeIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbAPCodeIn.Location = New System.Drawing.Point(17, 9)
        Me.lbAPCodeIn.Name = "lbAPCodeIn"
        Me.lbAPCodeIn.Size = New System.Drawing.Size(65, 13)
        Me.lbAPCodeIn.TabIndex = 90
        Me.lbAPCodeIn.Text = "Airport Code"
        Me.lbAPCodeIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblCommOut)
        Me.Panel1.Controls.Add(Me.txtCommOut)
        Me.Panel1.Controls.Add(Me.txtOutProvCtc)
        Me.Panel1.Controls.Add(Me.lblOutProvCtc)
        Me.Panel1.Controls.Add(Me.txtSplInstOut)
        Me.Panel1.Controls.Add(Me.lbSplInst1)
        Me.Panel1.Controls.Add(Me.lbAPCodeOut)
        Me.Panel1.Controls.Add(Me.lblFromOut)
        Me.Panel1.Controls.Add(Me.lbProvOut)
        Me.Panel1.Controls.Add(Me.txtAPCodeOut)
        Me.Panel1.Controls.Add(Me.txtFromOut)
        Me.Panel1.Controls.Add(Me.txtProvOut)
        Me.Panel1.Controls.Add(Me.lblDepTimeOut)
        Me.Panel1.Controls.Add(Me.dtpDepTimeOut)
        Me.Panel1.Controls.Add(Me.lblAmountOut)
        Me.Panel1.Controls.Add(Me.txtAmountOut)
        Me.Panel1.Controls.Add(Me.lblCfmOut)
        Me.Panel1.Controls.Add(Me.txtConfOut)
        Me.Panel1.Controls.Add(Me.txtToOut)
        Me.Panel1.Controls.Add(Me.lbVehTypeOut)
        Me.Panel1.Controls.Add(Me.lbToOut)
        Me.Panel1.Controls.Add(Me.txtVehTypeOut)
        Me.Panel1.Controls.Add(Me.lbArrtimeOut)
        Me.Panel1.Controls.Add(Me.dtpArrTimeOut)
        Me.Panel1.Location = New System.Drawing.Point(7, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(276, 342)
        Me.Panel1.TabIndex = 3
        Me.Panel1.TabStop = True
        '
        'lblCommOut
        '
        Me.lblCommOut.AutoSize = True
        Me.lblCommOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCommOut.Location = New System.Drawing.Point(147, 285)
        Me.lblCommOut.Name = "lblCommOut"
        Me.lblCommOut.Size = New System.Drawing.Size(36, 13)
        Me.lblCommOut.TabIndex = 92
        Me.lblCommOut.Text = "Comm"
        Me.lblCommOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCommOut
        '
        Me.txtCommOut.BackColor = System.Drawing.Color.White
        Me.txtCommOut.Location = New System.Drawing.Point(189, 281)
        Me.txtCommOut.MaxLength = 9
        Me.txtCommOut.Name = "txtCommOut"
        Me.txtCommOut.Size = New System.Drawing.Size(54, 20)
        Me.txtCommOut.TabIndex = 10
        Me.TT1.SetToolTip(Me.txtCommOut, "Commission")
        '
        'txtOutProvCtc
        '
        Me.txtOutProvCtc.Location = New System.Drawing.Point(87, 149)
        Me.txtOutProvCtc.MaxLength = 30
        Me.txtOutProvCtc.Name = "txtOutProvCtc"
        Me.txtOutProvCtc.Size = New System.Drawing.Size(165, 20)
        Me.txtOutProvCtc.TabIndex = 4
        Me.TT1.SetToolTip(Me.txtOutProvCtc, "Limo Phone Contact")
        '
        'lblOutProvCtc
        '
        Me.lblOutProvCtc.AutoSize = True
        Me.lblOutProvCtc.ForeColor = System.Drawing.Color.Red
        Me.lblOutProvCtc.Location = New System.Drawing.Point(13, 153)
        Me.lblOutProvCtc.Name = "lblOutProvCtc"
        Me.lblOutProvCtc.Size = New System.Drawing.Size(68, 13)
        Me.lblOutProvCtc.TabIndex = 90
        Me.lblOutProvCtc.Text = "Provider Ctc:"
        Me.lblOutProvCtc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSplInstOut
        '
        Me.txtSplInstOut.Location = New System.Drawing.Point(87, 172)
        Me.txtSplInstOut.MaxLength = 120
        Me.txtSplInstOut.Multiline = True
        Me.txtSplInstOut.Name = "txtSplInstOut"
        Me.txtSplInstOut.Size = New System.Drawing.Size(165, 37)
        Me.txtSplInstOut.TabIndex = 5
        Me.TT1.SetToolTip(Me.txtSplInstOut, "Use Ctrl-Enter for Addl Lines")
        '
        'lbSplInst1
        '
        Me.lbSplInst1.AutoSize = True
        Me.lbSplInst1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSplInst1.Location = New System.Drawing.Point(39, 172)
        Me.lbSplInst1.Name = "lbSplInst1"
        Me.lbSplInst1.Size = New System.Drawing.Size(42, 13)
        Me.lbSplInst1.TabIndex = 89
        Me.lbSplInst1.Text = "Spl Inst"
        Me.lbSplInst1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblCommIn)
        Me.Panel2.Controls.Add(Me.txtCommIn)
        Me.Panel2.Controls.Add(Me.txtInProvCtc)
        Me.Panel2.Controls.Add(Me.lblInProvCtc)
        Me.Panel2.Controls.Add(Me.txtSplInstIn)
        Me.Panel2.Controls.Add(Me.lbSplInst2)
        Me.Panel2.Controls.Add(Me.lbAPCodeIn)
        Me.Panel2.Controls.Add(Me.lblFromIn)
        Me.Panel2.Controls.Add(Me.txtAPcodeIn)
        Me.Panel2.Controls.Add(Me.lbToIn)
        Me.Panel2.Controls.Add(Me.lbProvIn)
        Me.Panel2.Controls.Add(Me.txtFromIn)
        Me.Panel2.Controls.Add(Me.txtToIn)
        Me.Panel2.Controls.Add(Me.txtProvIn)
        Me.Panel2.Controls.Add(Me.lblArrTimeIn)
        Me.Panel2.Controls.Add(Me.txtConfIn)
        Me.Panel2.Controls.Add(Me.dtpArrTimeIn)
        Me.Panel2.Controls.Add(Me.lblConfIn)
        Me.Panel2.Controls.Add(Me.lblAmountIn)
        Me.Panel2.Controls.Add(Me.dtpDepTimeIn)
        Me.Panel2.Controls.Add(Me.txtAmountIn)
        Me.Panel2.Controls.Add(Me.lblDepTimeIn)
        Me.Panel2.Controls.Add(Me.lbVehTypeIn)
        Me.Panel2.Controls.Add(Me.txtVehTypeIn)
        Me.Panel2.Location = New System.Drawing.Point(324, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(285, 342)
        Me.Panel2.TabIndex = 6
        Me.Panel2.TabStop = True
        '
        'lblCommIn
        '
        Me.lblCommIn.AutoSize = True
        Me.lblCommIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCommIn.Location = New System.Drawing.Point(173, 285)
        Me.lblCommIn.Name = "lblCommIn"
        Me.lblCommIn.Size = New System.Drawing.Size(36, 13)
        Me.lblCommIn.TabIndex = 94
        Me.lblCommIn.Text = "Comm"
        Me.lblCommIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCommIn
        '
        Me.txtCommIn.BackColor = System.Drawing.Color.White
        Me.txtCommIn.Location = New System.Drawing.Point(215, 281)
        Me.txtCommIn.MaxLength = 9
        Me.txtCommIn.Name = "txtCommIn"
        Me.txtCommIn.Size = New System.Drawing.Size(54, 20)
        Me.txtCommIn.TabIndex = 10
        Me.TT1.SetToolTip(Me.txtCommIn, "Commission")
        '
        'txtInProvCtc
        '
        Me.txtInProvCtc.Location = New System.Drawing.Point(91, 149)
        Me.txtInProvCtc.MaxLength = 30
        Me.txtInProvCtc.Name = "txtInProvCtc"
        Me.txtInProvCtc.Size = New System.Drawing.Size(165, 20)
        Me.txtInProvCtc.TabIndex = 4
        Me.TT1.SetToolTip(Me.txtInProvCtc, "Limo Phone Contact")
        '
        'lblInProvCtc
        '
        Me.lblInProvCtc.AutoSize = True
        Me.lblInProvCtc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInProvCtc.Location = New System.Drawing.Point(14, 153)
        Me.lblInProvCtc.Name = "lblInProvCtc"
        Me.lblInProvCtc.Size = New System.Drawing.Size(68, 13)
        Me.lblInProvCtc.TabIndex = 92
        Me.lblInProvCtc.Text = "Provider Ctc:"
        Me.lblInProvCtc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSplInstIn
        '
        Me.txtSplInstIn.Location = New System.Drawing.Point(91, 172)
        Me.txtSplInstIn.MaxLength = 120
        Me.txtSplInstIn.Multiline = True
        Me.txtSplInstIn.Name = "txtSplInstIn"
        Me.txtSplInstIn.Size = New System.Drawing.Size(165, 37)
        Me.txtSplInstIn.TabIndex = 5
        Me.TT1.SetToolTip(Me.txtSplInstIn, "Use Ctrl-Enter for Addl Lines")
        '
        'lbSplInst2
        '
        Me.lbSplInst2.AutoSize = True
        Me.lbSplInst2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSplInst2.Location = New System.Drawing.Point(40, 172)
        Me.lbSplInst2.Name = "lbSplInst2"
        Me.lbSplInst2.Size = New System.Drawing.Size(42, 13)
        Me.lbSplInst2.TabIndex = 91
        Me.lbSplInst2.Text = "Spl Inst"
        Me.lbSplInst2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRII
        '
        Me.txtRII.Location = New System.Drawing.Point(109, 461)
        Me.txtRII.MaxLength = 200
        Me.txtRII.Multiline = True
        Me.txtRII.Name = "txtRII"
        Me.txtRII.Size = New System.Drawing.Size(407, 60)
        Me.txtRII.TabIndex = 13
        Me.txtRII.Text = "CANCELLATION POLICY: USA AND CANADA - 4 HOURS PRIOR TO DISPATCH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-NO SHOW- CHARGES MAY APPL" & _
    "Y TO ANY LATE CANCELLATION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IF YOU CANNOT LOCATE YOUR DRIVER, PLEASE CALL NUMBER ABOVE"
        Me.TT1.SetToolTip(Me.txtRII, "Enter for Addl Lines")
        '
        'lblRIILines
        '
        Me.lblRIILines.AutoSize = True
        Me.lblRIILines.Location = New System.Drawing.Point(40, 461)
        Me.lblRIILines.Name = "lblRIILines"
        Me.lblRIILines.Size = New System.Drawing.Size(49, 13)
        Me.lblRIILines.TabIndex = 18
        Me.lblRIILines.Text = "RII Lines"
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(456, 432)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 118
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'cboPsgrAssoc1
        '
        Me.cboPsgrAssoc1.BackColor = System.Drawing.SystemColors.Window
        Me.cboPsgrAssoc1.CausesValidation = False
        Me.cboPsgrAssoc1.FormattingEnabled = True
        Me.cboPsgrAssoc1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPsgrAssoc1.Location = New System.Drawing.Point(232, 35)
        Me.cboPsgrAssoc1.Name = "cboPsgrAssoc1"
        Me.cboPsgrAssoc1.Size = New System.Drawing.Size(37, 21)
        Me.cboPsgrAssoc1.TabIndex = 119
        '
        'lpPsgrAssoc1
        '
        Me.lpPsgrAssoc1.AutoSize = True
        Me.lpPsgrAssoc1.CausesValidation = False
        Me.lpPsgrAssoc1.Location = New System.Drawing.Point(180, 39)
        Me.lpPsgrAssoc1.Name = "lpPsgrAssoc1"
        Me.lpPsgrAssoc1.Size = New System.Drawing.Size(46, 13)
        Me.lpPsgrAssoc1.TabIndex = 120
        Me.lpPsgrAssoc1.Text = "Psgr  /P"
        '
        'frmLimo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(630, 585)
        Me.ControlBox = False
        Me.Controls.Add(Me.cboPsgrAssoc1)
        Me.Controls.Add(Me.lpPsgrAssoc1)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.txtRII)
        Me.Controls.Add(Me.lblRIILines)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cbxRT)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.lblPayMethod)
        Me.Controls.Add(Me.txtCCExp)
        Me.Controls.Add(Me.cboPayMethod)
        Me.Controls.Add(Me.lblCCExp)
        Me.Controls.Add(Me.txtCCType)
        Me.Controls.Add(Me.lblCCtype)
        Me.Controls.Add(Me.txtCCNum)
        Me.Controls.Add(Me.lblCCNum)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lbTT)
        Me.Controls.Add(Me.cboLimoCo)
        Me.Controls.Add(Me.lblLimoCo)
        Me.Controls.Add(Me.cbxPPD)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLimo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Limo"
        CType(Me.VendorBindingSrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvlTypeBindingSrc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VendorBindingSrc.Sort = "Company"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblFromOut As System.Windows.Forms.Label
    Friend WithEvents lblFromIn As System.Windows.Forms.Label
    Friend WithEvents lbProvOut As System.Windows.Forms.Label
    Friend WithEvents lbProvIn As System.Windows.Forms.Label
    Friend WithEvents txtFromOut As System.Windows.Forms.TextBox
    Friend WithEvents txtFromIn As System.Windows.Forms.TextBox
    Friend WithEvents txtProvOut As System.Windows.Forms.TextBox
    Friend WithEvents txtProvIn As System.Windows.Forms.TextBox
    Friend WithEvents lblDepTimeOut As System.Windows.Forms.Label
    Friend WithEvents lblArrTimeIn As System.Windows.Forms.Label
    Friend WithEvents dtpDepTimeOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTimeIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAmountOut As System.Windows.Forms.Label
    Friend WithEvents txtAmountOut As System.Windows.Forms.TextBox
    Friend WithEvents cbxPPD As System.Windows.Forms.CheckBox
    Friend WithEvents lblAmountIn As System.Windows.Forms.Label
    Friend WithEvents txtAmountIn As System.Windows.Forms.TextBox
    Friend WithEvents cboLimoCo As System.Windows.Forms.ComboBox
    Friend WithEvents lblLimoCo As System.Windows.Forms.Label
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents lbTT As System.Windows.Forms.Label
    Friend WithEvents txtConfOut As System.Windows.Forms.TextBox
    Friend WithEvents lblCfmOut As System.Windows.Forms.Label
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents txtCCType As System.Windows.Forms.TextBox
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents txtVehTypeOut As System.Windows.Forms.TextBox
    Friend WithEvents lbVehTypeOut As System.Windows.Forms.Label
    Friend WithEvents txtVehTypeIn As System.Windows.Forms.TextBox
    Friend WithEvents lbVehTypeIn As System.Windows.Forms.Label
    Friend WithEvents dtpDepTimeIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTimeOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbArrtimeOut As System.Windows.Forms.Label
    Friend WithEvents lblDepTimeIn As System.Windows.Forms.Label
    Friend WithEvents txtToOut As System.Windows.Forms.TextBox
    Friend WithEvents lbToOut As System.Windows.Forms.Label
    Friend WithEvents lbToIn As System.Windows.Forms.Label
    Friend WithEvents txtToIn As System.Windows.Forms.TextBox
    Friend WithEvents lblConfIn As System.Windows.Forms.Label
    Friend WithEvents txtConfIn As System.Windows.Forms.TextBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents VendorBindingSrc As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents TvlTypeBindingSrc As System.Windows.Forms.BindingSource
    Friend WithEvents cbxRT As System.Windows.Forms.CheckBox
    Friend WithEvents lbAPCodeOut As System.Windows.Forms.Label
    Friend WithEvents txtAPCodeOut As System.Windows.Forms.TextBox
    Friend WithEvents txtAPcodeIn As System.Windows.Forms.TextBox
    Friend WithEvents lbAPCodeIn As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtSplInstOut As System.Windows.Forms.TextBox
    Friend WithEvents lbSplInst1 As System.Windows.Forms.Label
    Friend WithEvents txtSplInstIn As System.Windows.Forms.TextBox
    Friend WithEvents lbSplInst2 As System.Windows.Forms.Label
    Friend WithEvents TT1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblRIILines As System.Windows.Forms.Label
    Friend WithEvents txtRII As System.Windows.Forms.TextBox
    Friend WithEvents txtOutProvCtc As System.Windows.Forms.TextBox
    Friend WithEvents lblOutProvCtc As System.Windows.Forms.Label
    Friend WithEvents txtInProvCtc As System.Windows.Forms.TextBox
    Friend WithEvents lblInProvCtc As System.Windows.Forms.Label
    Friend WithEvents lblCommOut As System.Windows.Forms.Label
    Friend WithEvents txtCommOut As System.Windows.Forms.TextBox
    Friend WithEvents lblCommIn As System.Windows.Forms.Label
    Friend WithEvents txtCommIn As System.Windows.Forms.TextBox
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox
    Friend WithEvents cboPsgrAssoc1 As System.Windows.Forms.ComboBox
    Friend WithEvents lpPsgrAssoc1 As System.Windows.Forms.Label
End Class
