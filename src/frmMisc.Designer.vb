Partial Class frmMisc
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

    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblDetails As System.Windows.Forms.Label
    Friend WithEvents DataSet11 As DataSet1
    Friend WithEvents cboVendor As System.Windows.Forms.ComboBox
    Friend WithEvents cboTfrs As System.Windows.Forms.ComboBox
    Friend WithEvents cboMP As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMealPlan As System.Windows.Forms.Label
    Friend WithEvents txtArrCity As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbxPassportReq As System.Windows.Forms.CheckBox
    Friend WithEvents cboTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents TTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TVendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetAllVendors As System.Data.DataSet
    Friend WithEvents AllVendors As System.Data.DataTable
    Friend WithEvents IID As System.Data.DataColumn
    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents lblTourCo As System.Windows.Forms.Label
    Friend WithEvents lblHotel As System.Windows.Forms.Label
    Friend WithEvents lblSegCity As System.Windows.Forms.Label
    Friend WithEvents lblDest As System.Windows.Forms.Label
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNumPax As System.Windows.Forms.TextBox
    Friend WithEvents txtHotel As System.Windows.Forms.TextBox
    Friend WithEvents txtSegCity As System.Windows.Forms.TextBox
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox
    Friend WithEvents cbxPOC As System.Windows.Forms.CheckBox
    Friend WithEvents cbxPayNow As System.Windows.Forms.CheckBox
    Friend WithEvents lblInvType As System.Windows.Forms.Label
    Friend WithEvents lblITVar As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FirstName As System.Data.DataColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMisc))
        Me.lblDep = New System.Windows.Forms.Label()
        Me.lblRet = New System.Windows.Forms.Label()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.lblTourCo = New System.Windows.Forms.Label()
        Me.lblHotel = New System.Windows.Forms.Label()
        Me.lblSegCity = New System.Windows.Forms.Label()
        Me.lblDest = New System.Windows.Forms.Label()
        Me.lblCfm = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.dtpDep = New System.Windows.Forms.DateTimePicker()
        Me.dtpRet = New System.Windows.Forms.DateTimePicker()
        Me.txtNumPax = New System.Windows.Forms.TextBox()
        Me.txtHotel = New System.Windows.Forms.TextBox()
        Me.txtSegCity = New System.Windows.Forms.TextBox()
        Me.txtDest = New System.Windows.Forms.TextBox()
        Me.txtConf = New System.Windows.Forms.TextBox()
        Me.cbxPOC = New System.Windows.Forms.CheckBox()
        Me.cbxPayNow = New System.Windows.Forms.CheckBox()
        Me.lblInvType = New System.Windows.Forms.Label()
        Me.lblITVar = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblDetails = New System.Windows.Forms.Label()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.DataSet11 = New DataSet1()
        Me.cboVendor = New System.Windows.Forms.ComboBox()
        Me.TVendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetAllVendors = New System.Data.DataSet()
        Me.AllVendors = New System.Data.DataTable()
        Me.IID = New System.Data.DataColumn()
        Me.txtArrCity = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMealPlan = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboMP = New System.Windows.Forms.ComboBox()
        Me.cboTfrs = New System.Windows.Forms.ComboBox()
        Me.cboGroup = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbxPassportReq = New System.Windows.Forms.CheckBox()
        Me.lblTT = New System.Windows.Forms.Label()
        Me.cboTT = New System.Windows.Forms.ComboBox()
        Me.TTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        FirstName = New System.Data.DataColumn()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetAllVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AllVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FirstName
        '
        FirstName.ColumnName = "Company"
        '
        'lblDep
        '
        Me.lblDep.CausesValidation = False
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(35, 52)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(72, 13)
        Me.lblDep.TabIndex = 20
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRet
        '
        Me.lblRet.CausesValidation = False
        Me.lblRet.ForeColor = System.Drawing.Color.Red
        Me.lblRet.Location = New System.Drawing.Point(274, 52)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(72, 13)
        Me.lblRet.TabIndex = 21
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(488, 52)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(43, 13)
        Me.lblNumPax.TabIndex = 22
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTourCo
        '
        Me.lblTourCo.CausesValidation = False
        Me.lblTourCo.ForeColor = System.Drawing.Color.Red
        Me.lblTourCo.Location = New System.Drawing.Point(29, 81)
        Me.lblTourCo.Name = "lblTourCo"
        Me.lblTourCo.Size = New System.Drawing.Size(78, 13)
        Me.lblTourCo.TabIndex = 23
        Me.lblTourCo.Text = "Vendor"
        Me.lblTourCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHotel
        '
        Me.lblHotel.CausesValidation = False
        Me.lblHotel.Location = New System.Drawing.Point(311, 81)
        Me.lblHotel.Name = "lblHotel"
        Me.lblHotel.Size = New System.Drawing.Size(35, 13)
        Me.lblHotel.TabIndex = 24
        Me.lblHotel.Text = "Hotel"
        Me.lblHotel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSegCity
        '
        Me.lblSegCity.CausesValidation = False
        Me.lblSegCity.ForeColor = System.Drawing.Color.Red
        Me.lblSegCity.Location = New System.Drawing.Point(40, 148)
        Me.lblSegCity.Name = "lblSegCity"
        Me.lblSegCity.Size = New System.Drawing.Size(67, 13)
        Me.lblSegCity.TabIndex = 26
        Me.lblSegCity.Text = "Depart City"
        Me.lblSegCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDest
        '
        Me.lblDest.CausesValidation = False
        Me.lblDest.Location = New System.Drawing.Point(35, 112)
        Me.lblDest.Name = "lblDest"
        Me.lblDest.Size = New System.Drawing.Size(72, 13)
        Me.lblDest.TabIndex = 25
        Me.lblDest.Text = "Destination"
        '
        'lblCfm
        '
        Me.lblCfm.CausesValidation = False
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(61, 211)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(46, 13)
        Me.lblCfm.TabIndex = 32
        Me.lblCfm.Tag = "v"
        Me.lblCfm.Text = "Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(310, 299)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 17
        Me.btnOk.Text = "&Next"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(208, 299)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 18
        Me.btnBack.Text = "&Previous"
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(120, 48)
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
        Me.dtpRet.Location = New System.Drawing.Point(351, 48)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 1
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(538, 48)
        Me.txtNumPax.Name = "txtNumPax"
        Me.txtNumPax.Size = New System.Drawing.Size(24, 20)
        Me.txtNumPax.TabIndex = 2
        '
        'txtHotel
        '
        Me.txtHotel.CausesValidation = False
        Me.txtHotel.Location = New System.Drawing.Point(351, 77)
        Me.txtHotel.MaxLength = 20
        Me.txtHotel.Name = "txtHotel"
        Me.txtHotel.Size = New System.Drawing.Size(213, 20)
        Me.txtHotel.TabIndex = 4
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(120, 143)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 7
        '
        'txtDest
        '
        Me.txtDest.CausesValidation = False
        Me.txtDest.Location = New System.Drawing.Point(120, 108)
        Me.txtDest.MaxLength = 25
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(136, 20)
        Me.txtDest.TabIndex = 5
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.Location = New System.Drawing.Point(120, 207)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 12
        '
        'cbxPOC
        '
        Me.cbxPOC.Location = New System.Drawing.Point(120, 237)
        Me.cbxPOC.Name = "cbxPOC"
        Me.cbxPOC.Size = New System.Drawing.Size(162, 19)
        Me.cbxPOC.TabIndex = 14
        Me.cbxPOC.Text = "Proof of Citizenship Required"
        '
        'cbxPayNow
        '
        Me.cbxPayNow.Location = New System.Drawing.Point(120, 261)
        Me.cbxPayNow.Name = "cbxPayNow"
        Me.cbxPayNow.Size = New System.Drawing.Size(126, 19)
        Me.cbxPayNow.TabIndex = 16
        Me.cbxPayNow.Text = "Enter& Payment Now"
        '
        'lblInvType
        '
        Me.lblInvType.CausesValidation = False
        Me.lblInvType.Location = New System.Drawing.Point(32, 8)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(72, 13)
        Me.lblInvType.TabIndex = 17
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblITVar
        '
        Me.lblITVar.CausesValidation = False
        Me.lblITVar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITVar.Location = New System.Drawing.Point(112, 8)
        Me.lblITVar.Name = "lblITVar"
        Me.lblITVar.Size = New System.Drawing.Size(120, 16)
        Me.lblITVar.TabIndex = 18
        '
        'lblErr
        '
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(240, 8)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(328, 16)
        Me.lblErr.TabIndex = 19
        '
        'lblDetails
        '
        Me.lblDetails.AutoSize = True
        Me.lblDetails.CausesValidation = False
        Me.lblDetails.Location = New System.Drawing.Point(3, 184)
        Me.lblDetails.Name = "lblDetails"
        Me.lblDetails.Size = New System.Drawing.Size(104, 13)
        Me.lblDetails.TabIndex = 30
        Me.lblDetails.Text = "Addl Description  RII"
        '
        'txtDesc
        '
        Me.txtDesc.CausesValidation = False
        Me.txtDesc.Location = New System.Drawing.Point(120, 181)
        Me.txtDesc.MaxLength = 64
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(434, 20)
        Me.txtDesc.TabIndex = 11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboVendor
        '
        Me.cboVendor.DataSource = Me.TVendorBindingSource
        Me.cboVendor.DisplayMember = "Company"
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(120, 77)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(181, 21)
        Me.cboVendor.TabIndex = 3
        Me.cboVendor.ValueMember = "IID"
        '
        'TVendorBindingSource
        '
        ' Bound to the table itself: Mono resolves a DataMember once, before the table joins the DataSet.
        Me.TVendorBindingSource.DataSource = Me.AllVendors
        '
        'DataSetAllVendors
        '
        Me.DataSetAllVendors.DataSetName = "NewDataSet"
        Me.DataSetAllVendors.Tables.AddRange(New System.Data.DataTable() {Me.AllVendors})
        '
        'AllVendors
        '
        Me.AllVendors.Columns.AddRange(New System.Data.DataColumn() {Me.IID, FirstName})
        Me.AllVendors.TableName = "AllVendors"
        '
        'IID
        '
        Me.IID.ColumnName = "IID"
        '
        'txtArrCity
        '
        Me.txtArrCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtArrCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity.Location = New System.Drawing.Point(220, 144)
        Me.txtArrCity.Name = "txtArrCity"
        Me.txtArrCity.Size = New System.Drawing.Size(40, 20)
        Me.txtArrCity.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.CausesValidation = False
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(160, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Arrival City"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMealPlan
        '
        Me.lblMealPlan.CausesValidation = False
        Me.lblMealPlan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMealPlan.Location = New System.Drawing.Point(291, 148)
        Me.lblMealPlan.Name = "lblMealPlan"
        Me.lblMealPlan.Size = New System.Drawing.Size(55, 19)
        Me.lblMealPlan.TabIndex = 28
        Me.lblMealPlan.Text = "Meal Plan"
        Me.lblMealPlan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.CausesValidation = False
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(444, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Transfers"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboMP
        '
        Me.cboMP.FormattingEnabled = True
        Me.cboMP.Items.AddRange(New Object() {"None", "EP", "MAP", "All Inclusive", "Breakfast Only"})
        Me.cboMP.Location = New System.Drawing.Point(351, 144)
        Me.cboMP.Name = "cboMP"
        Me.cboMP.Size = New System.Drawing.Size(67, 21)
        Me.cboMP.TabIndex = 9
        '
        'cboTfrs
        '
        Me.cboTfrs.FormattingEnabled = True
        Me.cboTfrs.Items.AddRange(New Object() {"None", "Airport to Hotel Only", "Hotel to Airport Only", "Airport to Hotel Round Trip", "All"})
        Me.cboTfrs.Location = New System.Drawing.Point(512, 144)
        Me.cboTfrs.Name = "cboTfrs"
        Me.cboTfrs.Size = New System.Drawing.Size(67, 21)
        Me.cboTfrs.TabIndex = 10
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(351, 207)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(310, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Tag = ""
        Me.Label3.Text = "Group"
        '
        'cbxPassportReq
        '
        Me.cbxPassportReq.Location = New System.Drawing.Point(300, 236)
        Me.cbxPassportReq.Name = "cbxPassportReq"
        Me.cbxPassportReq.Size = New System.Drawing.Size(124, 16)
        Me.cbxPassportReq.TabIndex = 15
        Me.cbxPassportReq.Text = "Passport is Required"
        '
        'lblTT
        '
        Me.lblTT.CausesValidation = False
        Me.lblTT.ForeColor = System.Drawing.Color.Red
        Me.lblTT.Location = New System.Drawing.Point(280, 112)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(66, 13)
        Me.lblTT.TabIndex = 35
        Me.lblTT.Text = "Travel Type"
        Me.lblTT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTT
        '
        Me.cboTT.DataSource = Me.TTBindingSource
        Me.cboTT.DisplayMember = "TvlType"
        Me.cboTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTT.FormattingEnabled = True
        Me.cboTT.Location = New System.Drawing.Point(351, 108)
        Me.cboTT.Name = "cboTT"
        Me.cboTT.Size = New System.Drawing.Size(124, 21)
        Me.cboTT.TabIndex = 6
        Me.cboTT.ValueMember = "TvlNum"
        '
        'TTBindingSource
        '
        Me.TTBindingSource.DataMember = "TravelTypes"
        Me.TTBindingSource.DataSource = Me.DataSet11
        '
        'frmMisc
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(592, 350)
        Me.Controls.Add(Me.cboTT)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.cbxPassportReq)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboTfrs)
        Me.Controls.Add(Me.cboMP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblMealPlan)
        Me.Controls.Add(Me.txtArrCity)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboVendor)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.txtNumPax)
        Me.Controls.Add(Me.txtSegCity)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.lblDetails)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblITVar)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.cbxPayNow)
        Me.Controls.Add(Me.cbxPOC)
        Me.Controls.Add(Me.txtDest)
        Me.Controls.Add(Me.txtHotel)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblDest)
        Me.Controls.Add(Me.lblSegCity)
        Me.Controls.Add(Me.lblHotel)
        Me.Controls.Add(Me.lblTourCo)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmMisc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Misc Invoice"
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetAllVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AllVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TVendorBindingSource.Sort = "Company"
        Me.TTBindingSource.Sort = "TvlNum"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
