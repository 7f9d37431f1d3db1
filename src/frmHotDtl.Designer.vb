Partial Class frmHotDtl
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents cboNts As System.Windows.Forms.ComboBox
    Friend WithEvents lblNts As System.Windows.Forms.Label
    Friend WithEvents txtHotelName As System.Windows.Forms.TextBox
    Friend WithEvents txthtlCity As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents gbxOptRmk As System.Windows.Forms.GroupBox
    Friend WithEvents txtRII1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRII1 As System.Windows.Forms.Label
    Friend WithEvents txtRII2 As System.Windows.Forms.TextBox
    Friend WithEvents gbxGtd As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNone As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPpd As System.Windows.Forms.RadioButton
    Friend WithEvents rdoGTDCC As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDeduct As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTrack As System.Windows.Forms.RadioButton
    Friend WithEvents gbxRate As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTotal As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNightly As System.Windows.Forms.RadioButton
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents cboCtype As System.Windows.Forms.ComboBox
    Friend WithEvents lblComm As System.Windows.Forms.Label
    Friend WithEvents lblBkTotal As System.Windows.Forms.Label
    Friend WithEvents txtcurr As System.Windows.Forms.TextBox
    Friend WithEvents lblCurr As System.Windows.Forms.Label
    Friend WithEvents txtAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblXLBy As System.Windows.Forms.Label
    Friend WithEvents cboXlBy As System.Windows.Forms.ComboBox
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents cboCardType As System.Windows.Forms.ComboBox
    Friend WithEvents gbxCC As System.Windows.Forms.GroupBox
    Friend WithEvents lblRII2 As System.Windows.Forms.Label
    Friend WithEvents grpBoxcomm As System.Windows.Forms.GroupBox
    Friend WithEvents txtHotelPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblFone As System.Windows.Forms.Label
    Friend WithEvents gbxPpd As System.Windows.Forms.GroupBox
    Friend WithEvents txtPpdAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblppdamt As System.Windows.Forms.Label
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents lblRmType As System.Windows.Forms.Label
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents lblBkgTtl As System.Windows.Forms.Label
    Friend WithEvents rdoSplitRate As System.Windows.Forms.RadioButton
    Friend WithEvents btnSplits As System.Windows.Forms.Button
    Friend WithEvents cbUsePhVenCode As System.Windows.Forms.CheckBox
    Friend WithEvents cboNumpax As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents lpPsgrAssoc As System.Windows.Forms.Label
    Friend WithEvents cboPsgrAssoc As System.Windows.Forms.ComboBox
    Friend WithEvents lbVendO_R As System.Windows.Forms.Label
    Friend WithEvents TT1 As System.Windows.Forms.ToolTip
    Friend WithEvents cboTourCo As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet11 As LorneZo.DataSet1
    Friend WithEvents TVendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbPropCode As System.Windows.Forms.Label
    Friend WithEvents cbxNoPaidLine As System.Windows.Forms.CheckBox
    Friend WithEvents cboRO As System.Windows.Forms.ComboBox
    Friend WithEvents tbSI As System.Windows.Forms.TextBox
    Friend WithEvents lbRmDesc As System.Windows.Forms.Label
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblCkIn As System.Windows.Forms.Label
    Friend WithEvents lblCkOut As System.Windows.Forms.Label
    Friend WithEvents lblHtlName As System.Windows.Forms.Label
    Friend WithEvents lblSegCity As System.Windows.Forms.Label
    Friend WithEvents lblHtlAdd As System.Windows.Forms.Label
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents dtpCkIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCkOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtSegCity As System.Windows.Forms.TextBox
    Friend WithEvents txtHtlAddr As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHotDtl))
        Me.lblCkIn = New System.Windows.Forms.Label()
        Me.lblCkOut = New System.Windows.Forms.Label()
        Me.lblHtlName = New System.Windows.Forms.Label()
        Me.lblSegCity = New System.Windows.Forms.Label()
        Me.lblHtlAdd = New System.Windows.Forms.Label()
        Me.lblCfm = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.dtpCkIn = New System.Windows.Forms.DateTimePicker()
        Me.dtpCkOut = New System.Windows.Forms.DateTimePicker()
        Me.txtSegCity = New System.Windows.Forms.TextBox()
        Me.txtHtlAddr = New System.Windows.Forms.TextBox()
        Me.txtConf = New System.Windows.Forms.TextBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblNts = New System.Windows.Forms.Label()
        Me.cboNts = New System.Windows.Forms.ComboBox()
        Me.txtHotelName = New System.Windows.Forms.TextBox()
        Me.txthtlCity = New System.Windows.Forms.TextBox()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.gbxOptRmk = New System.Windows.Forms.GroupBox()
        Me.lblRII2 = New System.Windows.Forms.Label()
        Me.txtRII2 = New System.Windows.Forms.TextBox()
        Me.txtRII1 = New System.Windows.Forms.TextBox()
        Me.lblRII1 = New System.Windows.Forms.Label()
        Me.gbxGtd = New System.Windows.Forms.GroupBox()
        Me.rdoNone = New System.Windows.Forms.RadioButton()
        Me.rdoPpd = New System.Windows.Forms.RadioButton()
        Me.rdoGTDCC = New System.Windows.Forms.RadioButton()
        Me.lblXLBy = New System.Windows.Forms.Label()
        Me.cboXlBy = New System.Windows.Forms.ComboBox()
        Me.rdoDeduct = New System.Windows.Forms.RadioButton()
        Me.rdoTrack = New System.Windows.Forms.RadioButton()
        Me.gbxRate = New System.Windows.Forms.GroupBox()
        Me.btnSplits = New System.Windows.Forms.Button()
        Me.rdoSplitRate = New System.Windows.Forms.RadioButton()
        Me.lblBkgTtl = New System.Windows.Forms.Label()
        Me.lblBkTotal = New System.Windows.Forms.Label()
        Me.txtcurr = New System.Windows.Forms.TextBox()
        Me.lblCurr = New System.Windows.Forms.Label()
        Me.txtAmt = New System.Windows.Forms.TextBox()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.rdoTotal = New System.Windows.Forms.RadioButton()
        Me.rdoNightly = New System.Windows.Forms.RadioButton()
        Me.txtComm = New System.Windows.Forms.TextBox()
        Me.cboCtype = New System.Windows.Forms.ComboBox()
        Me.lblComm = New System.Windows.Forms.Label()
        Me.txtCCExp = New System.Windows.Forms.TextBox()
        Me.lblCCExp = New System.Windows.Forms.Label()
        Me.lblCCtype = New System.Windows.Forms.Label()
        Me.txtCCNum = New System.Windows.Forms.TextBox()
        Me.lblCCNum = New System.Windows.Forms.Label()
        Me.cboCardType = New System.Windows.Forms.ComboBox()
        Me.gbxCC = New System.Windows.Forms.GroupBox()
        Me.grpBoxcomm = New System.Windows.Forms.GroupBox()
        Me.txtHotelPhone = New System.Windows.Forms.TextBox()
        Me.lblFone = New System.Windows.Forms.Label()
        Me.gbxPpd = New System.Windows.Forms.GroupBox()
        Me.cbxNoPaidLine = New System.Windows.Forms.CheckBox()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.txtPpdAmt = New System.Windows.Forms.TextBox()
        Me.lblppdamt = New System.Windows.Forms.Label()
        Me.lblRmType = New System.Windows.Forms.Label()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.cbUsePhVenCode = New System.Windows.Forms.CheckBox()
        Me.cboNumpax = New System.Windows.Forms.ComboBox()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.lpPsgrAssoc = New System.Windows.Forms.Label()
        Me.cboPsgrAssoc = New System.Windows.Forms.ComboBox()
        Me.lbVendO_R = New System.Windows.Forms.Label()
        Me.cboTourCo = New System.Windows.Forms.ComboBox()
        Me.TVendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New LorneZo.DataSet1()
        Me.TT1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbPropCode = New System.Windows.Forms.Label()
        Me.cboRO = New System.Windows.Forms.ComboBox()
        Me.tbSI = New System.Windows.Forms.TextBox()
        Me.lbRmDesc = New System.Windows.Forms.Label()
        Me.gbxOptRmk.SuspendLayout()
        Me.gbxGtd.SuspendLayout()
        Me.gbxRate.SuspendLayout()
        Me.gbxCC.SuspendLayout()
        Me.grpBoxcomm.SuspendLayout()
        Me.gbxPpd.SuspendLayout()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCkIn
        '
        Me.lblCkIn.AutoSize = True
        Me.lblCkIn.CausesValidation = False
        Me.lblCkIn.ForeColor = System.Drawing.Color.Red
        Me.lblCkIn.Location = New System.Drawing.Point(30, 8)
        Me.lblCkIn.Name = "lblCkIn"
        Me.lblCkIn.Size = New System.Drawing.Size(50, 13)
        Me.lblCkIn.TabIndex = 0
        Me.lblCkIn.Text = "Check In"
        Me.lblCkIn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCkOut
        '
        Me.lblCkOut.AutoSize = True
        Me.lblCkOut.CausesValidation = False
        Me.lblCkOut.ForeColor = System.Drawing.Color.Red
        Me.lblCkOut.Location = New System.Drawing.Point(274, 8)
        Me.lblCkOut.Name = "lblCkOut"
        Me.lblCkOut.Size = New System.Drawing.Size(58, 13)
        Me.lblCkOut.TabIndex = 21
        Me.lblCkOut.Text = "Check Out"
        Me.lblCkOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHtlName
        '
        Me.lblHtlName.AutoSize = True
        Me.lblHtlName.CausesValidation = False
        Me.lblHtlName.ForeColor = System.Drawing.Color.Red
        Me.lblHtlName.Location = New System.Drawing.Point(17, 65)
        Me.lblHtlName.Name = "lblHtlName"
        Me.lblHtlName.Size = New System.Drawing.Size(63, 13)
        Me.lblHtlName.TabIndex = 23
        Me.lblHtlName.Text = "Hotel Name"
        Me.lblHtlName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSegCity
        '
        Me.lblSegCity.AutoSize = True
        Me.lblSegCity.CausesValidation = False
        Me.lblSegCity.ForeColor = System.Drawing.Color.Red
        Me.lblSegCity.Location = New System.Drawing.Point(417, 8)
        Me.lblSegCity.Name = "lblSegCity"
        Me.lblSegCity.Size = New System.Drawing.Size(52, 13)
        Me.lblSegCity.TabIndex = 26
        Me.lblSegCity.Text = "City Code"
        Me.lblSegCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHtlAdd
        '
        Me.lblHtlAdd.AutoSize = True
        Me.lblHtlAdd.CausesValidation = False
        Me.lblHtlAdd.Location = New System.Drawing.Point(32, 89)
        Me.lblHtlAdd.Name = "lblHtlAdd"
        Me.lblHtlAdd.Size = New System.Drawing.Size(45, 13)
        Me.lblHtlAdd.TabIndex = 25
        Me.lblHtlAdd.Text = "Address"
        '
        'lblCfm
        '
        Me.lblCfm.AutoSize = True
        Me.lblCfm.CausesValidation = False
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(528, 8)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(39, 13)
        Me.lblCfm.TabIndex = 32
        Me.lblCfm.Tag = ""
        Me.lblCfm.Text = "Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(243, 358)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 26
        Me.btnNext.Text = "&Next"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(127, 358)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 27
        Me.btnBack.Text = "&Previous"
        '
        'dtpCkIn
        '
        Me.dtpCkIn.BackColor = System.Drawing.Color.LightYellow
        Me.dtpCkIn.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpCkIn.CausesValidation = False
        Me.dtpCkIn.CustomFormat = "MM/dd/yy"
        Me.dtpCkIn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCkIn.Location = New System.Drawing.Point(84, 4)
        Me.dtpCkIn.Name = "dtpCkIn"
        Me.dtpCkIn.Size = New System.Drawing.Size(76, 20)
        Me.dtpCkIn.TabIndex = 0
        '
        'dtpCkOut
        '
        Me.dtpCkOut.BackColor = System.Drawing.Color.LightYellow
        Me.dtpCkOut.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpCkOut.CustomFormat = "MM/dd/yy"
        Me.dtpCkOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCkOut.Location = New System.Drawing.Point(338, 4)
        Me.dtpCkOut.Name = "dtpCkOut"
        Me.dtpCkOut.Size = New System.Drawing.Size(76, 20)
        Me.dtpCkOut.TabIndex = 2
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(477, 4)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 3
        '
        'txtHtlAddr
        '
        Me.txtHtlAddr.CausesValidation = False
        Me.txtHtlAddr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHtlAddr.Location = New System.Drawing.Point(84, 85)
        Me.txtHtlAddr.MaxLength = 30
        Me.txtHtlAddr.Name = "txtHtlAddr"
        Me.txtHtlAddr.Size = New System.Drawing.Size(196, 20)
        Me.txtHtlAddr.TabIndex = 13
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConf.Location = New System.Drawing.Point(576, 4)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 4
        '
        'lblErr
        '
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(114, 384)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(301, 18)
        Me.lblErr.TabIndex = 19
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNts
        '
        Me.lblNts.AutoSize = True
        Me.lblNts.CausesValidation = False
        Me.lblNts.ForeColor = System.Drawing.Color.Red
        Me.lblNts.Location = New System.Drawing.Point(180, 8)
        Me.lblNts.Name = "lblNts"
        Me.lblNts.Size = New System.Drawing.Size(47, 13)
        Me.lblNts.TabIndex = 33
        Me.lblNts.Text = "# Nights"
        Me.lblNts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboNts
        '
        Me.cboNts.BackColor = System.Drawing.Color.LightYellow
        Me.cboNts.FormattingEnabled = True
        Me.cboNts.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14"})
        Me.cboNts.Location = New System.Drawing.Point(224, 4)
        Me.cboNts.Name = "cboNts"
        Me.cboNts.Size = New System.Drawing.Size(44, 21)
        Me.cboNts.TabIndex = 1
        '
        'txtHotelName
        '
        Me.txtHotelName.BackColor = System.Drawing.Color.LightYellow
        Me.txtHotelName.CausesValidation = False
        Me.txtHotelName.Location = New System.Drawing.Point(84, 61)
        Me.txtHotelName.MaxLength = 40
        Me.txtHotelName.Name = "txtHotelName"
        Me.txtHotelName.Size = New System.Drawing.Size(271, 20)
        Me.txtHotelName.TabIndex = 7
        '
        'txthtlCity
        '
        Me.txthtlCity.CausesValidation = False
        Me.txthtlCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txthtlCity.Location = New System.Drawing.Point(84, 109)
        Me.txthtlCity.MaxLength = 25
        Me.txthtlCity.Name = "txthtlCity"
        Me.txthtlCity.Size = New System.Drawing.Size(116, 20)
        Me.txthtlCity.TabIndex = 14
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.CausesValidation = False
        Me.lblCity.Location = New System.Drawing.Point(53, 113)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(24, 13)
        Me.lblCity.TabIndex = 38
        Me.lblCity.Text = "City"
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.CausesValidation = False
        Me.lblState.Location = New System.Drawing.Point(206, 113)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 39
        Me.lblState.Text = "State"
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.CausesValidation = False
        Me.lblZip.Location = New System.Drawing.Point(270, 113)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(22, 13)
        Me.lblZip.TabIndex = 40
        Me.lblZip.Text = "Zip"
        '
        'txtState
        '
        Me.txtState.CausesValidation = False
        Me.txtState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState.Location = New System.Drawing.Point(240, 109)
        Me.txtState.MaxLength = 3
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(28, 20)
        Me.txtState.TabIndex = 15
        '
        'txtZip
        '
        Me.txtZip.CausesValidation = False
        Me.txtZip.Location = New System.Drawing.Point(298, 110)
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(63, 20)
        Me.txtZip.TabIndex = 16
        '
        'gbxOptRmk
        '
        Me.gbxOptRmk.Controls.Add(Me.lblRII2)
        Me.gbxOptRmk.Controls.Add(Me.txtRII2)
        Me.gbxOptRmk.Controls.Add(Me.txtRII1)
        Me.gbxOptRmk.Controls.Add(Me.lblRII1)
        Me.gbxOptRmk.Location = New System.Drawing.Point(357, 177)
        Me.gbxOptRmk.Name = "gbxOptRmk"
        Me.gbxOptRmk.Size = New System.Drawing.Size(272, 65)
        Me.gbxOptRmk.TabIndex = 22
        Me.gbxOptRmk.TabStop = False
        Me.gbxOptRmk.Text = "Optional Rmks"
        '
        'lblRII2
        '
        Me.lblRII2.AutoSize = True
        Me.lblRII2.CausesValidation = False
        Me.lblRII2.Location = New System.Drawing.Point(12, 48)
        Me.lblRII2.Name = "lblRII2"
        Me.lblRII2.Size = New System.Drawing.Size(21, 13)
        Me.lblRII2.TabIndex = 46
        Me.lblRII2.Text = "RII"
        Me.lblRII2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRII2
        '
        Me.txtRII2.AcceptsReturn = True
        Me.txtRII2.CausesValidation = False
        Me.txtRII2.Location = New System.Drawing.Point(40, 44)
        Me.txtRII2.MaxLength = 64
        Me.txtRII2.Name = "txtRII2"
        Me.txtRII2.Size = New System.Drawing.Size(224, 20)
        Me.txtRII2.TabIndex = 1
        '
        'txtRII1
        '
        Me.txtRII1.AcceptsReturn = True
        Me.txtRII1.CausesValidation = False
        Me.txtRII1.Location = New System.Drawing.Point(40, 20)
        Me.txtRII1.MaxLength = 64
        Me.txtRII1.Name = "txtRII1"
        Me.txtRII1.Size = New System.Drawing.Size(224, 20)
        Me.txtRII1.TabIndex = 0
        '
        'lblRII1
        '
        Me.lblRII1.AutoSize = True
        Me.lblRII1.CausesValidation = False
        Me.lblRII1.Location = New System.Drawing.Point(12, 24)
        Me.lblRII1.Name = "lblRII1"
        Me.lblRII1.Size = New System.Drawing.Size(21, 13)
        Me.lblRII1.TabIndex = 44
        Me.lblRII1.Text = "RII"
        Me.lblRII1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbxGtd
        '
        Me.gbxGtd.Controls.Add(Me.rdoNone)
        Me.gbxGtd.Controls.Add(Me.rdoPpd)
        Me.gbxGtd.Controls.Add(Me.rdoGTDCC)
        Me.gbxGtd.Controls.Add(Me.lblXLBy)
        Me.gbxGtd.Controls.Add(Me.cboXlBy)
        Me.gbxGtd.Location = New System.Drawing.Point(8, 267)
        Me.gbxGtd.Name = "gbxGtd"
        Me.gbxGtd.Size = New System.Drawing.Size(212, 62)
        Me.gbxGtd.TabIndex = 23
        Me.gbxGtd.TabStop = False
        Me.gbxGtd.Text = "Guarantee"
        '
        'rdoNone
        '
        Me.rdoNone.AutoSize = True
        Me.rdoNone.Location = New System.Drawing.Point(149, 14)
        Me.rdoNone.Name = "rdoNone"
        Me.rdoNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoNone.TabIndex = 2
        Me.rdoNone.TabStop = True
        Me.rdoNone.Text = "N&one"
        Me.rdoNone.UseVisualStyleBackColor = True
        '
        'rdoPpd
        '
        Me.rdoPpd.AutoSize = True
        Me.rdoPpd.Location = New System.Drawing.Point(77, 14)
        Me.rdoPpd.Name = "rdoPpd"
        Me.rdoPpd.Size = New System.Drawing.Size(61, 17)
        Me.rdoPpd.TabIndex = 1
        Me.rdoPpd.TabStop = True
        Me.rdoPpd.Text = "Prepai&d"
        Me.rdoPpd.UseVisualStyleBackColor = True
        '
        'rdoGTDCC
        '
        Me.rdoGTDCC.AutoSize = True
        Me.rdoGTDCC.Location = New System.Drawing.Point(9, 14)
        Me.rdoGTDCC.Name = "rdoGTDCC"
        Me.rdoGTDCC.Size = New System.Drawing.Size(59, 17)
        Me.rdoGTDCC.TabIndex = 0
        Me.rdoGTDCC.TabStop = True
        Me.rdoGTDCC.Text = "Gtd &CC"
        Me.rdoGTDCC.UseVisualStyleBackColor = True
        '
        'lblXLBy
        '
        Me.lblXLBy.AutoSize = True
        Me.lblXLBy.CausesValidation = False
        Me.lblXLBy.Location = New System.Drawing.Point(9, 37)
        Me.lblXLBy.Name = "lblXLBy"
        Me.lblXLBy.Size = New System.Drawing.Size(55, 13)
        Me.lblXLBy.TabIndex = 48
        Me.lblXLBy.Text = "Cancel By"
        '
        'cboXlBy
        '
        Me.cboXlBy.FormattingEnabled = True
        Me.cboXlBy.Items.AddRange(New Object() {"", "6 pm day of arrival", "4 pm day of arrival", "24 hours prior to arrival", "72 hours prior to arrival"})
        Me.cboXlBy.Location = New System.Drawing.Point(71, 33)
        Me.cboXlBy.Name = "cboXlBy"
        Me.cboXlBy.Size = New System.Drawing.Size(138, 21)
        Me.cboXlBy.TabIndex = 16
        '
        'rdoDeduct
        '
        Me.rdoDeduct.AutoSize = True
        Me.rdoDeduct.Location = New System.Drawing.Point(8, 72)
        Me.rdoDeduct.Name = "rdoDeduct"
        Me.rdoDeduct.Size = New System.Drawing.Size(60, 17)
        Me.rdoDeduct.TabIndex = 3
        Me.rdoDeduct.TabStop = True
        Me.rdoDeduct.Text = "D&educt"
        Me.rdoDeduct.UseVisualStyleBackColor = True
        '
        'rdoTrack
        '
        Me.rdoTrack.AutoSize = True
        Me.rdoTrack.Location = New System.Drawing.Point(8, 52)
        Me.rdoTrack.Name = "rdoTrack"
        Me.rdoTrack.Size = New System.Drawing.Size(53, 17)
        Me.rdoTrack.TabIndex = 2
        Me.rdoTrack.TabStop = True
        Me.rdoTrack.Text = "&Track"
        Me.rdoTrack.UseVisualStyleBackColor = True
        '
        'gbxRate
        '
        Me.gbxRate.Controls.Add(Me.btnSplits)
        Me.gbxRate.Controls.Add(Me.rdoSplitRate)
        Me.gbxRate.Controls.Add(Me.lblBkgTtl)
        Me.gbxRate.Controls.Add(Me.lblBkTotal)
        Me.gbxRate.Controls.Add(Me.txtcurr)
        Me.gbxRate.Controls.Add(Me.lblCurr)
        Me.gbxRate.Controls.Add(Me.txtAmt)
        Me.gbxRate.Controls.Add(Me.lblAmount)
        Me.gbxRate.Controls.Add(Me.rdoTotal)
        Me.gbxRate.Controls.Add(Me.rdoNightly)
        Me.gbxRate.Location = New System.Drawing.Point(8, 165)
        Me.gbxRate.Name = "gbxRate"
        Me.gbxRate.Size = New System.Drawing.Size(216, 96)
        Me.gbxRate.TabIndex = 20
        Me.gbxRate.TabStop = False
        '
        'btnSplits
        '
        Me.btnSplits.Location = New System.Drawing.Point(92, 19)
        Me.btnSplits.Name = "btnSplits"
        Me.btnSplits.Size = New System.Drawing.Size(75, 23)
        Me.btnSplits.TabIndex = 2
        Me.btnSplits.Text = "Split Rate"
        '
        'rdoSplitRate
        '
        Me.rdoSplitRate.AutoSize = True
        Me.rdoSplitRate.Location = New System.Drawing.Point(8, 72)
        Me.rdoSplitRate.Name = "rdoSplitRate"
        Me.rdoSplitRate.Size = New System.Drawing.Size(71, 17)
        Me.rdoSplitRate.TabIndex = 6
        Me.rdoSplitRate.TabStop = True
        Me.rdoSplitRate.Text = "&Split Rate"
        Me.rdoSplitRate.UseVisualStyleBackColor = True
        '
        'lblBkgTtl
        '
        Me.lblBkgTtl.BackColor = System.Drawing.SystemColors.Window
        Me.lblBkgTtl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkgTtl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBkgTtl.Location = New System.Drawing.Point(108, 64)
        Me.lblBkgTtl.Name = "lblBkgTtl"
        Me.lblBkgTtl.Size = New System.Drawing.Size(80, 20)
        Me.lblBkgTtl.TabIndex = 7
        Me.lblBkgTtl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBkTotal
        '
        Me.lblBkTotal.AutoSize = True
        Me.lblBkTotal.CausesValidation = False
        Me.lblBkTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkTotal.Location = New System.Drawing.Point(112, 48)
        Me.lblBkTotal.Name = "lblBkTotal"
        Me.lblBkTotal.Size = New System.Drawing.Size(70, 13)
        Me.lblBkTotal.TabIndex = 5
        Me.lblBkTotal.Text = "Hotel Total"
        '
        'txtcurr
        '
        Me.txtcurr.BackColor = System.Drawing.Color.LightYellow
        Me.txtcurr.CausesValidation = False
        Me.txtcurr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcurr.Location = New System.Drawing.Point(168, 20)
        Me.txtcurr.MaxLength = 25
        Me.txtcurr.Name = "txtcurr"
        Me.txtcurr.Size = New System.Drawing.Size(32, 20)
        Me.txtcurr.TabIndex = 3
        Me.txtcurr.Text = "USD"
        '
        'lblCurr
        '
        Me.lblCurr.AutoSize = True
        Me.lblCurr.CausesValidation = False
        Me.lblCurr.ForeColor = System.Drawing.Color.Red
        Me.lblCurr.Location = New System.Drawing.Point(164, 4)
        Me.lblCurr.Name = "lblCurr"
        Me.lblCurr.Size = New System.Drawing.Size(49, 13)
        Me.lblCurr.TabIndex = 48
        Me.lblCurr.Text = "Currency"
        '
        'txtAmt
        '
        Me.txtAmt.BackColor = System.Drawing.Color.LightYellow
        Me.txtAmt.CausesValidation = False
        Me.txtAmt.Location = New System.Drawing.Point(109, 20)
        Me.txtAmt.MaxLength = 25
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(56, 20)
        Me.txtAmt.TabIndex = 1
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.CausesValidation = False
        Me.lblAmount.ForeColor = System.Drawing.Color.Red
        Me.lblAmount.Location = New System.Drawing.Point(109, 4)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(43, 13)
        Me.lblAmount.TabIndex = 47
        Me.lblAmount.Text = "Amount"
        '
        'rdoTotal
        '
        Me.rdoTotal.AutoSize = True
        Me.rdoTotal.Location = New System.Drawing.Point(8, 46)
        Me.rdoTotal.Name = "rdoTotal"
        Me.rdoTotal.Size = New System.Drawing.Size(88, 17)
        Me.rdoTotal.TabIndex = 4
        Me.rdoTotal.TabStop = True
        Me.rdoTotal.Text = "Total &Amount"
        Me.rdoTotal.UseVisualStyleBackColor = True
        '
        'rdoNightly
        '
        Me.rdoNightly.AutoSize = True
        Me.rdoNightly.Location = New System.Drawing.Point(8, 20)
        Me.rdoNightly.Name = "rdoNightly"
        Me.rdoNightly.Size = New System.Drawing.Size(83, 17)
        Me.rdoNightly.TabIndex = 0
        Me.rdoNightly.TabStop = True
        Me.rdoNightly.Text = "&Nightly Rate"
        Me.rdoNightly.UseVisualStyleBackColor = True
        '
        'txtComm
        '
        Me.txtComm.BackColor = System.Drawing.Color.LightYellow
        Me.txtComm.CausesValidation = False
        Me.txtComm.Location = New System.Drawing.Point(48, 24)
        Me.txtComm.MaxLength = 25
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(56, 20)
        Me.txtComm.TabIndex = 1
        '
        'cboCtype
        '
        Me.cboCtype.BackColor = System.Drawing.Color.LightYellow
        Me.cboCtype.FormattingEnabled = True
        Me.cboCtype.Items.AddRange(New Object() {"%", "$"})
        Me.cboCtype.Location = New System.Drawing.Point(8, 24)
        Me.cboCtype.Name = "cboCtype"
        Me.cboCtype.Size = New System.Drawing.Size(36, 21)
        Me.cboCtype.TabIndex = 0
        '
        'lblComm
        '
        Me.lblComm.AutoSize = True
        Me.lblComm.CausesValidation = False
        Me.lblComm.ForeColor = System.Drawing.Color.Red
        Me.lblComm.Location = New System.Drawing.Point(8, 8)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(62, 13)
        Me.lblComm.TabIndex = 52
        Me.lblComm.Text = "Commission"
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(177, 35)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 2
        Me.txtCCExp.Tag = "fopboxes"
        Me.txtCCExp.Visible = False
        '
        'lblCCExp
        '
        Me.lblCCExp.AutoSize = True
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(177, 16)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(51, 13)
        Me.lblCCExp.TabIndex = 55
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.AutoSize = True
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(16, 16)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(48, 13)
        Me.lblCCtype.TabIndex = 53
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(63, 35)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 1
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.AutoSize = True
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(63, 16)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(61, 13)
        Me.lblCCNum.TabIndex = 54
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'cboCardType
        '
        Me.cboCardType.BackColor = System.Drawing.Color.LightYellow
        Me.cboCardType.FormattingEnabled = True
        Me.cboCardType.Items.AddRange(New Object() {"AX", "VI", "CA", "DS", "DC", "TP"})
        Me.cboCardType.Location = New System.Drawing.Point(12, 35)
        Me.cboCardType.Name = "cboCardType"
        Me.cboCardType.Size = New System.Drawing.Size(44, 21)
        Me.cboCardType.TabIndex = 0
        '
        'gbxCC
        '
        Me.gbxCC.Controls.Add(Me.lblCCtype)
        Me.gbxCC.Controls.Add(Me.cboCardType)
        Me.gbxCC.Controls.Add(Me.lblCCNum)
        Me.gbxCC.Controls.Add(Me.txtCCExp)
        Me.gbxCC.Controls.Add(Me.txtCCNum)
        Me.gbxCC.Controls.Add(Me.lblCCExp)
        Me.gbxCC.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.gbxCC.Location = New System.Drawing.Point(231, 267)
        Me.gbxCC.Name = "gbxCC"
        Me.gbxCC.Size = New System.Drawing.Size(228, 60)
        Me.gbxCC.TabIndex = 25
        Me.gbxCC.TabStop = False
        Me.gbxCC.Text = "CC Info"
        '
        'grpBoxcomm
        '
        Me.grpBoxcomm.Controls.Add(Me.lblComm)
        Me.grpBoxcomm.Controls.Add(Me.rdoDeduct)
        Me.grpBoxcomm.Controls.Add(Me.txtComm)
        Me.grpBoxcomm.Controls.Add(Me.cboCtype)
        Me.grpBoxcomm.Controls.Add(Me.rdoTrack)
        Me.grpBoxcomm.Location = New System.Drawing.Point(231, 169)
        Me.grpBoxcomm.Name = "grpBoxcomm"
        Me.grpBoxcomm.Size = New System.Drawing.Size(116, 92)
        Me.grpBoxcomm.TabIndex = 21
        Me.grpBoxcomm.TabStop = False
        '
        'txtHotelPhone
        '
        Me.txtHotelPhone.CausesValidation = False
        Me.txtHotelPhone.Location = New System.Drawing.Point(278, 143)
        Me.txtHotelPhone.MaxLength = 20
        Me.txtHotelPhone.Name = "txtHotelPhone"
        Me.txtHotelPhone.Size = New System.Drawing.Size(112, 20)
        Me.txtHotelPhone.TabIndex = 18
        '
        'lblFone
        '
        Me.lblFone.AutoSize = True
        Me.lblFone.CausesValidation = False
        Me.lblFone.Location = New System.Drawing.Point(206, 142)
        Me.lblFone.Name = "lblFone"
        Me.lblFone.Size = New System.Drawing.Size(66, 13)
        Me.lblFone.TabIndex = 50
        Me.lblFone.Text = "Hotel Phone"
        Me.lblFone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbxPpd
        '
        Me.gbxPpd.Controls.Add(Me.cbxNoPaidLine)
        Me.gbxPpd.Controls.Add(Me.cboPayMethod)
        Me.gbxPpd.Controls.Add(Me.lblPayMethod)
        Me.gbxPpd.Controls.Add(Me.txtPpdAmt)
        Me.gbxPpd.Controls.Add(Me.lblppdamt)
        Me.gbxPpd.Location = New System.Drawing.Point(465, 267)
        Me.gbxPpd.Name = "gbxPpd"
        Me.gbxPpd.Size = New System.Drawing.Size(220, 84)
        Me.gbxPpd.TabIndex = 24
        Me.gbxPpd.TabStop = False
        Me.gbxPpd.Text = "Prepaid Options"
        '
        'cbxNoPaidLine
        '
        Me.cbxNoPaidLine.AutoSize = True
        Me.cbxNoPaidLine.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxNoPaidLine.Location = New System.Drawing.Point(8, 61)
        Me.cbxNoPaidLine.Name = "cbxNoPaidLine"
        Me.cbxNoPaidLine.Size = New System.Drawing.Size(131, 17)
        Me.cbxNoPaidLine.TabIndex = 60
        Me.cbxNoPaidLine.Text = "No Paid Line RIA Line"
        Me.cbxNoPaidLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxNoPaidLine.UseVisualStyleBackColor = True
        Me.cbxNoPaidLine.Visible = False
        '
        'cboPayMethod
        '
        Me.cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.FormattingEnabled = True
        Me.cboPayMethod.Items.AddRange(New Object() {"Cash", "Check", "CC Merchant", "CC Direct to Vendor"})
        Me.cboPayMethod.Location = New System.Drawing.Point(111, 34)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(98, 21)
        Me.cboPayMethod.TabIndex = 1
        '
        'lblPayMethod
        '
        Me.lblPayMethod.AutoSize = True
        Me.lblPayMethod.CausesValidation = False
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(115, 10)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(64, 13)
        Me.lblPayMethod.TabIndex = 53
        Me.lblPayMethod.Text = "Pay Method"
        '
        'txtPpdAmt
        '
        Me.txtPpdAmt.BackColor = System.Drawing.Color.LightYellow
        Me.txtPpdAmt.CausesValidation = False
        Me.txtPpdAmt.Location = New System.Drawing.Point(8, 35)
        Me.txtPpdAmt.MaxLength = 25
        Me.txtPpdAmt.Name = "txtPpdAmt"
        Me.txtPpdAmt.Size = New System.Drawing.Size(88, 20)
        Me.txtPpdAmt.TabIndex = 0
        '
        'lblppdamt
        '
        Me.lblppdamt.AutoSize = True
        Me.lblppdamt.CausesValidation = False
        Me.lblppdamt.ForeColor = System.Drawing.Color.Red
        Me.lblppdamt.Location = New System.Drawing.Point(8, 16)
        Me.lblppdamt.Name = "lblppdamt"
        Me.lblppdamt.Size = New System.Drawing.Size(82, 13)
        Me.lblppdamt.TabIndex = 52
        Me.lblppdamt.Text = "Amount Prepaid"
        '
        'lblRmType
        '
        Me.lblRmType.AutoSize = True
        Me.lblRmType.CausesValidation = False
        Me.lblRmType.ForeColor = System.Drawing.Color.Red
        Me.lblRmType.Location = New System.Drawing.Point(18, 34)
        Me.lblRmType.Name = "lblRmType"
        Me.lblRmType.Size = New System.Drawing.Size(62, 13)
        Me.lblRmType.TabIndex = 51
        Me.lblRmType.Text = "Room Type"
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.CausesValidation = False
        Me.lblCountry.Location = New System.Drawing.Point(34, 146)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(43, 13)
        Me.lblCountry.TabIndex = 52
        Me.lblCountry.Text = "Country"
        '
        'txtCountry
        '
        Me.txtCountry.CausesValidation = False
        Me.txtCountry.Location = New System.Drawing.Point(86, 142)
        Me.txtCountry.MaxLength = 25
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(116, 20)
        Me.txtCountry.TabIndex = 17
        '
        'cbUsePhVenCode
        '
        Me.cbUsePhVenCode.AutoSize = True
        Me.cbUsePhVenCode.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbUsePhVenCode.Location = New System.Drawing.Point(396, 145)
        Me.cbUsePhVenCode.Name = "cbUsePhVenCode"
        Me.cbUsePhVenCode.Size = New System.Drawing.Size(131, 17)
        Me.cbUsePhVenCode.TabIndex = 19
        Me.cbUsePhVenCode.Text = "&Use Phone for Vendor"
        Me.cbUsePhVenCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbUsePhVenCode.UseVisualStyleBackColor = True
        Me.cbUsePhVenCode.Visible = False
        '
        'cboNumpax
        '
        Me.cboNumpax.BackColor = System.Drawing.SystemColors.Window
        Me.cboNumpax.CausesValidation = False
        Me.cboNumpax.FormattingEnabled = True
        Me.cboNumpax.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cboNumpax.Location = New System.Drawing.Point(526, 60)
        Me.cboNumpax.Name = "cboNumpax"
        Me.cboNumpax.Size = New System.Drawing.Size(44, 21)
        Me.cboNumpax.TabIndex = 9
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.Location = New System.Drawing.Point(467, 65)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(53, 13)
        Me.lblNumPax.TabIndex = 54
        Me.lblNumPax.Text = "Nbr Psgrs"
        '
        'lpPsgrAssoc
        '
        Me.lpPsgrAssoc.AutoSize = True
        Me.lpPsgrAssoc.CausesValidation = False
        Me.lpPsgrAssoc.Location = New System.Drawing.Point(361, 64)
        Me.lpPsgrAssoc.Name = "lpPsgrAssoc"
        Me.lpPsgrAssoc.Size = New System.Drawing.Size(46, 13)
        Me.lpPsgrAssoc.TabIndex = 55
        Me.lpPsgrAssoc.Text = "Psgr  /P"
        '
        'cboPsgrAssoc
        '
        Me.cboPsgrAssoc.BackColor = System.Drawing.SystemColors.Window
        Me.cboPsgrAssoc.CausesValidation = False
        Me.cboPsgrAssoc.FormattingEnabled = True
        Me.cboPsgrAssoc.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPsgrAssoc.Location = New System.Drawing.Point(413, 61)
        Me.cboPsgrAssoc.Name = "cboPsgrAssoc"
        Me.cboPsgrAssoc.Size = New System.Drawing.Size(37, 21)
        Me.cboPsgrAssoc.TabIndex = 8
        '
        'lbVendO_R
        '
        Me.lbVendO_R.AutoSize = True
        Me.lbVendO_R.CausesValidation = False
        Me.lbVendO_R.Location = New System.Drawing.Point(385, 86)
        Me.lbVendO_R.Name = "lbVendO_R"
        Me.lbVendO_R.Size = New System.Drawing.Size(84, 13)
        Me.lbVendO_R.TabIndex = 11
        Me.lbVendO_R.Text = "Vendor Override"
        Me.TT1.SetToolTip(Me.lbVendO_R, "Usually it is the property code")
        '
        'cboTourCo
        '
        Me.cboTourCo.CausesValidation = False
        Me.cboTourCo.DataSource = Me.TVendorBindingSource
        Me.cboTourCo.DisplayMember = "Company"
        Me.cboTourCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTourCo.FormattingEnabled = True
        Me.cboTourCo.Location = New System.Drawing.Point(475, 84)
        Me.cboTourCo.Name = "cboTourCo"
        Me.cboTourCo.Size = New System.Drawing.Size(130, 21)
        Me.cboTourCo.TabIndex = 12
        Me.TT1.SetToolTip(Me.cboTourCo, "For Hotels.Com or Other Booking Source")
        Me.cboTourCo.ValueMember = "IID"
        '
        'TVendorBindingSource
        '
        Me.TVendorBindingSource.DataMember = "TVendor"
        Me.TVendorBindingSource.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lbPropCode
        '
        Me.lbPropCode.BackColor = System.Drawing.SystemColors.Window
        Me.lbPropCode.CausesValidation = False
        Me.lbPropCode.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbPropCode.Location = New System.Drawing.Point(288, 84)
        Me.lbPropCode.Name = "lbPropCode"
        Me.lbPropCode.Size = New System.Drawing.Size(94, 20)
        Me.lbPropCode.TabIndex = 10
        Me.TT1.SetToolTip(Me.lbPropCode, "Double Click to Override Vendor")
        '
        'cboRO
        '
        Me.cboRO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRO.FormattingEnabled = True
        Me.cboRO.Items.AddRange(New Object() {"SINGLE", "DOUBLE", "TWIN", "QUEEN", "KING", "TRIPLE", "QUAD", "SUITE", "FAMILY", "", ""})
        Me.cboRO.Location = New System.Drawing.Point(86, 30)
        Me.cboRO.Name = "cboRO"
        Me.cboRO.Size = New System.Drawing.Size(74, 21)
        Me.cboRO.TabIndex = 5
        Me.TT1.SetToolTip(Me.cboRO, "Use SI field for room description")
        '
        'tbSI
        '
        Me.tbSI.AcceptsReturn = True
        Me.tbSI.CausesValidation = False
        Me.tbSI.Location = New System.Drawing.Point(266, 30)
        Me.tbSI.MaxLength = 64
        Me.tbSI.Name = "tbSI"
        Me.tbSI.Size = New System.Drawing.Size(226, 20)
        Me.tbSI.TabIndex = 6
        Me.TT1.SetToolTip(Me.tbSI, "Supplemental Info")
        '
        'lbRmDesc
        '
        Me.lbRmDesc.AutoSize = True
        Me.lbRmDesc.CausesValidation = False
        Me.lbRmDesc.Location = New System.Drawing.Point(173, 34)
        Me.lbRmDesc.Name = "lbRmDesc"
        Me.lbRmDesc.Size = New System.Drawing.Size(87, 13)
        Me.lbRmDesc.TabIndex = 62
        Me.lbRmDesc.Text = "Room Desc. /SI-"
        Me.TT1.SetToolTip(Me.lbRmDesc, "Usually it is the property code")
        '
        'frmHotDtl
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(691, 420)
        Me.Controls.Add(Me.gbxPpd)
        Me.Controls.Add(Me.gbxCC)
        Me.Controls.Add(Me.lbRmDesc)
        Me.Controls.Add(Me.tbSI)
        Me.Controls.Add(Me.cboRO)
        Me.Controls.Add(Me.lbPropCode)
        Me.Controls.Add(Me.cboTourCo)
        Me.Controls.Add(Me.lbVendO_R)
        Me.Controls.Add(Me.cboPsgrAssoc)
        Me.Controls.Add(Me.lpPsgrAssoc)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.cboNumpax)
        Me.Controls.Add(Me.gbxRate)
        Me.Controls.Add(Me.cbUsePhVenCode)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.lblRmType)
        Me.Controls.Add(Me.txtHotelPhone)
        Me.Controls.Add(Me.lblFone)
        Me.Controls.Add(Me.gbxGtd)
        Me.Controls.Add(Me.gbxOptRmk)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.lblZip)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txthtlCity)
        Me.Controls.Add(Me.txtHotelName)
        Me.Controls.Add(Me.cboNts)
        Me.Controls.Add(Me.lblNts)
        Me.Controls.Add(Me.dtpCkIn)
        Me.Controls.Add(Me.dtpCkOut)
        Me.Controls.Add(Me.txtSegCity)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtHtlAddr)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblHtlAdd)
        Me.Controls.Add(Me.lblSegCity)
        Me.Controls.Add(Me.lblHtlName)
        Me.Controls.Add(Me.lblCkOut)
        Me.Controls.Add(Me.lblCkIn)
        Me.Controls.Add(Me.grpBoxcomm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHotDtl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hotel Details"
        Me.gbxOptRmk.ResumeLayout(False)
        Me.gbxOptRmk.PerformLayout()
        Me.gbxGtd.ResumeLayout(False)
        Me.gbxGtd.PerformLayout()
        Me.gbxRate.ResumeLayout(False)
        Me.gbxRate.PerformLayout()
        Me.gbxCC.ResumeLayout(False)
        Me.gbxCC.PerformLayout()
        Me.grpBoxcomm.ResumeLayout(False)
        Me.grpBoxcomm.PerformLayout()
        Me.gbxPpd.ResumeLayout(False)
        Me.gbxPpd.PerformLayout()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TVendorBindingSource.Sort = "Company"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
