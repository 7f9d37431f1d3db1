<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCruise
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents cboSeat As System.Windows.Forms.ComboBox
    Friend WithEvents cboSmoke As System.Windows.Forms.ComboBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents cboCruiseLine As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents CVendorBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents cboShips As System.Windows.Forms.ComboBox
    Friend WithEvents CVendorShipsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cboTable As System.Windows.Forms.ComboBox
    Friend WithEvents lblTable As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents txtCabinType As System.Windows.Forms.TextBox
    Friend WithEvents lblCabinType As System.Windows.Forms.Label

    Friend WithEvents txtDebarkCity As System.Windows.Forms.TextBox
    Friend WithEvents lblDebark As System.Windows.Forms.Label
    Friend WithEvents txtCategory As System.Windows.Forms.TextBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents ckBoxNoTfrs As System.Windows.Forms.CheckBox
    Friend WithEvents cbxPassportReq As System.Windows.Forms.CheckBox
    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblShip As System.Windows.Forms.Label
    Friend WithEvents lblEmbark As System.Windows.Forms.Label
    Friend WithEvents lblDest As System.Windows.Forms.Label
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents lblCabin As System.Windows.Forms.Label
    Friend WithEvents lblDeck As System.Windows.Forms.Label
    Friend WithEvents lblSeat As System.Windows.Forms.Label
    Friend WithEvents lblSmoke As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNumPax As System.Windows.Forms.TextBox
    Friend WithEvents txtSegCity As System.Windows.Forms.TextBox
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox
    Friend WithEvents txtCabin As System.Windows.Forms.TextBox
    Friend WithEvents txtDeck As System.Windows.Forms.TextBox
    Friend WithEvents cbxPOC As System.Windows.Forms.CheckBox
    Friend WithEvents cbxPayNow As System.Windows.Forms.CheckBox
    Friend WithEvents lblInvType As System.Windows.Forms.Label
    Friend WithEvents lblITVar As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCruise))
        Me.lblDep = New System.Windows.Forms.Label
        Me.lblRet = New System.Windows.Forms.Label
        Me.lblNumPax = New System.Windows.Forms.Label
        Me.lblLine = New System.Windows.Forms.Label
        Me.lblShip = New System.Windows.Forms.Label
        Me.lblEmbark = New System.Windows.Forms.Label
        Me.lblDest = New System.Windows.Forms.Label
        Me.lblCfm = New System.Windows.Forms.Label
        Me.lblCabin = New System.Windows.Forms.Label
        Me.lblDeck = New System.Windows.Forms.Label
        Me.lblSeat = New System.Windows.Forms.Label
        Me.lblSmoke = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.dtpDep = New System.Windows.Forms.DateTimePicker
        Me.dtpRet = New System.Windows.Forms.DateTimePicker
        Me.txtNumPax = New System.Windows.Forms.TextBox
        Me.txtSegCity = New System.Windows.Forms.TextBox
        Me.txtDest = New System.Windows.Forms.TextBox
        Me.txtConf = New System.Windows.Forms.TextBox
        Me.txtCabin = New System.Windows.Forms.TextBox
        Me.txtDeck = New System.Windows.Forms.TextBox
        Me.cbxPOC = New System.Windows.Forms.CheckBox
        Me.cbxPayNow = New System.Windows.Forms.CheckBox
        Me.lblInvType = New System.Windows.Forms.Label
        Me.lblITVar = New System.Windows.Forms.Label
        Me.lblErr = New System.Windows.Forms.Label
        Me.cboSeat = New System.Windows.Forms.ComboBox
        Me.cboSmoke = New System.Windows.Forms.ComboBox
        Me.cboCruiseLine = New System.Windows.Forms.ComboBox
        Me.CVendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1
        Me.cboShips = New System.Windows.Forms.ComboBox
        Me.CVendorShipsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboTable = New System.Windows.Forms.ComboBox
        Me.lblTable = New System.Windows.Forms.Label
        Me.txtDebarkCity = New System.Windows.Forms.TextBox
        Me.lblDebark = New System.Windows.Forms.Label
        Me.txtCabinType = New System.Windows.Forms.TextBox
        Me.lblCabinType = New System.Windows.Forms.Label
        Me.cboGroup = New System.Windows.Forms.ComboBox
        Me.lblGroup = New System.Windows.Forms.Label
        Me.txtCategory = New System.Windows.Forms.TextBox
        Me.lblCategory = New System.Windows.Forms.Label
        Me.ckBoxNoTfrs = New System.Windows.Forms.CheckBox
        Me.cbxPassportReq = New System.Windows.Forms.CheckBox
        CType(Me.CVendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CVendorShipsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDep
        '
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(32, 31)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(72, 23)
        Me.lblDep.TabIndex = 1
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRet
        '
        Me.lblRet.ForeColor = System.Drawing.Color.Red
        Me.lblRet.Location = New System.Drawing.Point(232, 28)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(72, 23)
        Me.lblRet.TabIndex = 2
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumPax
        '
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(418, 28)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(48, 23)
        Me.lblNumPax.TabIndex = 3
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLine
        '
        Me.lblLine.ForeColor = System.Drawing.Color.Red
        Me.lblLine.Location = New System.Drawing.Point(32, 55)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(72, 23)
        Me.lblLine.TabIndex = 4
        Me.lblLine.Text = "Cruise Line"
        Me.lblLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblShip
        '
        Me.lblShip.Location = New System.Drawing.Point(312, 55)
        Me.lblShip.Name = "lblShip"
        Me.lblShip.Size = New System.Drawing.Size(72, 23)
        Me.lblShip.TabIndex = 5
        Me.lblShip.Text = "Ship Name"
        '
        'lblEmbark
        '
        Me.lblEmbark.ForeColor = System.Drawing.Color.Red
        Me.lblEmbark.Location = New System.Drawing.Point(8, 79)
        Me.lblEmbark.Name = "lblEmbark"
        Me.lblEmbark.Size = New System.Drawing.Size(96, 23)
        Me.lblEmbark.TabIndex = 6
        Me.lblEmbark.Text = "Embarkation City"
        Me.lblEmbark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDest
        '
        Me.lblDest.Location = New System.Drawing.Point(319, 79)
        Me.lblDest.Name = "lblDest"
        Me.lblDest.Size = New System.Drawing.Size(72, 23)
        Me.lblDest.TabIndex = 7
        Me.lblDest.Text = "Destination"
        '
        'lblCfm
        '
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(32, 102)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(72, 23)
        Me.lblCfm.TabIndex = 8
        Me.lblCfm.Tag = "v"
        Me.lblCfm.Text = "Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCabin
        '
        Me.lblCabin.Location = New System.Drawing.Point(55, 136)
        Me.lblCabin.Name = "lblCabin"
        Me.lblCabin.Size = New System.Drawing.Size(49, 23)
        Me.lblCabin.TabIndex = 9
        Me.lblCabin.Text = "Cabin #"
        Me.lblCabin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDeck
        '
        Me.lblDeck.Location = New System.Drawing.Point(493, 136)
        Me.lblDeck.Name = "lblDeck"
        Me.lblDeck.Size = New System.Drawing.Size(34, 17)
        Me.lblDeck.TabIndex = 10
        Me.lblDeck.Text = "Deck"
        '
        'lblSeat
        '
        Me.lblSeat.Location = New System.Drawing.Point(32, 169)
        Me.lblSeat.Name = "lblSeat"
        Me.lblSeat.Size = New System.Drawing.Size(72, 23)
        Me.lblSeat.TabIndex = 11
        Me.lblSeat.Tag = ""
        Me.lblSeat.Text = "Dining Pref"
        Me.lblSeat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSmoke
        '
        Me.lblSmoke.Location = New System.Drawing.Point(32, 198)
        Me.lblSmoke.Name = "lblSmoke"
        Me.lblSmoke.Size = New System.Drawing.Size(72, 23)
        Me.lblSmoke.TabIndex = 12
        Me.lblSmoke.Tag = ""
        Me.lblSmoke.Text = "Smoking Pref"
        Me.lblSmoke.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(325, 314)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 19
        Me.btnOk.Text = "&Next"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(227, 314)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 20
        Me.btnBack.Text = "&Previous"
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(115, 31)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(96, 20)
        Me.dtpDep.TabIndex = 0
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(304, 31)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 1
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(472, 31)
        Me.txtNumPax.Name = "txtNumPax"
        Me.txtNumPax.Size = New System.Drawing.Size(24, 20)
        Me.txtNumPax.TabIndex = 2
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(115, 79)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 5
        '
        'txtDest
        '
        Me.txtDest.Location = New System.Drawing.Point(391, 79)
        Me.txtDest.MaxLength = 15
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(136, 20)
        Me.txtDest.TabIndex = 7
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.Location = New System.Drawing.Point(115, 102)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 8
        '
        'txtCabin
        '
        Me.txtCabin.Location = New System.Drawing.Point(115, 133)
        Me.txtCabin.MaxLength = 10
        Me.txtCabin.Name = "txtCabin"
        Me.txtCabin.Size = New System.Drawing.Size(78, 20)
        Me.txtCabin.TabIndex = 9
        '
        'txtDeck
        '
        Me.txtDeck.Location = New System.Drawing.Point(527, 133)
        Me.txtDeck.MaxLength = 12
        Me.txtDeck.Name = "txtDeck"
        Me.txtDeck.Size = New System.Drawing.Size(89, 20)
        Me.txtDeck.TabIndex = 12
        '
        'cbxPOC
        '
        Me.cbxPOC.Location = New System.Drawing.Point(336, 228)
        Me.cbxPOC.Name = "cbxPOC"
        Me.cbxPOC.Size = New System.Drawing.Size(192, 17)
        Me.cbxPOC.TabIndex = 17
        Me.cbxPOC.Text = "Proof of &Citizenship Required"
        '
        'cbxPayNow
        '
        Me.cbxPayNow.Location = New System.Drawing.Point(115, 253)
        Me.cbxPayNow.Name = "cbxPayNow"
        Me.cbxPayNow.Size = New System.Drawing.Size(136, 17)
        Me.cbxPayNow.TabIndex = 18
        Me.cbxPayNow.Text = "Enter &Payment Now"
        '
        'lblInvType
        '
        Me.lblInvType.Location = New System.Drawing.Point(32, 8)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(72, 23)
        Me.lblInvType.TabIndex = 34
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblITVar
        '
        Me.lblITVar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITVar.Location = New System.Drawing.Point(112, 8)
        Me.lblITVar.Name = "lblITVar"
        Me.lblITVar.Size = New System.Drawing.Size(120, 20)
        Me.lblITVar.TabIndex = 35
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(128, 282)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(433, 17)
        Me.lblErr.TabIndex = 37
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboSeat
        '
        Me.cboSeat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSeat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSeat.CausesValidation = False
        Me.cboSeat.FormattingEnabled = True
        Me.cboSeat.Items.AddRange(New Object() {"No", "Early", "Late", "Alternative"})
        Me.cboSeat.Location = New System.Drawing.Point(115, 170)
        Me.cboSeat.Name = "cboSeat"
        Me.cboSeat.Size = New System.Drawing.Size(112, 21)
        Me.cboSeat.TabIndex = 13
        '
        'cboSmoke
        '
        Me.cboSmoke.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSmoke.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSmoke.CausesValidation = False
        Me.cboSmoke.FormattingEnabled = True
        Me.cboSmoke.Items.AddRange(New Object() {"", "Nonsmoking", "Smoking"})
        Me.cboSmoke.Location = New System.Drawing.Point(115, 199)
        Me.cboSmoke.Name = "cboSmoke"
        Me.cboSmoke.Size = New System.Drawing.Size(96, 21)
        Me.cboSmoke.TabIndex = 15
        '
        'cboCruiseLine
        '
        Me.cboCruiseLine.DataSource = Me.CVendorBindingSource
        Me.cboCruiseLine.DisplayMember = "Line"
        Me.cboCruiseLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCruiseLine.FormattingEnabled = True
        Me.cboCruiseLine.Location = New System.Drawing.Point(115, 54)
        Me.cboCruiseLine.Name = "cboCruiseLine"
        Me.cboCruiseLine.Size = New System.Drawing.Size(187, 21)
        Me.cboCruiseLine.TabIndex = 3
        Me.cboCruiseLine.ValueMember = "IID"
        '
        'CVendorBindingSource
        '
        Me.CVendorBindingSource.DataMember = "CVendor"
        Me.CVendorBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboShips
        '
        Me.cboShips.DataSource = Me.CVendorShipsBindingSource
        Me.cboShips.DisplayMember = "ShipName"
        Me.cboShips.FormattingEnabled = True
        Me.cboShips.Location = New System.Drawing.Point(379, 52)
        Me.cboShips.Name = "cboShips"
        Me.cboShips.Size = New System.Drawing.Size(152, 21)
        Me.cboShips.TabIndex = 4
        Me.cboShips.ValueMember = "LineLink"
        '
        'CVendorShipsBindingSource
        '
        ' The ships table, filtered on the chosen line in code: Mono's BindingSource can't follow
        ' the CVendor_Ships relation.
        Me.CVendorShipsBindingSource.DataMember = "Ships"
        Me.CVendorShipsBindingSource.DataSource = Me.DataSet1
        '
        'cboTable
        '
        Me.cboTable.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboTable.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTable.CausesValidation = False
        Me.cboTable.FormattingEnabled = True
        Me.cboTable.Items.AddRange(New Object() {"", "Table for 2", "Small Table", "Medium Table", "Large Table"})
        Me.cboTable.Location = New System.Drawing.Point(339, 170)
        Me.cboTable.Name = "cboTable"
        Me.cboTable.Size = New System.Drawing.Size(112, 21)
        Me.cboTable.TabIndex = 14
        '
        'lblTable
        '
        Me.lblTable.Location = New System.Drawing.Point(262, 169)
        Me.lblTable.Name = "lblTable"
        Me.lblTable.Size = New System.Drawing.Size(72, 23)
        Me.lblTable.TabIndex = 40
        Me.lblTable.Tag = ""
        Me.lblTable.Text = "Table Size"
        Me.lblTable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDebarkCity
        '
        Me.txtDebarkCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtDebarkCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDebarkCity.Location = New System.Drawing.Point(262, 81)
        Me.txtDebarkCity.MaxLength = 3
        Me.txtDebarkCity.Name = "txtDebarkCity"
        Me.txtDebarkCity.Size = New System.Drawing.Size(40, 20)
        Me.txtDebarkCity.TabIndex = 6
        '
        'lblDebark
        '
        Me.lblDebark.ForeColor = System.Drawing.Color.Red
        Me.lblDebark.Location = New System.Drawing.Point(166, 81)
        Me.lblDebark.Name = "lblDebark"
        Me.lblDebark.Size = New System.Drawing.Size(96, 18)
        Me.lblDebark.TabIndex = 42
        Me.lblDebark.Text = "Debarkation City"
        '
        'txtCabinType
        '
        Me.txtCabinType.Location = New System.Drawing.Point(256, 133)
        Me.txtCabinType.MaxLength = 10
        Me.txtCabinType.Name = "txtCabinType"
        Me.txtCabinType.Size = New System.Drawing.Size(78, 20)
        Me.txtCabinType.TabIndex = 10
        '
        'lblCabinType
        '
        Me.lblCabinType.Location = New System.Drawing.Point(195, 136)
        Me.lblCabinType.Name = "lblCabinType"
        Me.lblCabinType.Size = New System.Drawing.Size(64, 23)
        Me.lblCabinType.TabIndex = 44
        Me.lblCabinType.Text = "Cabin Type"
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(340, 199)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 16
        '
        'lblGroup
        '
        Me.lblGroup.Location = New System.Drawing.Point(291, 198)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(43, 23)
        Me.lblGroup.TabIndex = 46
        Me.lblGroup.Tag = ""
        Me.lblGroup.Text = "Group"
        Me.lblGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCategory
        '
        Me.txtCategory.Location = New System.Drawing.Point(397, 133)
        Me.txtCategory.MaxLength = 12
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(89, 20)
        Me.txtCategory.TabIndex = 11
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(348, 136)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(52, 23)
        Me.lblCategory.TabIndex = 48
        Me.lblCategory.Text = "Category"
        '
        'ckBoxNoTfrs
        '
        Me.ckBoxNoTfrs.Location = New System.Drawing.Point(336, 253)
        Me.ckBoxNoTfrs.Name = "ckBoxNoTfrs"
        Me.ckBoxNoTfrs.Size = New System.Drawing.Size(192, 17)
        Me.ckBoxNoTfrs.TabIndex = 49
        Me.ckBoxNoTfrs.Text = "RII &Transfers are not included"
        '
        'cbxPassportReq
        '
        Me.cbxPassportReq.Location = New System.Drawing.Point(115, 228)
        Me.cbxPassportReq.Name = "cbxPassportReq"
        Me.cbxPassportReq.Size = New System.Drawing.Size(192, 17)
        Me.cbxPassportReq.TabIndex = 50
        Me.cbxPassportReq.Text = "Passport is required"
        '
        'frmCruise
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(637, 349)
        Me.Controls.Add(Me.cbxPassportReq)
        Me.Controls.Add(Me.ckBoxNoTfrs)
        Me.Controls.Add(Me.txtCategory)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.txtCabinType)
        Me.Controls.Add(Me.lblCabinType)
        Me.Controls.Add(Me.txtDebarkCity)
        Me.Controls.Add(Me.lblDebark)
        Me.Controls.Add(Me.cboTable)
        Me.Controls.Add(Me.lblTable)
        Me.Controls.Add(Me.cboShips)
        Me.Controls.Add(Me.cboCruiseLine)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboSmoke)
        Me.Controls.Add(Me.cboSeat)
        Me.Controls.Add(Me.lblITVar)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.cbxPayNow)
        Me.Controls.Add(Me.cbxPOC)
        Me.Controls.Add(Me.txtDeck)
        Me.Controls.Add(Me.txtCabin)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.txtDest)
        Me.Controls.Add(Me.txtSegCity)
        Me.Controls.Add(Me.txtNumPax)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblSmoke)
        Me.Controls.Add(Me.lblSeat)
        Me.Controls.Add(Me.lblDeck)
        Me.Controls.Add(Me.lblCabin)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblDest)
        Me.Controls.Add(Me.lblEmbark)
        Me.Controls.Add(Me.lblShip)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCruise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cruise"
        CType(Me.CVendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CVendorShipsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CVendorShipsBindingSource.Sort = "ShipName"
        Me.CVendorBindingSource.Sort = "Line"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
