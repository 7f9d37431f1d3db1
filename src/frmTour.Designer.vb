<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTour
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTour))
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
        Me.errProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblDetails = New System.Windows.Forms.Label()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.DataSet11 = New LorneZo.DataSet1()
        Me.cboTourCo = New System.Windows.Forms.ComboBox()
        Me.TVendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtArrCity = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMealPlan = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboMP = New System.Windows.Forms.ComboBox()
        Me.cboTfrs = New System.Windows.Forms.ComboBox()
        Me.cboGroup = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblRII = New System.Windows.Forms.Label()
        Me.cbxPassportReq = New System.Windows.Forms.CheckBox()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDep
        '
        Me.lblDep.CausesValidation = False
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(32, 48)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(72, 23)
        Me.lblDep.TabIndex = 20
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRet
        '
        Me.lblRet.CausesValidation = False
        Me.lblRet.ForeColor = System.Drawing.Color.Red
        Me.lblRet.Location = New System.Drawing.Point(232, 45)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(72, 23)
        Me.lblRet.TabIndex = 21
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumPax
        '
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(418, 45)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(48, 23)
        Me.lblNumPax.TabIndex = 22
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTourCo
        '
        Me.lblTourCo.CausesValidation = False
        Me.lblTourCo.ForeColor = System.Drawing.Color.Red
        Me.lblTourCo.Location = New System.Drawing.Point(26, 75)
        Me.lblTourCo.Name = "lblTourCo"
        Me.lblTourCo.Size = New System.Drawing.Size(78, 23)
        Me.lblTourCo.TabIndex = 23
        Me.lblTourCo.Text = "Tour Company"
        Me.lblTourCo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHotel
        '
        Me.lblHotel.CausesValidation = False
        Me.lblHotel.Location = New System.Drawing.Point(310, 74)
        Me.lblHotel.Name = "lblHotel"
        Me.lblHotel.Size = New System.Drawing.Size(35, 23)
        Me.lblHotel.TabIndex = 24
        Me.lblHotel.Text = "Hotel"
        Me.lblHotel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSegCity
        '
        Me.lblSegCity.CausesValidation = False
        Me.lblSegCity.ForeColor = System.Drawing.Color.Red
        Me.lblSegCity.Location = New System.Drawing.Point(35, 143)
        Me.lblSegCity.Name = "lblSegCity"
        Me.lblSegCity.Size = New System.Drawing.Size(67, 23)
        Me.lblSegCity.TabIndex = 26
        Me.lblSegCity.Text = "Depart City"
        Me.lblSegCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDest
        '
        Me.lblDest.CausesValidation = False
        Me.lblDest.Location = New System.Drawing.Point(32, 109)
        Me.lblDest.Name = "lblDest"
        Me.lblDest.Size = New System.Drawing.Size(72, 23)
        Me.lblDest.TabIndex = 25
        Me.lblDest.Text = "Destination"
        '
        'lblCfm
        '
        Me.lblCfm.CausesValidation = False
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(30, 207)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(72, 23)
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
        Me.btnOk.TabIndex = 15
        Me.btnOk.Text = "&Next"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(208, 299)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 16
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
        Me.dtpRet.Location = New System.Drawing.Point(304, 48)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 1
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(472, 48)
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
        Me.txtHotel.Text = "various hotels"
        '
        'txtSegCity
        '
        Me.txtSegCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtSegCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSegCity.Location = New System.Drawing.Point(118, 143)
        Me.txtSegCity.Name = "txtSegCity"
        Me.txtSegCity.Size = New System.Drawing.Size(40, 20)
        Me.txtSegCity.TabIndex = 6
        '
        'txtDest
        '
        Me.txtDest.CausesValidation = False
        Me.txtDest.Location = New System.Drawing.Point(120, 109)
        Me.txtDest.MaxLength = 25
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(136, 20)
        Me.txtDest.TabIndex = 5
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.Location = New System.Drawing.Point(118, 207)
        Me.txtConf.MaxLength = 20
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 11
        '
        'cbxPOC
        '
        Me.cbxPOC.Location = New System.Drawing.Point(118, 237)
        Me.cbxPOC.Name = "cbxPOC"
        Me.cbxPOC.Size = New System.Drawing.Size(165, 18)
        Me.cbxPOC.TabIndex = 13
        Me.cbxPOC.Text = "Proof of Citizenship Required"
        '
        'cbxPayNow
        '
        Me.cbxPayNow.Location = New System.Drawing.Point(118, 261)
        Me.cbxPayNow.Name = "cbxPayNow"
        Me.cbxPayNow.Size = New System.Drawing.Size(138, 18)
        Me.cbxPayNow.TabIndex = 14
        Me.cbxPayNow.Text = "Enter& Payment Now"
        '
        'lblInvType
        '
        Me.lblInvType.CausesValidation = False
        Me.lblInvType.Location = New System.Drawing.Point(32, 8)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(72, 23)
        Me.lblInvType.TabIndex = 17
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblITVar
        '
        Me.lblITVar.CausesValidation = False
        Me.lblITVar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITVar.Location = New System.Drawing.Point(112, 8)
        Me.lblITVar.Name = "lblITVar"
        Me.lblITVar.Size = New System.Drawing.Size(120, 20)
        Me.lblITVar.TabIndex = 18
        '
        'errProv
        '
        Me.errProv.ContainerControl = Me
        '
        'lblErr
        '
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(240, 8)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(328, 24)
        Me.lblErr.TabIndex = 19
        '
        'lblDetails
        '
        Me.lblDetails.AutoSize = True
        Me.lblDetails.CausesValidation = False
        Me.lblDetails.Location = New System.Drawing.Point(3, 184)
        Me.lblDetails.Name = "lblDetails"
        Me.lblDetails.Size = New System.Drawing.Size(84, 13)
        Me.lblDetails.TabIndex = 30
        Me.lblDetails.Text = "Addl Description"
        '
        'txtDesc
        '
        Me.txtDesc.CausesValidation = False
        Me.txtDesc.Location = New System.Drawing.Point(118, 181)
        Me.txtDesc.MaxLength = 64
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(434, 20)
        Me.txtDesc.TabIndex = 10
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboTourCo
        '
        Me.cboTourCo.DataSource = Me.TVendorBindingSource
        Me.cboTourCo.DisplayMember = "Company"
        Me.cboTourCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTourCo.FormattingEnabled = True
        Me.cboTourCo.Location = New System.Drawing.Point(120, 77)
        Me.cboTourCo.Name = "cboTourCo"
        Me.cboTourCo.Size = New System.Drawing.Size(181, 21)
        Me.cboTourCo.TabIndex = 3
        Me.cboTourCo.ValueMember = "IID"
        '
        'TVendorBindingSource
        '
        Me.TVendorBindingSource.DataMember = "TVendor"
        Me.TVendorBindingSource.DataSource = Me.DataSet11
        '
        'txtArrCity
        '
        Me.txtArrCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtArrCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity.Location = New System.Drawing.Point(248, 141)
        Me.txtArrCity.Name = "txtArrCity"
        Me.txtArrCity.Size = New System.Drawing.Size(40, 20)
        Me.txtArrCity.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.CausesValidation = False
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(176, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 23)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Arrival City"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMealPlan
        '
        Me.lblMealPlan.CausesValidation = False
        Me.lblMealPlan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMealPlan.Location = New System.Drawing.Point(296, 141)
        Me.lblMealPlan.Name = "lblMealPlan"
        Me.lblMealPlan.Size = New System.Drawing.Size(67, 23)
        Me.lblMealPlan.TabIndex = 28
        Me.lblMealPlan.Text = "Meal Plan"
        Me.lblMealPlan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.CausesValidation = False
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(429, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 23)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Transfers"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboMP
        '
        Me.cboMP.FormattingEnabled = True
        Me.cboMP.Items.AddRange(New Object() {"None", "EP", "MAP", "All Inclusive", "Breakfast Only"})
        Me.cboMP.Location = New System.Drawing.Point(369, 143)
        Me.cboMP.Name = "cboMP"
        Me.cboMP.Size = New System.Drawing.Size(67, 21)
        Me.cboMP.TabIndex = 8
        '
        'cboTfrs
        '
        Me.cboTfrs.FormattingEnabled = True
        Me.cboTfrs.Items.AddRange(New Object() {"None", "Airport to Hotel Only", "Hotel to Airport Only", "Airport to Hotel Round Trip", "All"})
        Me.cboTfrs.Location = New System.Drawing.Point(502, 140)
        Me.cboTfrs.Name = "cboTfrs"
        Me.cboTfrs.Size = New System.Drawing.Size(67, 21)
        Me.cboTfrs.TabIndex = 9
        '
        'cboGroup
        '
        Me.cboGroup.FormattingEnabled = True
        Me.cboGroup.Location = New System.Drawing.Point(397, 207)
        Me.cboGroup.MaxLength = 20
        Me.cboGroup.Name = "cboGroup"
        Me.cboGroup.Size = New System.Drawing.Size(96, 21)
        Me.cboGroup.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(348, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 23)
        Me.Label3.TabIndex = 33
        Me.Label3.Tag = ""
        Me.Label3.Text = "Group"
        '
        'lblRII
        '
        Me.lblRII.AutoSize = True
        Me.lblRII.CausesValidation = False
        Me.lblRII.Location = New System.Drawing.Point(93, 184)
        Me.lblRII.Name = "lblRII"
        Me.lblRII.Size = New System.Drawing.Size(21, 13)
        Me.lblRII.TabIndex = 31
        Me.lblRII.Text = "RII"
        '
        'cbxPassportReq
        '
        Me.cbxPassportReq.Location = New System.Drawing.Point(300, 236)
        Me.cbxPassportReq.Name = "cbxPassportReq"
        Me.cbxPassportReq.Size = New System.Drawing.Size(165, 18)
        Me.cbxPassportReq.TabIndex = 34
        Me.cbxPassportReq.Text = "Passport is Required"
        '
        'frmTour
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(592, 350)
        Me.Controls.Add(Me.cbxPassportReq)
        Me.Controls.Add(Me.lblRII)
        Me.Controls.Add(Me.cboGroup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboTfrs)
        Me.Controls.Add(Me.cboMP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblMealPlan)
        Me.Controls.Add(Me.txtArrCity)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboTourCo)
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
        Me.Name = "frmTour"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tour"
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TVendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TVendorBindingSource.Sort = "Company"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents errProv As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblDetails As System.Windows.Forms.Label
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents DataSet11 As LorneZo.DataSet1
    Friend WithEvents cboTourCo As System.Windows.Forms.ComboBox
    Friend WithEvents TVendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cboTfrs As System.Windows.Forms.ComboBox
    Friend WithEvents cboMP As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMealPlan As System.Windows.Forms.Label
    Friend WithEvents txtArrCity As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRII As System.Windows.Forms.Label
    Friend WithEvents cbxPassportReq As System.Windows.Forms.CheckBox
End Class
