<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCarDtl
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
    Friend WithEvents lblPkup As System.Windows.Forms.Label
    Friend WithEvents lblDropoff As System.Windows.Forms.Label
    Friend WithEvents lblCarCo As System.Windows.Forms.Label
    Friend WithEvents lblSegCity As System.Windows.Forms.Label
    Friend WithEvents lblHtlAdd As System.Windows.Forms.Label
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents dtpPickUp As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDrop As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtSegCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCarAddr As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCarDtl))
        Me.lblPkup = New System.Windows.Forms.Label
        Me.lblDropoff = New System.Windows.Forms.Label
        Me.lblCarCo = New System.Windows.Forms.Label
        Me.lblSegCity = New System.Windows.Forms.Label
        Me.lblHtlAdd = New System.Windows.Forms.Label
        Me.lblCfm = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.dtpPickUp = New System.Windows.Forms.DateTimePicker
        Me.dtpDrop = New System.Windows.Forms.DateTimePicker
        Me.txtSegCity = New System.Windows.Forms.TextBox
        Me.txtCarAddr = New System.Windows.Forms.TextBox
        Me.txtConf = New System.Windows.Forms.TextBox
        Me.lblErr = New System.Windows.Forms.Label
        Me.lblNts = New System.Windows.Forms.Label
        Me.cboDays = New System.Windows.Forms.ComboBox
        Me.txtCarCity = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblZip = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.gbxOptRmk = New System.Windows.Forms.GroupBox
        Me.lblRII2 = New System.Windows.Forms.Label
        Me.txtRII2 = New System.Windows.Forms.TextBox
        Me.txtRII1 = New System.Windows.Forms.TextBox
        Me.lblRII1 = New System.Windows.Forms.Label
        Me.rdoDeduct = New System.Windows.Forms.RadioButton
        Me.rdoTrack = New System.Windows.Forms.RadioButton
        Me.gbxRate = New System.Windows.Forms.GroupBox
        Me.lblBkgTtl = New System.Windows.Forms.Label
        Me.lblBkTotal = New System.Windows.Forms.Label
        Me.txtcurr = New System.Windows.Forms.TextBox
        Me.lblCurr = New System.Windows.Forms.Label
        Me.txtAmt = New System.Windows.Forms.TextBox
        Me.lblAmount = New System.Windows.Forms.Label
        Me.rdoTotal = New System.Windows.Forms.RadioButton
        Me.rdoDaily = New System.Windows.Forms.RadioButton
        Me.txtComm = New System.Windows.Forms.TextBox
        Me.cboCtype = New System.Windows.Forms.ComboBox
        Me.lblComm = New System.Windows.Forms.Label
        Me.txtCCExp = New System.Windows.Forms.TextBox
        Me.lblCCExp = New System.Windows.Forms.Label
        Me.lblCCtype = New System.Windows.Forms.Label
        Me.txtCCNum = New System.Windows.Forms.TextBox
        Me.lblCCNum = New System.Windows.Forms.Label
        Me.cboCardType = New System.Windows.Forms.ComboBox
        Me.gbxCC = New System.Windows.Forms.GroupBox
        Me.grpBoxcomm = New System.Windows.Forms.GroupBox
        Me.gbxPpd = New System.Windows.Forms.GroupBox
        Me.cboPayMethod = New System.Windows.Forms.ComboBox
        Me.lblPayMethod = New System.Windows.Forms.Label
        Me.txtPpdAmt = New System.Windows.Forms.TextBox
        Me.lblppdamt = New System.Windows.Forms.Label
        Me.lblCarType = New System.Windows.Forms.Label
        Me.txtCarType = New System.Windows.Forms.TextBox
        Me.lblCountry = New System.Windows.Forms.Label
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.ckBxPPD = New System.Windows.Forms.CheckBox
        Me.cboCarCo = New System.Windows.Forms.ComboBox
        Me.gbxLocation = New System.Windows.Forms.GroupBox
        Me.rdoNonApt = New System.Windows.Forms.RadioButton
        Me.rdoApt = New System.Windows.Forms.RadioButton
        Me.gbxOptRmk.SuspendLayout()
        Me.gbxRate.SuspendLayout()
        Me.gbxCC.SuspendLayout()
        Me.grpBoxcomm.SuspendLayout()
        Me.gbxPpd.SuspendLayout()
        Me.gbxLocation.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPkup
        '
        Me.lblPkup.AutoSize = True
        Me.lblPkup.CausesValidation = False
        Me.lblPkup.ForeColor = System.Drawing.Color.Red
        Me.lblPkup.Location = New System.Drawing.Point(30, 8)
        Me.lblPkup.Name = "lblPkup"
        Me.lblPkup.Size = New System.Drawing.Size(45, 13)
        Me.lblPkup.TabIndex = 20
        Me.lblPkup.Text = "Pick Up"
        Me.lblPkup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDropoff
        '
        Me.lblDropoff.AutoSize = True
        Me.lblDropoff.CausesValidation = False
        Me.lblDropoff.ForeColor = System.Drawing.Color.Red
        Me.lblDropoff.Location = New System.Drawing.Point(292, 8)
        Me.lblDropoff.Name = "lblDropoff"
        Me.lblDropoff.Size = New System.Drawing.Size(47, 13)
        Me.lblDropoff.TabIndex = 21
        Me.lblDropoff.Text = "Drop Off"
        Me.lblDropoff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCarCo
        '
        Me.lblCarCo.AutoSize = True
        Me.lblCarCo.CausesValidation = False
        Me.lblCarCo.ForeColor = System.Drawing.Color.Red
        Me.lblCarCo.Location = New System.Drawing.Point(7, 32)
        Me.lblCarCo.Name = "lblCarCo"
        Me.lblCarCo.Size = New System.Drawing.Size(70, 13)
        Me.lblCarCo.TabIndex = 23
        Me.lblCarCo.Text = "Car Company"
        Me.lblCarCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSegCity
        '
        Me.lblSegCity.AutoSize = True
        Me.lblSegCity.CausesValidation = False
        Me.lblSegCity.ForeColor = System.Drawing.Color.Red
        Me.lblSegCity.Location = New System.Drawing.Point(20, 108)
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
        Me.lblHtlAdd.Location = New System.Drawing.Point(32, 56)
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
        Me.lblCfm.Location = New System.Drawing.Point(140, 108)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(39, 13)
        Me.lblCfm.TabIndex = 32
        Me.lblCfm.Tag = ""
        Me.lblCfm.Text = "Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(328, 336)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 18
        Me.btnOk.Text = "&Next"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(212, 336)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 19
        Me.btnBack.Text = "&Previous"
        '
        'dtpPickUp
        '
        Me.dtpPickUp.BackColor = System.Drawing.Color.LightYellow
        Me.dtpPickUp.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpPickUp.CustomFormat = "MM/dd/yy"
        Me.dtpPickUp.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPickUp.Location = New System.Drawing.Point(84, 4)
        Me.dtpPickUp.Name = "dtpPickUp"
        Me.dtpPickUp.Size = New System.Drawing.Size(76, 20)
        Me.dtpPickUp.TabIndex = 0
        '
        'dtpDrop
        '
        Me.dtpDrop.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDrop.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDrop.CustomFormat = "MM/dd/yy"
        Me.dtpDrop.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDrop.Location = New System.Drawing.Point(356, 4)
        Me.dtpDrop.Name = "dtpDrop"
        Me.dtpDrop.Size = New System.Drawing.Size(76, 20)
        Me.dtpDrop.TabIndex = 2
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(84, 104)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 10
        '
        'txtCarAddr
        '
        Me.txtCarAddr.CausesValidation = False
        Me.txtCarAddr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCarAddr.Location = New System.Drawing.Point(84, 52)
        Me.txtCarAddr.MaxLength = 30
        Me.txtCarAddr.Name = "txtCarAddr"
        Me.txtCarAddr.Size = New System.Drawing.Size(196, 20)
        Me.txtCarAddr.TabIndex = 5
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConf.Location = New System.Drawing.Point(182, 104)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 11
        '
        'lblErr
        '
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(124, 304)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(301, 18)
        Me.lblErr.TabIndex = 19
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNts
        '
        Me.lblNts.AutoSize = True
        Me.lblNts.CausesValidation = False
        Me.lblNts.ForeColor = System.Drawing.Color.Red
        Me.lblNts.Location = New System.Drawing.Point(180, 8)
        Me.lblNts.Name = "lblNts"
        Me.lblNts.Size = New System.Drawing.Size(41, 13)
        Me.lblNts.TabIndex = 33
        Me.lblNts.Text = "# Days"
        Me.lblNts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboDays
        '
        Me.cboDays.BackColor = System.Drawing.Color.LightYellow
        Me.cboDays.FormattingEnabled = True
        Me.cboDays.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14"})
        Me.cboDays.Location = New System.Drawing.Point(236, 4)
        Me.cboDays.Name = "cboDays"
        Me.cboDays.Size = New System.Drawing.Size(44, 21)
        Me.cboDays.TabIndex = 1
        '
        'txtCarCity
        '
        Me.txtCarCity.CausesValidation = False
        Me.txtCarCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCarCity.Location = New System.Drawing.Point(84, 76)
        Me.txtCarCity.MaxLength = 25
        Me.txtCarCity.Name = "txtCarCity"
        Me.txtCarCity.Size = New System.Drawing.Size(116, 20)
        Me.txtCarCity.TabIndex = 6
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.CausesValidation = False
        Me.lblCity.Location = New System.Drawing.Point(53, 80)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(24, 13)
        Me.lblCity.TabIndex = 38
        Me.lblCity.Text = "City"
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.CausesValidation = False
        Me.lblState.Location = New System.Drawing.Point(216, 80)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 39
        Me.lblState.Text = "State"
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.CausesValidation = False
        Me.lblZip.Location = New System.Drawing.Point(288, 80)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(22, 13)
        Me.lblZip.TabIndex = 40
        Me.lblZip.Text = "Zip"
        '
        'txtState
        '
        Me.txtState.CausesValidation = False
        Me.txtState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState.Location = New System.Drawing.Point(252, 76)
        Me.txtState.MaxLength = 3
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(28, 20)
        Me.txtState.TabIndex = 7
        '
        'txtZip
        '
        Me.txtZip.CausesValidation = False
        Me.txtZip.Location = New System.Drawing.Point(316, 76)
        Me.txtZip.MaxLength = 10
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(63, 20)
        Me.txtZip.TabIndex = 8
        '
        'gbxOptRmk
        '
        Me.gbxOptRmk.Controls.Add(Me.lblRII2)
        Me.gbxOptRmk.Controls.Add(Me.txtRII2)
        Me.gbxOptRmk.Controls.Add(Me.txtRII1)
        Me.gbxOptRmk.Controls.Add(Me.lblRII1)
        Me.gbxOptRmk.Location = New System.Drawing.Point(344, 136)
        Me.gbxOptRmk.Name = "gbxOptRmk"
        Me.gbxOptRmk.Size = New System.Drawing.Size(272, 92)
        Me.gbxOptRmk.TabIndex = 14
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
        'rdoDeduct
        '
        Me.rdoDeduct.AutoSize = True
        Me.rdoDeduct.Location = New System.Drawing.Point(8, 72)
        Me.rdoDeduct.Name = "rdoDeduct"
        Me.rdoDeduct.Size = New System.Drawing.Size(60, 17)
        Me.rdoDeduct.TabIndex = 4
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
        Me.rdoTrack.TabIndex = 3
        Me.rdoTrack.TabStop = True
        Me.rdoTrack.Text = "&Track"
        Me.rdoTrack.UseVisualStyleBackColor = True
        '
        'gbxRate
        '
        Me.gbxRate.Controls.Add(Me.lblBkgTtl)
        Me.gbxRate.Controls.Add(Me.lblBkTotal)
        Me.gbxRate.Controls.Add(Me.txtcurr)
        Me.gbxRate.Controls.Add(Me.lblCurr)
        Me.gbxRate.Controls.Add(Me.txtAmt)
        Me.gbxRate.Controls.Add(Me.lblAmount)
        Me.gbxRate.Controls.Add(Me.rdoTotal)
        Me.gbxRate.Controls.Add(Me.rdoDaily)
        Me.gbxRate.Location = New System.Drawing.Point(8, 132)
        Me.gbxRate.Name = "gbxRate"
        Me.gbxRate.Size = New System.Drawing.Size(216, 92)
        Me.gbxRate.TabIndex = 12
        Me.gbxRate.TabStop = False
        '
        'lblBkgTtl
        '
        Me.lblBkgTtl.BackColor = System.Drawing.SystemColors.Window
        Me.lblBkgTtl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkgTtl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBkgTtl.Location = New System.Drawing.Point(108, 64)
        Me.lblBkgTtl.Name = "lblBkgTtl"
        Me.lblBkgTtl.Size = New System.Drawing.Size(80, 20)
        Me.lblBkgTtl.TabIndex = 53
        Me.lblBkgTtl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBkTotal
        '
        Me.lblBkTotal.AutoSize = True
        Me.lblBkTotal.CausesValidation = False
        Me.lblBkTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkTotal.Location = New System.Drawing.Point(112, 48)
        Me.lblBkTotal.Name = "lblBkTotal"
        Me.lblBkTotal.Size = New System.Drawing.Size(59, 13)
        Me.lblBkTotal.TabIndex = 50
        Me.lblBkTotal.Text = "Car Total"
        '
        'txtcurr
        '
        Me.txtcurr.BackColor = System.Drawing.Color.LightYellow
        Me.txtcurr.CausesValidation = False
        Me.txtcurr.Location = New System.Drawing.Point(168, 20)
        Me.txtcurr.MaxLength = 25
        Me.txtcurr.Name = "txtcurr"
        Me.txtcurr.Size = New System.Drawing.Size(32, 20)
        Me.txtcurr.TabIndex = 2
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
        Me.rdoTotal.Location = New System.Drawing.Point(8, 48)
        Me.rdoTotal.Name = "rdoTotal"
        Me.rdoTotal.Size = New System.Drawing.Size(88, 17)
        Me.rdoTotal.TabIndex = 3
        Me.rdoTotal.TabStop = True
        Me.rdoTotal.Text = "Total &Amount"
        Me.rdoTotal.UseVisualStyleBackColor = True
        '
        'rdoDaily
        '
        Me.rdoDaily.AutoSize = True
        Me.rdoDaily.Location = New System.Drawing.Point(8, 20)
        Me.rdoDaily.Name = "rdoDaily"
        Me.rdoDaily.Size = New System.Drawing.Size(74, 17)
        Me.rdoDaily.TabIndex = 0
        Me.rdoDaily.TabStop = True
        Me.rdoDaily.Text = "&Daily Rate"
        Me.rdoDaily.UseVisualStyleBackColor = True
        '
        'txtComm
        '
        Me.txtComm.BackColor = System.Drawing.Color.LightYellow
        Me.txtComm.CausesValidation = False
        Me.txtComm.Location = New System.Drawing.Point(48, 24)
        Me.txtComm.MaxLength = 25
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(56, 20)
        Me.txtComm.TabIndex = 2
        '
        'cboCtype
        '
        Me.cboCtype.BackColor = System.Drawing.Color.LightYellow
        Me.cboCtype.FormattingEnabled = True
        Me.cboCtype.Items.AddRange(New Object() {"%", "$"})
        Me.cboCtype.Location = New System.Drawing.Point(8, 24)
        Me.cboCtype.Name = "cboCtype"
        Me.cboCtype.Size = New System.Drawing.Size(36, 21)
        Me.cboCtype.TabIndex = 1
        '
        'lblComm
        '
        Me.lblComm.AutoSize = True
        Me.lblComm.CausesValidation = False
        Me.lblComm.ForeColor = System.Drawing.Color.Red
        Me.lblComm.Location = New System.Drawing.Point(8, 8)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(62, 13)
        Me.lblComm.TabIndex = 0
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
        Me.gbxCC.Location = New System.Drawing.Point(388, 240)
        Me.gbxCC.Name = "gbxCC"
        Me.gbxCC.Size = New System.Drawing.Size(228, 60)
        Me.gbxCC.TabIndex = 17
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
        Me.grpBoxcomm.Location = New System.Drawing.Point(224, 132)
        Me.grpBoxcomm.Name = "grpBoxcomm"
        Me.grpBoxcomm.Size = New System.Drawing.Size(116, 92)
        Me.grpBoxcomm.TabIndex = 13
        Me.grpBoxcomm.TabStop = False
        '
        'gbxPpd
        '
        Me.gbxPpd.Controls.Add(Me.cboPayMethod)
        Me.gbxPpd.Controls.Add(Me.lblPayMethod)
        Me.gbxPpd.Controls.Add(Me.txtPpdAmt)
        Me.gbxPpd.Controls.Add(Me.lblppdamt)
        Me.gbxPpd.Location = New System.Drawing.Point(128, 236)
        Me.gbxPpd.Name = "gbxPpd"
        Me.gbxPpd.Size = New System.Drawing.Size(244, 68)
        Me.gbxPpd.TabIndex = 16
        Me.gbxPpd.TabStop = False
        Me.gbxPpd.Text = "Prepaid Options"
        '
        'cboPayMethod
        '
        Me.cboPayMethod.AutoCompleteCustomSource.AddRange(New String() {"Cash", "Check", "CC Merchant"})
        Me.cboPayMethod.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Me.cboPayMethod.FormattingEnabled = True
        Me.cboPayMethod.Items.AddRange(New Object() {"Cash", "Check", "CC Merchant", "CC Direct to Vendor"})
        Me.cboPayMethod.Location = New System.Drawing.Point(112, 36)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(116, 21)
        Me.cboPayMethod.TabIndex = 1
        '
        'lblPayMethod
        '
        Me.lblPayMethod.AutoSize = True
        Me.lblPayMethod.CausesValidation = False
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(112, 20)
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
        'lblCarType
        '
        Me.lblCarType.AutoSize = True
        Me.lblCarType.CausesValidation = False
        Me.lblCarType.ForeColor = System.Drawing.Color.Red
        Me.lblCarType.Location = New System.Drawing.Point(440, 8)
        Me.lblCarType.Name = "lblCarType"
        Me.lblCarType.Size = New System.Drawing.Size(50, 13)
        Me.lblCarType.TabIndex = 51
        Me.lblCarType.Text = "Car Type"
        '
        'txtCarType
        '
        Me.txtCarType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCarType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCarType.Location = New System.Drawing.Point(508, 4)
        Me.txtCarType.MaxLength = 8
        Me.txtCarType.Name = "txtCarType"
        Me.txtCarType.Size = New System.Drawing.Size(52, 20)
        Me.txtCarType.TabIndex = 3
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.CausesValidation = False
        Me.lblCountry.Location = New System.Drawing.Point(392, 80)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(43, 13)
        Me.lblCountry.TabIndex = 52
        Me.lblCountry.Text = "Country"
        '
        'txtCountry
        '
        Me.txtCountry.CausesValidation = False
        Me.txtCountry.Location = New System.Drawing.Point(440, 76)
        Me.txtCountry.MaxLength = 25
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(116, 20)
        Me.txtCountry.TabIndex = 9
        '
        'ckBxPPD
        '
        Me.ckBxPPD.AutoSize = True
        Me.ckBxPPD.Location = New System.Drawing.Point(12, 240)
        Me.ckBxPPD.Name = "ckBxPPD"
        Me.ckBxPPD.Size = New System.Drawing.Size(82, 17)
        Me.ckBxPPD.TabIndex = 15
        Me.ckBxPPD.Text = "PrePaid Car"
        Me.ckBxPPD.UseVisualStyleBackColor = True
        '
        'cboCarCo
        '
        Me.cboCarCo.BackColor = System.Drawing.Color.LightYellow
        Me.cboCarCo.FormattingEnabled = True
        Me.cboCarCo.Items.AddRange(New Object() {"AC - ACE                ", "AD - ADVANTAGE          ", "AE - INOVA              ", "AL - ALAMO              ", "AT - ATESA              ", "CI - CITER              ", "EG - JUMBO              ", "EH - ALUGUE BRASIL      ", "EM - EUROMOBIL          ", "EP - EUROPCAR           ", "ET - ENTERPRISE         ", "EX - EXPRESS            ", "EY - ECONOMY            ", "EZ - EZ RENT A CAR      ", "FC - FIRST CAR RENTAL   ", "FF - FIREFLY            ", "FX - FOX RENT A CAR     ", "HH - HELLE HOLLIS       ", "HT - TERSTAPPEN         ", "IM - EUROPCAR IM        ", "LL - LOCALIZA           ", "MO - MOVIDA             ", "RF - REFERENCIA         ", "SV - U-SAVE             ", "SX - SIXT               ", "UN - UNIDAS             ", "WF - WOODFORD           ", "ZA - PAYLESS            ", "ZD - BUDGET             ", "ZE - HERTZ CORP         ", "ZI - AVIS RENT-A-CAR    ", "ZL - NATIONAL           ", "ZR - DOLLAR             ", "ZT - THRIFTY            ", "ZU - AUTOEUROPE         ", ""})
        Me.cboCarCo.Location = New System.Drawing.Point(84, 28)
        Me.cboCarCo.Name = "cboCarCo"
        Me.cboCarCo.Size = New System.Drawing.Size(192, 21)
        Me.cboCarCo.TabIndex = 4
        '
        'gbxLocation
        '
        Me.gbxLocation.Controls.Add(Me.rdoNonApt)
        Me.gbxLocation.Controls.Add(Me.rdoApt)
        Me.gbxLocation.Location = New System.Drawing.Point(356, 28)
        Me.gbxLocation.Name = "gbxLocation"
        Me.gbxLocation.Size = New System.Drawing.Size(228, 40)
        Me.gbxLocation.TabIndex = 53
        Me.gbxLocation.TabStop = False
        Me.gbxLocation.Text = "Location"
        '
        'rdoNonApt
        '
        Me.rdoNonApt.AutoSize = True
        Me.rdoNonApt.Location = New System.Drawing.Point(108, 16)
        Me.rdoNonApt.Name = "rdoNonApt"
        Me.rdoNonApt.Size = New System.Drawing.Size(109, 17)
        Me.rdoNonApt.TabIndex = 1
        Me.rdoNonApt.TabStop = True
        Me.rdoNonApt.Text = "Address Required"
        Me.rdoNonApt.UseVisualStyleBackColor = True
        '
        'rdoApt
        '
        Me.rdoApt.AutoSize = True
        Me.rdoApt.Location = New System.Drawing.Point(8, 16)
        Me.rdoApt.Name = "rdoApt"
        Me.rdoApt.Size = New System.Drawing.Size(91, 17)
        Me.rdoApt.TabIndex = 0
        Me.rdoApt.TabStop = True
        Me.rdoApt.Text = "Airport Pickup"
        Me.rdoApt.UseVisualStyleBackColor = True
        '
        'frmCarDtl
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(629, 386)
        Me.Controls.Add(Me.gbxLocation)
        Me.Controls.Add(Me.cboCarCo)
        Me.Controls.Add(Me.ckBxPPD)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.txtCarType)
        Me.Controls.Add(Me.lblCarType)
        Me.Controls.Add(Me.gbxPpd)
        Me.Controls.Add(Me.grpBoxcomm)
        Me.Controls.Add(Me.gbxCC)
        Me.Controls.Add(Me.gbxRate)
        Me.Controls.Add(Me.gbxOptRmk)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.lblZip)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txtCarCity)
        Me.Controls.Add(Me.cboDays)
        Me.Controls.Add(Me.lblNts)
        Me.Controls.Add(Me.dtpPickUp)
        Me.Controls.Add(Me.dtpDrop)
        Me.Controls.Add(Me.txtSegCity)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtCarAddr)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblHtlAdd)
        Me.Controls.Add(Me.lblSegCity)
        Me.Controls.Add(Me.lblCarCo)
        Me.Controls.Add(Me.lblDropoff)
        Me.Controls.Add(Me.lblPkup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCarDtl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Car Rental"
        Me.gbxOptRmk.ResumeLayout(False)
        Me.gbxOptRmk.PerformLayout()
        Me.gbxRate.ResumeLayout(False)
        Me.gbxRate.PerformLayout()
        Me.gbxCC.ResumeLayout(False)
        Me.gbxCC.PerformLayout()
        Me.grpBoxcomm.ResumeLayout(False)
        Me.grpBoxcomm.PerformLayout()
        Me.gbxPpd.ResumeLayout(False)
        Me.gbxPpd.PerformLayout()
        Me.gbxLocation.ResumeLayout(False)
        Me.gbxLocation.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents cboDays As System.Windows.Forms.ComboBox
    Friend WithEvents lblNts As System.Windows.Forms.Label
    Friend WithEvents txtCarCity As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents gbxOptRmk As System.Windows.Forms.GroupBox
    Friend WithEvents txtRII1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRII1 As System.Windows.Forms.Label
    Friend WithEvents txtRII2 As System.Windows.Forms.TextBox
    Friend WithEvents rdoDeduct As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTrack As System.Windows.Forms.RadioButton
    Friend WithEvents gbxRate As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTotal As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDaily As System.Windows.Forms.RadioButton
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents cboCtype As System.Windows.Forms.ComboBox
    Friend WithEvents lblComm As System.Windows.Forms.Label
    Friend WithEvents lblBkTotal As System.Windows.Forms.Label
    Friend WithEvents txtcurr As System.Windows.Forms.TextBox
    Friend WithEvents lblCurr As System.Windows.Forms.Label
    Friend WithEvents txtAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents txtCCExp As System.Windows.Forms.TextBox
    Friend WithEvents lblCCExp As System.Windows.Forms.Label
    Friend WithEvents lblCCtype As System.Windows.Forms.Label
    Friend WithEvents txtCCNum As System.Windows.Forms.TextBox
    Friend WithEvents lblCCNum As System.Windows.Forms.Label
    Friend WithEvents cboCardType As System.Windows.Forms.ComboBox
    Friend WithEvents gbxCC As System.Windows.Forms.GroupBox
    Friend WithEvents lblRII2 As System.Windows.Forms.Label
    Friend WithEvents grpBoxcomm As System.Windows.Forms.GroupBox
    Friend WithEvents gbxPpd As System.Windows.Forms.GroupBox
    Friend WithEvents txtPpdAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblppdamt As System.Windows.Forms.Label
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents lblCarType As System.Windows.Forms.Label
    Friend WithEvents txtCarType As System.Windows.Forms.TextBox
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents lblBkgTtl As System.Windows.Forms.Label
    Friend WithEvents ckBxPPD As System.Windows.Forms.CheckBox
    Friend WithEvents cboCarCo As System.Windows.Forms.ComboBox
    Friend WithEvents gbxLocation As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNonApt As System.Windows.Forms.RadioButton
    Friend WithEvents rdoApt As System.Windows.Forms.RadioButton
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
End Class
