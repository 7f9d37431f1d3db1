<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTurAccting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTurAccting))
        Me.txtTtlPrice = New System.Windows.Forms.TextBox()
        Me.lblTtlPrice = New System.Windows.Forms.Label()
        Me.dtpFD = New System.Windows.Forms.DateTimePicker()
        Me.txtFC = New System.Windows.Forms.TextBox()
        Me.lblFD = New System.Windows.Forms.Label()
        Me.lblFC = New System.Windows.Forms.Label()
        Me.lblFamt = New System.Windows.Forms.Label()
        Me.txtFA = New System.Windows.Forms.TextBox()
        Me.txtCCExp = New System.Windows.Forms.TextBox()
        Me.txtCCNum = New System.Windows.Forms.TextBox()
        Me.lblCCExp = New System.Windows.Forms.Label()
        Me.lblCCNum = New System.Windows.Forms.Label()
        Me.lblCCtype = New System.Windows.Forms.Label()
        Me.txtCCType = New System.Windows.Forms.TextBox()
        Me.lblPayDt = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblRcvDate = New System.Windows.Forms.Label()
        Me.dtpRcvDt = New System.Windows.Forms.DateTimePicker()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblInvType = New System.Windows.Forms.Label()
        Me.lblITVar = New System.Windows.Forms.Label()
        Me.lblMsType = New System.Windows.Forms.Label()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.cboWhichTur = New System.Windows.Forms.ComboBox()
        Me.lblWhichCru = New System.Windows.Forms.Label()
        Me.cboTourco = New System.Windows.Forms.ComboBox()
        Me.TVendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1()
        Me.txtConf = New System.Windows.Forms.TextBox()
        Me.txtSegCity = New System.Windows.Forms.TextBox()
        Me.txtNumPax = New System.Windows.Forms.TextBox()
        Me.dtpRet = New System.Windows.Forms.DateTimePicker()
        Me.dtpDep = New System.Windows.Forms.DateTimePicker()
        Me.lblCfm = New System.Windows.Forms.Label()
        Me.lblSeg = New System.Windows.Forms.Label()
        Me.lblTourCo = New System.Windows.Forms.Label()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.lblRet = New System.Windows.Forms.Label()
        Me.lblDep = New System.Windows.Forms.Label()
        Me.cboGroup = New System.Windows.Forms.ComboBox()
        Me.lblGroup = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.txtComm = New System.Windows.Forms.TextBox()
        Me.lblComm = New System.Windows.Forms.Label()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTtlPrice
        '
        Me.txtTtlPrice.BackColor = System.Drawing.Color.LightYellow
        Me.txtTtlPrice.Location = New System.Drawing.Point(120, 116)
        Me.txtTtlPrice.Name = "txtTtlPrice"
        Me.txtTtlPrice.Size = New System.Drawing.Size(72, 20)
        Me.txtTtlPrice.TabIndex = 8
        '
        'lblTtlPrice
        '
        Me.lblTtlPrice.AutoSize = True
        Me.lblTtlPrice.ForeColor = System.Drawing.Color.Red
        Me.lblTtlPrice.Location = New System.Drawing.Point(9, 120)
        Me.lblTtlPrice.Name = "lblTtlPrice"
        Me.lblTtlPrice.Size = New System.Drawing.Size(105, 13)
        Me.lblTtlPrice.TabIndex = 33
        Me.lblTtlPrice.Tag = ""
        Me.lblTtlPrice.Text = "Amount Rcvd Today"
        Me.lblTtlPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpFD
        '
        Me.dtpFD.BackColor = System.Drawing.Color.LightYellow
        Me.dtpFD.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpFD.CustomFormat = "MM/dd/yy"
        Me.dtpFD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFD.Location = New System.Drawing.Point(397, 204)
        Me.dtpFD.Name = "dtpFD"
        Me.dtpFD.Size = New System.Drawing.Size(77, 20)
        Me.dtpFD.TabIndex = 18
        '
        'txtFC
        '
        Me.txtFC.BackColor = System.Drawing.Color.LightYellow
        Me.txtFC.Location = New System.Drawing.Point(237, 204)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(64, 20)
        Me.txtFC.TabIndex = 17
        '
        'lblFD
        '
        Me.lblFD.AutoSize = True
        Me.lblFD.ForeColor = System.Drawing.Color.Red
        Me.lblFD.Location = New System.Drawing.Point(310, 208)
        Me.lblFD.Name = "lblFD"
        Me.lblFD.Size = New System.Drawing.Size(78, 13)
        Me.lblFD.TabIndex = 41
        Me.lblFD.Text = "Final Due Date"
        Me.lblFD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFC
        '
        Me.lblFC.AutoSize = True
        Me.lblFC.ForeColor = System.Drawing.Color.Red
        Me.lblFC.Location = New System.Drawing.Point(167, 208)
        Me.lblFC.Name = "lblFC"
        Me.lblFC.Size = New System.Drawing.Size(61, 13)
        Me.lblFC.TabIndex = 40
        Me.lblFC.Text = "Final Comm"
        Me.lblFC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFamt
        '
        Me.lblFamt.AutoSize = True
        Me.lblFamt.ForeColor = System.Drawing.Color.Red
        Me.lblFamt.Location = New System.Drawing.Point(9, 208)
        Me.lblFamt.Name = "lblFamt"
        Me.lblFamt.Size = New System.Drawing.Size(68, 13)
        Me.lblFamt.TabIndex = 39
        Me.lblFamt.Text = "Final Amount"
        Me.lblFamt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFA
        '
        Me.txtFA.BackColor = System.Drawing.Color.LightYellow
        Me.txtFA.Location = New System.Drawing.Point(86, 204)
        Me.txtFA.Name = "txtFA"
        Me.txtFA.Size = New System.Drawing.Size(72, 20)
        Me.txtFA.TabIndex = 16
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(306, 171)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 14
        Me.txtCCExp.Tag = "fopboxes"
        Me.txtCCExp.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(192, 171)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 13
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(306, 152)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(51, 13)
        Me.lblCCExp.TabIndex = 42
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.AutoSize = True
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(192, 152)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(61, 13)
        Me.lblCCNum.TabIndex = 41
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.AutoSize = True
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(145, 152)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(48, 13)
        Me.lblCCtype.TabIndex = 40
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCType
        '
        Me.txtCCType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCCType.Location = New System.Drawing.Point(145, 171)
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 12
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblPayDt
        '
        Me.lblPayDt.AutoSize = True
        Me.lblPayDt.ForeColor = System.Drawing.Color.Red
        Me.lblPayDt.Location = New System.Drawing.Point(363, 152)
        Me.lblPayDt.Name = "lblPayDt"
        Me.lblPayDt.Size = New System.Drawing.Size(69, 13)
        Me.lblPayDt.TabIndex = 42
        Me.lblPayDt.Text = "Ck Due Date"
        Me.lblPayDt.Visible = False
        '
        'dtpPayDate
        '
        Me.dtpPayDate.BackColor = System.Drawing.Color.LightYellow
        Me.dtpPayDate.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpPayDate.CustomFormat = "MM/dd/yy"
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(357, 171)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(77, 20)
        Me.dtpPayDate.TabIndex = 15
        Me.dtpPayDate.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(255, 272)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 19
        Me.btnOK.Text = "&Next"
        '
        'lblRcvDate
        '
        Me.lblRcvDate.AutoSize = True
        Me.lblRcvDate.ForeColor = System.Drawing.Color.Red
        Me.lblRcvDate.Location = New System.Drawing.Point(325, 120)
        Me.lblRcvDate.Name = "lblRcvDate"
        Me.lblRcvDate.Size = New System.Drawing.Size(59, 13)
        Me.lblRcvDate.TabIndex = 47
        Me.lblRcvDate.Text = "Rcvd Date"
        Me.lblRcvDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpRcvDt
        '
        Me.dtpRcvDt.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRcvDt.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpRcvDt.CustomFormat = "MM/dd/yy"
        Me.dtpRcvDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRcvDt.Location = New System.Drawing.Point(390, 116)
        Me.dtpRcvDt.Name = "dtpRcvDt"
        Me.dtpRcvDt.Size = New System.Drawing.Size(77, 20)
        Me.dtpRcvDt.TabIndex = 10
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(165, 272)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 20
        Me.btnBack.Text = "&Previous"
        '
        'lblInvType
        '
        Me.lblInvType.Location = New System.Drawing.Point(12, 8)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(72, 13)
        Me.lblInvType.TabIndex = 0
        Me.lblInvType.Tag = ""
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblITVar
        '
        Me.lblITVar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITVar.Location = New System.Drawing.Point(156, 8)
        Me.lblITVar.Name = "lblITVar"
        Me.lblITVar.Size = New System.Drawing.Size(72, 13)
        Me.lblITVar.TabIndex = 1
        Me.lblITVar.Tag = ""
        '
        'lblMsType
        '
        Me.lblMsType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsType.Location = New System.Drawing.Point(90, 8)
        Me.lblMsType.Name = "lblMsType"
        Me.lblMsType.Size = New System.Drawing.Size(53, 13)
        Me.lblMsType.TabIndex = 51
        Me.lblMsType.Tag = ""
        '
        'cboPayMethod
        '
        Me.cboPayMethod.AutoCompleteCustomSource.AddRange(New String() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Me.cboPayMethod.FormattingEnabled = True
        Me.cboPayMethod.Items.AddRange(New Object() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.Location = New System.Drawing.Point(12, 171)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 11
        '
        'lblPayMethod
        '
        Me.lblPayMethod.AutoSize = True
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(12, 152)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(87, 13)
        Me.lblPayMethod.TabIndex = 61
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWhichTur
        '
        Me.cboWhichTur.FormattingEnabled = True
        Me.cboWhichTur.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th"})
        Me.cboWhichTur.Location = New System.Drawing.Point(340, 61)
        Me.cboWhichTur.Name = "cboWhichTur"
        Me.cboWhichTur.Size = New System.Drawing.Size(48, 21)
        Me.cboWhichTur.TabIndex = 4
        Me.cboWhichTur.Text = "1st"
        '
        'lblWhichCru
        '
        Me.lblWhichCru.AutoSize = True
        Me.lblWhichCru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWhichCru.Location = New System.Drawing.Point(394, 65)
        Me.lblWhichCru.Name = "lblWhichCru"
        Me.lblWhichCru.Size = New System.Drawing.Size(89, 13)
        Me.lblWhichCru.TabIndex = 63
        Me.lblWhichCru.Text = "Tour on this PNR"
        Me.lblWhichCru.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTourco
        '
        Me.cboTourco.DataSource = Me.TVendorBindingSource
        Me.cboTourco.DisplayMember = "Company"
        Me.cboTourco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTourco.FormattingEnabled = True
        Me.cboTourco.Location = New System.Drawing.Point(120, 61)
        Me.cboTourco.Name = "cboTourco"
        Me.cboTourco.Size = New System.Drawing.Size(187, 21)
        Me.cboTourco.TabIndex = 3
        Me.cboTourco.ValueMember = "IID"
        '
        'TVendorBindingSource
        '
        Me.TVendorBindingSource.DataMember = "TVendor"
        Me.TVendorBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.Location = New System.Drawing.Point(211, 88)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 6
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(120, 88)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 5
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(443, 36)
        Me.txtNumPax.Name = "txtNumPax"
        Me.txtNumPax.Size = New System.Drawing.Size(24, 20)
        Me.txtNumPax.TabIndex = 2
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(291, 35)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 1
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(120, 35)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(96, 20)
        Me.dtpDep.TabIndex = 0
        '
        'lblCfm
        '
        Me.lblCfm.AutoSize = True
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(166, 92)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(39, 13)
        Me.lblCfm.TabIndex = 78
        Me.lblCfm.Tag = "v"
        Me.lblCfm.Text = "Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSeg
        '
        Me.lblSeg.AutoSize = True
        Me.lblSeg.ForeColor = System.Drawing.Color.Red
        Me.lblSeg.Location = New System.Drawing.Point(65, 92)
        Me.lblSeg.Name = "lblSeg"
        Me.lblSeg.Size = New System.Drawing.Size(49, 13)
        Me.lblSeg.TabIndex = 76
        Me.lblSeg.Text = "Tour City"
        Me.lblSeg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTourCo
        '
        Me.lblTourCo.AutoSize = True
        Me.lblTourCo.ForeColor = System.Drawing.Color.Red
        Me.lblTourCo.Location = New System.Drawing.Point(38, 65)
        Me.lblTourCo.Name = "lblTourCo"
        Me.lblTourCo.Size = New System.Drawing.Size(76, 13)
        Me.lblTourCo.TabIndex = 72
        Me.lblTourCo.Text = "Tour Company"
        Me.lblTourCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(394, 39)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(43, 13)
        Me.lblNumPax.TabIndex = 69
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRet
        '
        Me.lblRet.AutoSize = True
        Me.lblRet.ForeColor = System.Drawing.Color.Red
        Me.lblRet.Location = New System.Drawing.Point(222, 39)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(65, 13)
        Me.lblRet.TabIndex = 68
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDep
        '
        Me.lblDep.AutoSize = True
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(49, 39)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(65, 13)
        Me.lblDep.TabIndex = 66
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(371, 88)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 7
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(330, 92)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(36, 13)
        Me.lblGroup.TabIndex = 82
        Me.lblGroup.Tag = ""
        Me.lblGroup.Text = "Group"
        Me.lblGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(62, 260)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(15, 13)
        Me.lblErr.TabIndex = 84
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtComm
        '
        Me.txtComm.BackColor = System.Drawing.Color.LightYellow
        Me.txtComm.Location = New System.Drawing.Point(243, 116)
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(64, 20)
        Me.txtComm.TabIndex = 9
        '
        'lblComm
        '
        Me.lblComm.AutoSize = True
        Me.lblComm.ForeColor = System.Drawing.Color.Red
        Me.lblComm.Location = New System.Drawing.Point(198, 120)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(39, 13)
        Me.lblComm.TabIndex = 86
        Me.lblComm.Text = " Comm"
        Me.lblComm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(93, 239)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 88
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'frmTurAccting
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(495, 320)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.txtComm)
        Me.Controls.Add(Me.lblComm)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.cboTourco)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.txtSegCity)
        Me.Controls.Add(Me.txtNumPax)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblSeg)
        Me.Controls.Add(Me.lblTourCo)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.Controls.Add(Me.lblWhichCru)
        Me.Controls.Add(Me.cboWhichTur)
        Me.Controls.Add(Me.dtpFD)
        Me.Controls.Add(Me.lblPayMethod)
        Me.Controls.Add(Me.lblFD)
        Me.Controls.Add(Me.txtFC)
        Me.Controls.Add(Me.txtCCExp)
        Me.Controls.Add(Me.cboPayMethod)
        Me.Controls.Add(Me.lblFC)
        Me.Controls.Add(Me.txtFA)
        Me.Controls.Add(Me.lblFamt)
        Me.Controls.Add(Me.lblCCExp)
        Me.Controls.Add(Me.txtCCType)
        Me.Controls.Add(Me.lblMsType)
        Me.Controls.Add(Me.lblITVar)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblRcvDate)
        Me.Controls.Add(Me.dtpRcvDt)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtTtlPrice)
        Me.Controls.Add(Me.lblTtlPrice)
        Me.Controls.Add(Me.lblCCtype)
        Me.Controls.Add(Me.lblPayDt)
        Me.Controls.Add(Me.dtpPayDate)
        Me.Controls.Add(Me.txtCCNum)
        Me.Controls.Add(Me.lblCCNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTurAccting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tour Accounting"
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TVendorBindingSource.Sort = "Company"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMsType As System.Windows.Forms.Label
    Friend WithEvents lblITVar As System.Windows.Forms.Label
    Friend WithEvents txtTtlPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblTtlPrice As System.Windows.Forms.Label
    Friend WithEvents lblFamt As System.Windows.Forms.Label
    Friend WithEvents lblFC As System.Windows.Forms.Label
    Friend WithEvents lblFD As System.Windows.Forms.Label
    Friend WithEvents txtFA As System.Windows.Forms.TextBox
    Friend WithEvents txtFC As System.Windows.Forms.TextBox
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents txtCCType As System.Windows.Forms.TextBox
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents lblPayDt As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents dtpFD As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpPayDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRcvDate As System.Windows.Forms.Label
    Friend WithEvents dtpRcvDt As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblInvType As System.Windows.Forms.Label
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblWhichCru As System.Windows.Forms.Label
    Friend WithEvents cboWhichTur As System.Windows.Forms.ComboBox
    Friend WithEvents cboTourco As System.Windows.Forms.ComboBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox
    Friend WithEvents txtSegCity As System.Windows.Forms.TextBox
    Friend WithEvents txtNumPax As System.Windows.Forms.TextBox
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents lblSeg As System.Windows.Forms.Label
    Friend WithEvents lblTourCo As System.Windows.Forms.Label
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents lblComm As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents TVendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox
End Class
