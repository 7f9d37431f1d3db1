Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabSettings As System.Windows.Forms.TabControl
    Friend WithEvents tpTrams As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tpAgency As System.Windows.Forms.TabPage
    Friend WithEvents tpInsure As System.Windows.Forms.TabPage
    Friend WithEvents lblHomeOffice As System.Windows.Forms.Label
    Friend WithEvents lblHomeCity As System.Windows.Forms.Label
    Friend WithEvents tpFees As System.Windows.Forms.TabPage
    Friend WithEvents grpAgtonInv As System.Windows.Forms.GroupBox
    Friend WithEvents txtHomOff As System.Windows.Forms.TextBox
    Friend WithEvents txtHomeCity As System.Windows.Forms.TextBox
    Friend WithEvents grpPerPaxPrice As System.Windows.Forms.GroupBox
    Friend WithEvents rdoPriceAll As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPerPaxPrice As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPrtAgtNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAgtYes As System.Windows.Forms.RadioButton
    Friend WithEvents lblSupCT As System.Windows.Forms.Label
    Friend WithEvents cboSupCT As System.Windows.Forms.ComboBox
    Friend WithEvents grpIFID As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNofone As System.Windows.Forms.RadioButton
    Friend WithEvents grpACOnly As System.Windows.Forms.GroupBox
    Friend WithEvents rdoACOnlyNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoACOnyYes As System.Windows.Forms.RadioButton
    Friend WithEvents lblRII As System.Windows.Forms.Label
    Friend WithEvents txtRI3 As System.Windows.Forms.TextBox
    Friend WithEvents txtRI2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRI1 As System.Windows.Forms.TextBox
    Friend WithEvents cbxUseAN As System.Windows.Forms.CheckBox
    Friend WithEvents grpCruTurTT As System.Windows.Forms.GroupBox
    Friend WithEvents lblcrufintt As System.Windows.Forms.Label
    Friend WithEvents lblcrudeptt As System.Windows.Forms.Label
    Friend WithEvents cbturfintt As System.Windows.Forms.ComboBox
    Friend WithEvents cbturdeptt As System.Windows.Forms.ComboBox
    Friend WithEvents cbcrufintt As System.Windows.Forms.ComboBox
    Friend WithEvents cbcrudeptt As System.Windows.Forms.ComboBox
    Friend WithEvents lblturfinaltt As System.Windows.Forms.Label
    Friend WithEvents lblturdeptt As System.Windows.Forms.Label
    Friend WithEvents txtSFVC As System.Windows.Forms.TextBox
    Friend WithEvents cbsftt As System.Windows.Forms.ComboBox
    Friend WithEvents lblSFVenName As System.Windows.Forms.Label
    Friend WithEvents lblSFVenCd As System.Windows.Forms.Label
    Friend WithEvents lblSFTT As System.Windows.Forms.Label
    Friend WithEvents txtSFVenName As System.Windows.Forms.TextBox
    Friend WithEvents grpInsRmks As System.Windows.Forms.GroupBox
    Friend WithEvents rdoInsMandatory As System.Windows.Forms.RadioButton
    Friend WithEvents rdoInsAllowNone As System.Windows.Forms.RadioButton
    Friend WithEvents grp3rdpty As System.Windows.Forms.GroupBox
    Friend WithEvents rdo3ptyrmks As System.Windows.Forms.RadioButton
    Friend WithEvents rdo3ptybook As System.Windows.Forms.RadioButton
    Friend WithEvents cboInsTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents rdoUsePhone As System.Windows.Forms.RadioButton
    Friend WithEvents lblSFAmt As System.Windows.Forms.Label
    Friend WithEvents rdo7Dig As System.Windows.Forms.RadioButton
    Friend WithEvents txtSfAmt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents txtInsRII1 As System.Windows.Forms.TextBox
    Friend WithEvents lblInsRII1 As System.Windows.Forms.Label
    Friend WithEvents cbnonarctt As System.Windows.Forms.ComboBox
    Friend WithEvents lblNonArcTT As System.Windows.Forms.Label
    Friend WithEvents cbuseHOLVendors As System.Windows.Forms.CheckBox
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents cboNonARCSubmit As System.Windows.Forms.ComboBox
    Friend WithEvents lbNonARCSubmit As System.Windows.Forms.Label
    Friend WithEvents lbConsolDefTT As System.Windows.Forms.Label
    Friend WithEvents lbDefs As System.Windows.Forms.Label
    Friend WithEvents cbConsDefTT As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents cbLimoDefTT As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource9 As System.Windows.Forms.BindingSource
    Friend WithEvents lbLimoDefTT As System.Windows.Forms.Label
    Friend WithEvents gbxShowPaid As System.Windows.Forms.GroupBox
    Friend WithEvents rdoShowPdNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoShowPdYes As System.Windows.Forms.RadioButton
    Friend WithEvents btCreate As System.Windows.Forms.Button
    Friend WithEvents cboFeeVendors As System.Windows.Forms.ComboBox
    Friend WithEvents lbFeeVendors As System.Windows.Forms.Label
    Friend WithEvents cbxMultiFeeVendors As System.Windows.Forms.CheckBox
    Friend WithEvents btTest As System.Windows.Forms.Button
    Friend WithEvents lblInsTT As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.tabSettings = New System.Windows.Forms.TabControl
        Me.tpAgency = New System.Windows.Forms.TabPage
        Me.gbxShowPaid = New System.Windows.Forms.GroupBox
        Me.rdoShowPdNo = New System.Windows.Forms.RadioButton
        Me.rdoShowPdYes = New System.Windows.Forms.RadioButton
        Me.cbuseHOLVendors = New System.Windows.Forms.CheckBox
        Me.lblRII = New System.Windows.Forms.Label
        Me.txtRI3 = New System.Windows.Forms.TextBox
        Me.txtRI2 = New System.Windows.Forms.TextBox
        Me.txtRI1 = New System.Windows.Forms.TextBox
        Me.grpPerPaxPrice = New System.Windows.Forms.GroupBox
        Me.rdoPriceAll = New System.Windows.Forms.RadioButton
        Me.rdoPerPaxPrice = New System.Windows.Forms.RadioButton
        Me.grpAgtonInv = New System.Windows.Forms.GroupBox
        Me.rdoPrtAgtNo = New System.Windows.Forms.RadioButton
        Me.rdoAgtYes = New System.Windows.Forms.RadioButton
        Me.txtHomOff = New System.Windows.Forms.TextBox
        Me.txtHomeCity = New System.Windows.Forms.TextBox
        Me.lblHomeOffice = New System.Windows.Forms.Label
        Me.lblHomeCity = New System.Windows.Forms.Label
        Me.tpTrams = New System.Windows.Forms.TabPage
        Me.cbLimoDefTT = New System.Windows.Forms.ComboBox
        Me.BindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1
        Me.lbLimoDefTT = New System.Windows.Forms.Label
        Me.cbConsDefTT = New System.Windows.Forms.ComboBox
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbConsolDefTT = New System.Windows.Forms.Label
        Me.lbDefs = New System.Windows.Forms.Label
        Me.cboNonARCSubmit = New System.Windows.Forms.ComboBox
        Me.lbNonARCSubmit = New System.Windows.Forms.Label
        Me.cbnonarctt = New System.Windows.Forms.ComboBox
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpCruTurTT = New System.Windows.Forms.GroupBox
        Me.cbturfintt = New System.Windows.Forms.ComboBox
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbturdeptt = New System.Windows.Forms.ComboBox
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbcrufintt = New System.Windows.Forms.ComboBox
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbcrudeptt = New System.Windows.Forms.ComboBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblturfinaltt = New System.Windows.Forms.Label
        Me.lblturdeptt = New System.Windows.Forms.Label
        Me.lblcrufintt = New System.Windows.Forms.Label
        Me.lblcrudeptt = New System.Windows.Forms.Label
        Me.lblNonArcTT = New System.Windows.Forms.Label
        Me.grpIFID = New System.Windows.Forms.GroupBox
        Me.rdo7Dig = New System.Windows.Forms.RadioButton
        Me.cbxUseAN = New System.Windows.Forms.CheckBox
        Me.rdoNofone = New System.Windows.Forms.RadioButton
        Me.rdoUsePhone = New System.Windows.Forms.RadioButton
        Me.grpACOnly = New System.Windows.Forms.GroupBox
        Me.rdoACOnlyNo = New System.Windows.Forms.RadioButton
        Me.rdoACOnyYes = New System.Windows.Forms.RadioButton
        Me.lblSupCT = New System.Windows.Forms.Label
        Me.cboSupCT = New System.Windows.Forms.ComboBox
        Me.tpInsure = New System.Windows.Forms.TabPage
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.txtInsRII1 = New System.Windows.Forms.TextBox
        Me.lblInsRII1 = New System.Windows.Forms.Label
        Me.cboInsTT = New System.Windows.Forms.ComboBox
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblInsTT = New System.Windows.Forms.Label
        Me.grp3rdpty = New System.Windows.Forms.GroupBox
        Me.rdo3ptyrmks = New System.Windows.Forms.RadioButton
        Me.rdo3ptybook = New System.Windows.Forms.RadioButton
        Me.grpInsRmks = New System.Windows.Forms.GroupBox
        Me.rdoInsMandatory = New System.Windows.Forms.RadioButton
        Me.rdoInsAllowNone = New System.Windows.Forms.RadioButton
        Me.tpFees = New System.Windows.Forms.TabPage
        Me.cboFeeVendors = New System.Windows.Forms.ComboBox
        Me.lbFeeVendors = New System.Windows.Forms.Label
        Me.cbxMultiFeeVendors = New System.Windows.Forms.CheckBox
        Me.txtSfAmt = New System.Windows.Forms.TextBox
        Me.lblSFAmt = New System.Windows.Forms.Label
        Me.txtSFVenName = New System.Windows.Forms.TextBox
        Me.txtSFVC = New System.Windows.Forms.TextBox
        Me.cbsftt = New System.Windows.Forms.ComboBox
        Me.BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblSFVenName = New System.Windows.Forms.Label
        Me.lblSFVenCd = New System.Windows.Forms.Label
        Me.lblSFTT = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btCreate = New System.Windows.Forms.Button
        Me.lblErr = New System.Windows.Forms.Label
        Me.btTest = New System.Windows.Forms.Button
        Me.tabSettings.SuspendLayout()
        Me.tpAgency.SuspendLayout()
        Me.gbxShowPaid.SuspendLayout()
        Me.grpPerPaxPrice.SuspendLayout()
        Me.grpAgtonInv.SuspendLayout()
        Me.tpTrams.SuspendLayout()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCruTurTT.SuspendLayout()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIFID.SuspendLayout()
        Me.grpACOnly.SuspendLayout()
        Me.tpInsure.SuspendLayout()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp3rdpty.SuspendLayout()
        Me.grpInsRmks.SuspendLayout()
        Me.tpFees.SuspendLayout()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(275, 32)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "&Ok"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(177, 32)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel"
        '
        'tabSettings
        '
        Me.tabSettings.Controls.Add(Me.tpAgency)
        Me.tabSettings.Controls.Add(Me.tpTrams)
        Me.tabSettings.Controls.Add(Me.tpInsure)
        Me.tabSettings.Controls.Add(Me.tpFees)
        Me.tabSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabSettings.Location = New System.Drawing.Point(0, 0)
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.SelectedIndex = 0
        Me.tabSettings.Size = New System.Drawing.Size(548, 322)
        Me.tabSettings.TabIndex = 0
        '
        'tpAgency
        '
        Me.tpAgency.Controls.Add(Me.gbxShowPaid)
        Me.tpAgency.Controls.Add(Me.cbuseHOLVendors)
        Me.tpAgency.Controls.Add(Me.lblRII)
        Me.tpAgency.Controls.Add(Me.txtRI3)
        Me.tpAgency.Controls.Add(Me.txtRI2)
        Me.tpAgency.Controls.Add(Me.txtRI1)
        Me.tpAgency.Controls.Add(Me.grpPerPaxPrice)
        Me.tpAgency.Controls.Add(Me.grpAgtonInv)
        Me.tpAgency.Controls.Add(Me.txtHomOff)
        Me.tpAgency.Controls.Add(Me.txtHomeCity)
        Me.tpAgency.Controls.Add(Me.lblHomeOffice)
        Me.tpAgency.Controls.Add(Me.lblHomeCity)
        Me.tpAgency.Location = New System.Drawing.Point(4, 22)
        Me.tpAgency.Name = "tpAgency"
        Me.tpAgency.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAgency.Size = New System.Drawing.Size(540, 296)
        Me.tpAgency.TabIndex = 0
        Me.tpAgency.Text = "Agency"
        Me.tpAgency.UseVisualStyleBackColor = True
        '
        'gbxShowPaid
        '
        Me.gbxShowPaid.Controls.Add(Me.rdoShowPdNo)
        Me.gbxShowPaid.Controls.Add(Me.rdoShowPdYes)
        Me.gbxShowPaid.Location = New System.Drawing.Point(11, 80)
        Me.gbxShowPaid.Name = "gbxShowPaid"
        Me.gbxShowPaid.Size = New System.Drawing.Size(145, 40)
        Me.gbxShowPaid.TabIndex = 7
        Me.gbxShowPaid.TabStop = False
        Me.gbxShowPaid.Text = "Paid Lines for Non CC"
        '
        'rdoShowPdNo
        '
        Me.rdoShowPdNo.AutoSize = True
        Me.rdoShowPdNo.Location = New System.Drawing.Point(58, 17)
        Me.rdoShowPdNo.Name = "rdoShowPdNo"
        Me.rdoShowPdNo.Size = New System.Drawing.Size(39, 17)
        Me.rdoShowPdNo.TabIndex = 1
        Me.rdoShowPdNo.TabStop = True
        Me.rdoShowPdNo.Text = "No"
        Me.rdoShowPdNo.UseVisualStyleBackColor = True
        '
        'rdoShowPdYes
        '
        Me.rdoShowPdYes.AutoSize = True
        Me.rdoShowPdYes.Location = New System.Drawing.Point(6, 15)
        Me.rdoShowPdYes.Name = "rdoShowPdYes"
        Me.rdoShowPdYes.Size = New System.Drawing.Size(43, 17)
        Me.rdoShowPdYes.TabIndex = 0
        Me.rdoShowPdYes.TabStop = True
        Me.rdoShowPdYes.Text = "Yes"
        Me.rdoShowPdYes.UseVisualStyleBackColor = True
        '
        'cbuseHOLVendors
        '
        Me.cbuseHOLVendors.AutoSize = True
        Me.cbuseHOLVendors.Location = New System.Drawing.Point(324, 8)
        Me.cbuseHOLVendors.Name = "cbuseHOLVendors"
        Me.cbuseHOLVendors.Size = New System.Drawing.Size(149, 17)
        Me.cbuseHOLVendors.TabIndex = 14
        Me.cbuseHOLVendors.Text = "Use Home Office Vendors"
        Me.cbuseHOLVendors.UseVisualStyleBackColor = True
        '
        'lblRII
        '
        Me.lblRII.AutoSize = True
        Me.lblRII.Location = New System.Drawing.Point(8, 173)
        Me.lblRII.Name = "lblRII"
        Me.lblRII.Size = New System.Drawing.Size(195, 13)
        Me.lblRII.TabIndex = 13
        Me.lblRII.Text = "Enter any RII's to Print on Every Invoice"
        '
        'txtRI3
        '
        Me.txtRI3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRI3.Location = New System.Drawing.Point(11, 241)
        Me.txtRI3.MaxLength = 60
        Me.txtRI3.Name = "txtRI3"
        Me.txtRI3.Size = New System.Drawing.Size(357, 20)
        Me.txtRI3.TabIndex = 4
        '
        'txtRI2
        '
        Me.txtRI2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRI2.Location = New System.Drawing.Point(11, 215)
        Me.txtRI2.MaxLength = 60
        Me.txtRI2.Name = "txtRI2"
        Me.txtRI2.Size = New System.Drawing.Size(357, 20)
        Me.txtRI2.TabIndex = 3
        '
        'txtRI1
        '
        Me.txtRI1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRI1.Location = New System.Drawing.Point(11, 189)
        Me.txtRI1.MaxLength = 60
        Me.txtRI1.Name = "txtRI1"
        Me.txtRI1.Size = New System.Drawing.Size(357, 20)
        Me.txtRI1.TabIndex = 2
        '
        'grpPerPaxPrice
        '
        Me.grpPerPaxPrice.Controls.Add(Me.rdoPriceAll)
        Me.grpPerPaxPrice.Controls.Add(Me.rdoPerPaxPrice)
        Me.grpPerPaxPrice.Location = New System.Drawing.Point(11, 32)
        Me.grpPerPaxPrice.Name = "grpPerPaxPrice"
        Me.grpPerPaxPrice.Size = New System.Drawing.Size(145, 42)
        Me.grpPerPaxPrice.TabIndex = 9
        Me.grpPerPaxPrice.TabStop = False
        Me.grpPerPaxPrice.Text = "Per Pax Pricing"
        '
        'rdoPriceAll
        '
        Me.rdoPriceAll.AutoSize = True
        Me.rdoPriceAll.Location = New System.Drawing.Point(77, 15)
        Me.rdoPriceAll.Name = "rdoPriceAll"
        Me.rdoPriceAll.Size = New System.Drawing.Size(63, 17)
        Me.rdoPriceAll.TabIndex = 1
        Me.rdoPriceAll.TabStop = True
        Me.rdoPriceAll.Text = "Price All"
        Me.rdoPriceAll.UseVisualStyleBackColor = True
        '
        'rdoPerPaxPrice
        '
        Me.rdoPerPaxPrice.AutoSize = True
        Me.rdoPerPaxPrice.Location = New System.Drawing.Point(6, 15)
        Me.rdoPerPaxPrice.Name = "rdoPerPaxPrice"
        Me.rdoPerPaxPrice.Size = New System.Drawing.Size(65, 17)
        Me.rdoPerPaxPrice.TabIndex = 0
        Me.rdoPerPaxPrice.TabStop = True
        Me.rdoPerPaxPrice.Text = "Per Psgr"
        Me.rdoPerPaxPrice.UseVisualStyleBackColor = True
        '
        'grpAgtonInv
        '
        Me.grpAgtonInv.Controls.Add(Me.rdoPrtAgtNo)
        Me.grpAgtonInv.Controls.Add(Me.rdoAgtYes)
        Me.grpAgtonInv.Enabled = False
        Me.grpAgtonInv.Location = New System.Drawing.Point(174, 32)
        Me.grpAgtonInv.Name = "grpAgtonInv"
        Me.grpAgtonInv.Size = New System.Drawing.Size(131, 42)
        Me.grpAgtonInv.TabIndex = 6
        Me.grpAgtonInv.TabStop = False
        Me.grpAgtonInv.Text = "Print Agent on Invoice"
        '
        'rdoPrtAgtNo
        '
        Me.rdoPrtAgtNo.AutoSize = True
        Me.rdoPrtAgtNo.Location = New System.Drawing.Point(58, 17)
        Me.rdoPrtAgtNo.Name = "rdoPrtAgtNo"
        Me.rdoPrtAgtNo.Size = New System.Drawing.Size(39, 17)
        Me.rdoPrtAgtNo.TabIndex = 1
        Me.rdoPrtAgtNo.TabStop = True
        Me.rdoPrtAgtNo.Text = "No"
        Me.rdoPrtAgtNo.UseVisualStyleBackColor = True
        '
        'rdoAgtYes
        '
        Me.rdoAgtYes.AutoSize = True
        Me.rdoAgtYes.Enabled = False
        Me.rdoAgtYes.Location = New System.Drawing.Point(6, 15)
        Me.rdoAgtYes.Name = "rdoAgtYes"
        Me.rdoAgtYes.Size = New System.Drawing.Size(43, 17)
        Me.rdoAgtYes.TabIndex = 0
        Me.rdoAgtYes.TabStop = True
        Me.rdoAgtYes.Text = "Yes"
        Me.rdoAgtYes.UseVisualStyleBackColor = True
        '
        'txtHomOff
        '
        Me.txtHomOff.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHomOff.Location = New System.Drawing.Point(243, 6)
        Me.txtHomOff.MaxLength = 10
        Me.txtHomOff.Name = "txtHomOff"
        Me.txtHomOff.Size = New System.Drawing.Size(74, 20)
        Me.txtHomOff.TabIndex = 1
        '
        'txtHomeCity
        '
        Me.txtHomeCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHomeCity.Location = New System.Drawing.Point(69, 6)
        Me.txtHomeCity.MaxLength = 3
        Me.txtHomeCity.Name = "txtHomeCity"
        Me.txtHomeCity.Size = New System.Drawing.Size(31, 20)
        Me.txtHomeCity.TabIndex = 0
        '
        'lblHomeOffice
        '
        Me.lblHomeOffice.AutoSize = True
        Me.lblHomeOffice.Location = New System.Drawing.Point(132, 10)
        Me.lblHomeOffice.Name = "lblHomeOffice"
        Me.lblHomeOffice.Size = New System.Drawing.Size(105, 13)
        Me.lblHomeOffice.TabIndex = 1
        Me.lblHomeOffice.Text = "Home Office Pseudo"
        '
        'lblHomeCity
        '
        Me.lblHomeCity.AutoSize = True
        Me.lblHomeCity.Location = New System.Drawing.Point(8, 10)
        Me.lblHomeCity.Name = "lblHomeCity"
        Me.lblHomeCity.Size = New System.Drawing.Size(55, 13)
        Me.lblHomeCity.TabIndex = 0
        Me.lblHomeCity.Text = "Home City"
        '
        'tpTrams
        '
        Me.tpTrams.Controls.Add(Me.cbLimoDefTT)
        Me.tpTrams.Controls.Add(Me.lbLimoDefTT)
        Me.tpTrams.Controls.Add(Me.cbConsDefTT)
        Me.tpTrams.Controls.Add(Me.lbConsolDefTT)
        Me.tpTrams.Controls.Add(Me.lbDefs)
        Me.tpTrams.Controls.Add(Me.cboNonARCSubmit)
        Me.tpTrams.Controls.Add(Me.lbNonARCSubmit)
        Me.tpTrams.Controls.Add(Me.cbnonarctt)
        Me.tpTrams.Controls.Add(Me.grpCruTurTT)
        Me.tpTrams.Controls.Add(Me.lblNonArcTT)
        Me.tpTrams.Controls.Add(Me.grpIFID)
        Me.tpTrams.Controls.Add(Me.grpACOnly)
        Me.tpTrams.Controls.Add(Me.lblSupCT)
        Me.tpTrams.Controls.Add(Me.cboSupCT)
        Me.tpTrams.Location = New System.Drawing.Point(4, 22)
        Me.tpTrams.Name = "tpTrams"
        Me.tpTrams.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTrams.Size = New System.Drawing.Size(540, 296)
        Me.tpTrams.TabIndex = 1
        Me.tpTrams.Text = "Trams"
        Me.tpTrams.UseVisualStyleBackColor = True
        '
        'cbLimoDefTT
        '
        Me.cbLimoDefTT.DataSource = Me.BindingSource9
        Me.cbLimoDefTT.DisplayMember = "TvlType"
        Me.cbLimoDefTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLimoDefTT.FormattingEnabled = True
        Me.cbLimoDefTT.Location = New System.Drawing.Point(331, 228)
        Me.cbLimoDefTT.Name = "cbLimoDefTT"
        Me.cbLimoDefTT.Size = New System.Drawing.Size(95, 21)
        Me.cbLimoDefTT.TabIndex = 7
        Me.cbLimoDefTT.ValueMember = "TvlNum"
        '
        'BindingSource9
        '
        Me.BindingSource9.AllowNew = False
        Me.BindingSource9.DataMember = "TravelTypes"
        Me.BindingSource9.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lbLimoDefTT
        '
        Me.lbLimoDefTT.AutoSize = True
        Me.lbLimoDefTT.Location = New System.Drawing.Point(273, 232)
        Me.lbLimoDefTT.Name = "lbLimoDefTT"
        Me.lbLimoDefTT.Size = New System.Drawing.Size(46, 13)
        Me.lbLimoDefTT.TabIndex = 12
        Me.lbLimoDefTT.Text = "Limo TT"
        '
        'cbConsDefTT
        '
        Me.cbConsDefTT.DataSource = Me.BindingSource6
        Me.cbConsDefTT.DisplayMember = "TvlType"
        Me.cbConsDefTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbConsDefTT.FormattingEnabled = True
        Me.cbConsDefTT.Location = New System.Drawing.Point(331, 198)
        Me.cbConsDefTT.Name = "cbConsDefTT"
        Me.cbConsDefTT.Size = New System.Drawing.Size(95, 21)
        Me.cbConsDefTT.TabIndex = 6
        Me.cbConsDefTT.ValueMember = "TvlNum"
        '
        'BindingSource6
        '
        Me.BindingSource6.AllowNew = False
        Me.BindingSource6.DataMember = "TravelTypes"
        Me.BindingSource6.DataSource = Me.DataSet1
        '
        'lbConsolDefTT
        '
        Me.lbConsolDefTT.AutoSize = True
        Me.lbConsolDefTT.Location = New System.Drawing.Point(237, 202)
        Me.lbConsolDefTT.Name = "lbConsolDefTT"
        Me.lbConsolDefTT.Size = New System.Drawing.Size(82, 13)
        Me.lbConsolDefTT.TabIndex = 10
        Me.lbConsolDefTT.Text = "Consolidator TT"
        '
        'lbDefs
        '
        Me.lbDefs.AutoSize = True
        Me.lbDefs.Location = New System.Drawing.Point(328, 140)
        Me.lbDefs.Name = "lbDefs"
        Me.lbDefs.Size = New System.Drawing.Size(74, 13)
        Me.lbDefs.TabIndex = 5
        Me.lbDefs.Text = "Misc. Defaults"
        '
        'cboNonARCSubmit
        '
        Me.cboNonARCSubmit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNonARCSubmit.FormattingEnabled = True
        Me.cboNonARCSubmit.Items.AddRange(New Object() {"Supplier", "CommTrack", "Arc"})
        Me.cboNonARCSubmit.Location = New System.Drawing.Point(398, 60)
        Me.cboNonARCSubmit.Name = "cboNonARCSubmit"
        Me.cboNonARCSubmit.Size = New System.Drawing.Size(84, 21)
        Me.cboNonARCSubmit.TabIndex = 4
        '
        'lbNonARCSubmit
        '
        Me.lbNonARCSubmit.AutoSize = True
        Me.lbNonARCSubmit.Location = New System.Drawing.Point(305, 64)
        Me.lbNonARCSubmit.Name = "lbNonARCSubmit"
        Me.lbNonARCSubmit.Size = New System.Drawing.Size(87, 13)
        Me.lbNonARCSubmit.TabIndex = 8
        Me.lbNonARCSubmit.Text = "Non ARC Submit"
        '
        'cbnonarctt
        '
        Me.cbnonarctt.DataSource = Me.BindingSource5
        Me.cbnonarctt.DisplayMember = "TvlType"
        Me.cbnonarctt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnonarctt.FormattingEnabled = True
        Me.cbnonarctt.Location = New System.Drawing.Point(331, 168)
        Me.cbnonarctt.Name = "cbnonarctt"
        Me.cbnonarctt.Size = New System.Drawing.Size(95, 21)
        Me.cbnonarctt.TabIndex = 5
        Me.cbnonarctt.ValueMember = "TvlNum"
        '
        'BindingSource5
        '
        Me.BindingSource5.AllowNew = False
        Me.BindingSource5.DataMember = "TravelTypes"
        Me.BindingSource5.DataSource = Me.DataSet1
        '
        'grpCruTurTT
        '
        Me.grpCruTurTT.Controls.Add(Me.cbturfintt)
        Me.grpCruTurTT.Controls.Add(Me.cbturdeptt)
        Me.grpCruTurTT.Controls.Add(Me.cbcrufintt)
        Me.grpCruTurTT.Controls.Add(Me.cbcrudeptt)
        Me.grpCruTurTT.Controls.Add(Me.lblturfinaltt)
        Me.grpCruTurTT.Controls.Add(Me.lblturdeptt)
        Me.grpCruTurTT.Controls.Add(Me.lblcrufintt)
        Me.grpCruTurTT.Controls.Add(Me.lblcrudeptt)
        Me.grpCruTurTT.Location = New System.Drawing.Point(8, 149)
        Me.grpCruTurTT.Name = "grpCruTurTT"
        Me.grpCruTurTT.Size = New System.Drawing.Size(222, 130)
        Me.grpCruTurTT.TabIndex = 2
        Me.grpCruTurTT.TabStop = False
        Me.grpCruTurTT.Text = "Cruise and Tour Travel Types"
        '
        'cbturfintt
        '
        Me.cbturfintt.DataSource = Me.BindingSource4
        Me.cbturfintt.DisplayMember = "TvlType"
        Me.cbturfintt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbturfintt.FormattingEnabled = True
        Me.cbturfintt.Location = New System.Drawing.Point(104, 102)
        Me.cbturfintt.Name = "cbturfintt"
        Me.cbturfintt.Size = New System.Drawing.Size(95, 21)
        Me.cbturfintt.TabIndex = 3
        Me.cbturfintt.ValueMember = "TvlNum"
        '
        'BindingSource4
        '
        Me.BindingSource4.AllowNew = False
        Me.BindingSource4.DataMember = "TravelTypes"
        Me.BindingSource4.DataSource = Me.DataSet1
        '
        'cbturdeptt
        '
        Me.cbturdeptt.DataSource = Me.BindingSource3
        Me.cbturdeptt.DisplayMember = "TvlType"
        Me.cbturdeptt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbturdeptt.FormattingEnabled = True
        Me.cbturdeptt.Location = New System.Drawing.Point(104, 75)
        Me.cbturdeptt.Name = "cbturdeptt"
        Me.cbturdeptt.Size = New System.Drawing.Size(95, 21)
        Me.cbturdeptt.TabIndex = 2
        Me.cbturdeptt.ValueMember = "TvlNum"
        '
        'BindingSource3
        '
        Me.BindingSource3.AllowNew = False
        Me.BindingSource3.DataMember = "TravelTypes"
        Me.BindingSource3.DataSource = Me.DataSet1
        '
        'cbcrufintt
        '
        Me.cbcrufintt.DataSource = Me.BindingSource2
        Me.cbcrufintt.DisplayMember = "TvlType"
        Me.cbcrufintt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcrufintt.FormattingEnabled = True
        Me.cbcrufintt.Location = New System.Drawing.Point(104, 50)
        Me.cbcrufintt.Name = "cbcrufintt"
        Me.cbcrufintt.Size = New System.Drawing.Size(95, 21)
        Me.cbcrufintt.TabIndex = 1
        Me.cbcrufintt.ValueMember = "TvlNum"
        '
        'BindingSource2
        '
        Me.BindingSource2.AllowNew = False
        Me.BindingSource2.DataMember = "TravelTypes"
        Me.BindingSource2.DataSource = Me.DataSet1
        '
        'cbcrudeptt
        '
        Me.cbcrudeptt.DataSource = Me.BindingSource1
        Me.cbcrudeptt.DisplayMember = "TvlType"
        Me.cbcrudeptt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcrudeptt.FormattingEnabled = True
        Me.cbcrudeptt.Location = New System.Drawing.Point(104, 23)
        Me.cbcrudeptt.Name = "cbcrudeptt"
        Me.cbcrudeptt.Size = New System.Drawing.Size(95, 21)
        Me.cbcrudeptt.TabIndex = 0
        Me.cbcrudeptt.ValueMember = "TvlNum"
        '
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = False
        Me.BindingSource1.DataMember = "TravelTypes"
        Me.BindingSource1.DataSource = Me.DataSet1
        '
        'lblturfinaltt
        '
        Me.lblturfinaltt.AutoSize = True
        Me.lblturfinaltt.Location = New System.Drawing.Point(27, 106)
        Me.lblturfinaltt.Name = "lblturfinaltt"
        Me.lblturfinaltt.Size = New System.Drawing.Size(71, 13)
        Me.lblturfinaltt.TabIndex = 6
        Me.lblturfinaltt.Text = "Tour Final TT"
        '
        'lblturdeptt
        '
        Me.lblturdeptt.AutoSize = True
        Me.lblturdeptt.Location = New System.Drawing.Point(13, 79)
        Me.lblturdeptt.Name = "lblturdeptt"
        Me.lblturdeptt.Size = New System.Drawing.Size(85, 13)
        Me.lblturdeptt.TabIndex = 4
        Me.lblturdeptt.Text = "Tour Deposit TT"
        '
        'lblcrufintt
        '
        Me.lblcrufintt.AutoSize = True
        Me.lblcrufintt.Location = New System.Drawing.Point(20, 54)
        Me.lblcrufintt.Name = "lblcrufintt"
        Me.lblcrufintt.Size = New System.Drawing.Size(78, 13)
        Me.lblcrufintt.TabIndex = 2
        Me.lblcrufintt.Text = "Cruise Final TT"
        '
        'lblcrudeptt
        '
        Me.lblcrudeptt.AutoSize = True
        Me.lblcrudeptt.Location = New System.Drawing.Point(6, 27)
        Me.lblcrudeptt.Name = "lblcrudeptt"
        Me.lblcrudeptt.Size = New System.Drawing.Size(92, 13)
        Me.lblcrudeptt.TabIndex = 0
        Me.lblcrudeptt.Text = "Cruise Deposit TT"
        '
        'lblNonArcTT
        '
        Me.lblNonArcTT.AutoSize = True
        Me.lblNonArcTT.Location = New System.Drawing.Point(250, 172)
        Me.lblNonArcTT.Name = "lblNonArcTT"
        Me.lblNonArcTT.Size = New System.Drawing.Size(69, 13)
        Me.lblNonArcTT.TabIndex = 6
        Me.lblNonArcTT.Text = "Non ARC TT"
        '
        'grpIFID
        '
        Me.grpIFID.Controls.Add(Me.rdo7Dig)
        Me.grpIFID.Controls.Add(Me.cbxUseAN)
        Me.grpIFID.Controls.Add(Me.rdoNofone)
        Me.grpIFID.Controls.Add(Me.rdoUsePhone)
        Me.grpIFID.Location = New System.Drawing.Point(8, 36)
        Me.grpIFID.Name = "grpIFID"
        Me.grpIFID.Size = New System.Drawing.Size(141, 107)
        Me.grpIFID.TabIndex = 1
        Me.grpIFID.TabStop = False
        Me.grpIFID.Text = "Client ID"
        '
        'rdo7Dig
        '
        Me.rdo7Dig.AutoSize = True
        Me.rdo7Dig.Location = New System.Drawing.Point(6, 37)
        Me.rdo7Dig.Name = "rdo7Dig"
        Me.rdo7Dig.Size = New System.Drawing.Size(111, 17)
        Me.rdo7Dig.TabIndex = 1
        Me.rdo7Dig.TabStop = True
        Me.rdo7Dig.Text = "Use 7 Digit Phone"
        Me.rdo7Dig.UseVisualStyleBackColor = True
        '
        'cbxUseAN
        '
        Me.cbxUseAN.AutoSize = True
        Me.cbxUseAN.Location = New System.Drawing.Point(6, 81)
        Me.cbxUseAN.Name = "cbxUseAN"
        Me.cbxUseAN.Size = New System.Drawing.Size(114, 17)
        Me.cbxUseAN.TabIndex = 3
        Me.cbxUseAN.Text = "Print ID on Invoice"
        Me.cbxUseAN.UseVisualStyleBackColor = True
        '
        'rdoNofone
        '
        Me.rdoNofone.AutoSize = True
        Me.rdoNofone.Location = New System.Drawing.Point(6, 59)
        Me.rdoNofone.Name = "rdoNofone"
        Me.rdoNofone.Size = New System.Drawing.Size(106, 17)
        Me.rdoNofone.TabIndex = 2
        Me.rdoNofone.TabStop = True
        Me.rdoNofone.Text = "Don't Use Phone"
        Me.rdoNofone.UseVisualStyleBackColor = True
        '
        'rdoUsePhone
        '
        Me.rdoUsePhone.AutoSize = True
        Me.rdoUsePhone.Location = New System.Drawing.Point(6, 15)
        Me.rdoUsePhone.Name = "rdoUsePhone"
        Me.rdoUsePhone.Size = New System.Drawing.Size(117, 17)
        Me.rdoUsePhone.TabIndex = 0
        Me.rdoUsePhone.TabStop = True
        Me.rdoUsePhone.Text = "Use 10 Digit Phone"
        Me.rdoUsePhone.UseVisualStyleBackColor = True
        '
        'grpACOnly
        '
        Me.grpACOnly.Controls.Add(Me.rdoACOnlyNo)
        Me.grpACOnly.Controls.Add(Me.rdoACOnyYes)
        Me.grpACOnly.Enabled = False
        Me.grpACOnly.Location = New System.Drawing.Point(308, 6)
        Me.grpACOnly.Name = "grpACOnly"
        Me.grpACOnly.Size = New System.Drawing.Size(178, 44)
        Me.grpACOnly.TabIndex = 3
        Me.grpACOnly.TabStop = False
        Me.grpACOnly.Text = "Allow Accounting Lines Only"
        '
        'rdoACOnlyNo
        '
        Me.rdoACOnlyNo.AutoSize = True
        Me.rdoACOnlyNo.Location = New System.Drawing.Point(91, 15)
        Me.rdoACOnlyNo.Name = "rdoACOnlyNo"
        Me.rdoACOnlyNo.Size = New System.Drawing.Size(39, 17)
        Me.rdoACOnlyNo.TabIndex = 1
        Me.rdoACOnlyNo.TabStop = True
        Me.rdoACOnlyNo.Text = "No"
        Me.rdoACOnlyNo.UseVisualStyleBackColor = True
        '
        'rdoACOnyYes
        '
        Me.rdoACOnyYes.AutoSize = True
        Me.rdoACOnyYes.Location = New System.Drawing.Point(15, 15)
        Me.rdoACOnyYes.Name = "rdoACOnyYes"
        Me.rdoACOnyYes.Size = New System.Drawing.Size(43, 17)
        Me.rdoACOnyYes.TabIndex = 0
        Me.rdoACOnyYes.TabStop = True
        Me.rdoACOnyYes.Text = "Yes"
        Me.rdoACOnyYes.UseVisualStyleBackColor = True
        '
        'lblSupCT
        '
        Me.lblSupCT.AutoSize = True
        Me.lblSupCT.Location = New System.Drawing.Point(8, 12)
        Me.lblSupCT.Name = "lblSupCT"
        Me.lblSupCT.Size = New System.Drawing.Size(108, 13)
        Me.lblSupCT.TabIndex = 1
        Me.lblSupCT.Text = "Credit Card to Vendor"
        '
        'cboSupCT
        '
        Me.cboSupCT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSupCT.FormattingEnabled = True
        Me.cboSupCT.Items.AddRange(New Object() {"Comm Track", "Supplier", "All"})
        Me.cboSupCT.Location = New System.Drawing.Point(122, 9)
        Me.cboSupCT.Name = "cboSupCT"
        Me.cboSupCT.Size = New System.Drawing.Size(102, 21)
        Me.cboSupCT.TabIndex = 0
        '
        'tpInsure
        '
        Me.tpInsure.Controls.Add(Me.TextBox52)
        Me.tpInsure.Controls.Add(Me.TextBox51)
        Me.tpInsure.Controls.Add(Me.txtInsRII1)
        Me.tpInsure.Controls.Add(Me.lblInsRII1)
        Me.tpInsure.Controls.Add(Me.cboInsTT)
        Me.tpInsure.Controls.Add(Me.lblInsTT)
        Me.tpInsure.Controls.Add(Me.grp3rdpty)
        Me.tpInsure.Controls.Add(Me.grpInsRmks)
        Me.tpInsure.Location = New System.Drawing.Point(4, 22)
        Me.tpInsure.Name = "tpInsure"
        Me.tpInsure.Size = New System.Drawing.Size(540, 296)
        Me.tpInsure.TabIndex = 2
        Me.tpInsure.Text = "Insurance"
        Me.tpInsure.UseVisualStyleBackColor = True
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(84, 204)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(328, 20)
        Me.TextBox52.TabIndex = 5
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(84, 180)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(328, 20)
        Me.TextBox51.TabIndex = 4
        '
        'txtInsRII1
        '
        Me.txtInsRII1.Location = New System.Drawing.Point(84, 156)
        Me.txtInsRII1.Name = "txtInsRII1"
        Me.txtInsRII1.Size = New System.Drawing.Size(328, 20)
        Me.txtInsRII1.TabIndex = 3
        '
        'lblInsRII1
        '
        Me.lblInsRII1.AutoSize = True
        Me.lblInsRII1.Location = New System.Drawing.Point(4, 160)
        Me.lblInsRII1.Name = "lblInsRII1"
        Me.lblInsRII1.Size = New System.Drawing.Size(71, 13)
        Me.lblInsRII1.TabIndex = 3
        Me.lblInsRII1.Text = "Insurance RII"
        '
        'cboInsTT
        '
        Me.cboInsTT.DataSource = Me.BindingSource7
        Me.cboInsTT.DisplayMember = "TvlType"
        Me.cboInsTT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInsTT.FormattingEnabled = True
        Me.cboInsTT.Location = New System.Drawing.Point(132, 112)
        Me.cboInsTT.Name = "cboInsTT"
        Me.cboInsTT.Size = New System.Drawing.Size(95, 21)
        Me.cboInsTT.TabIndex = 2
        Me.cboInsTT.ValueMember = "TvlNum"
        '
        'BindingSource7
        '
        Me.BindingSource7.AllowNew = False
        Me.BindingSource7.DataMember = "TravelTypes"
        Me.BindingSource7.DataSource = Me.DataSet1
        '
        'lblInsTT
        '
        Me.lblInsTT.AutoSize = True
        Me.lblInsTT.Location = New System.Drawing.Point(16, 116)
        Me.lblInsTT.Name = "lblInsTT"
        Me.lblInsTT.Size = New System.Drawing.Size(114, 13)
        Me.lblInsTT.TabIndex = 0
        Me.lblInsTT.Text = "Insurance Travel Type"
        '
        'grp3rdpty
        '
        Me.grp3rdpty.Controls.Add(Me.rdo3ptyrmks)
        Me.grp3rdpty.Controls.Add(Me.rdo3ptybook)
        Me.grp3rdpty.Location = New System.Drawing.Point(237, 18)
        Me.grp3rdpty.Name = "grp3rdpty"
        Me.grp3rdpty.Size = New System.Drawing.Size(274, 88)
        Me.grp3rdpty.TabIndex = 1
        Me.grp3rdpty.TabStop = False
        Me.grp3rdpty.Text = "3rd Party Insurance"
        '
        'rdo3ptyrmks
        '
        Me.rdo3ptyrmks.AutoSize = True
        Me.rdo3ptyrmks.Location = New System.Drawing.Point(16, 54)
        Me.rdo3ptyrmks.Name = "rdo3ptyrmks"
        Me.rdo3ptyrmks.Size = New System.Drawing.Size(201, 17)
        Me.rdo3ptyrmks.TabIndex = 1
        Me.rdo3ptyrmks.TabStop = True
        Me.rdo3ptyrmks.Text = "Remarks for 3rd Party Insurance &Only"
        Me.rdo3ptyrmks.UseVisualStyleBackColor = True
        '
        'rdo3ptybook
        '
        Me.rdo3ptybook.AutoSize = True
        Me.rdo3ptybook.Location = New System.Drawing.Point(16, 20)
        Me.rdo3ptybook.Name = "rdo3ptybook"
        Me.rdo3ptybook.Size = New System.Drawing.Size(190, 17)
        Me.rdo3ptybook.TabIndex = 0
        Me.rdo3ptybook.TabStop = True
        Me.rdo3ptybook.Text = "&Build 3rd Party Insurance Bookings"
        Me.rdo3ptybook.UseVisualStyleBackColor = True
        '
        'grpInsRmks
        '
        Me.grpInsRmks.Controls.Add(Me.rdoInsMandatory)
        Me.grpInsRmks.Controls.Add(Me.rdoInsAllowNone)
        Me.grpInsRmks.Location = New System.Drawing.Point(8, 18)
        Me.grpInsRmks.Name = "grpInsRmks"
        Me.grpInsRmks.Size = New System.Drawing.Size(200, 88)
        Me.grpInsRmks.TabIndex = 0
        Me.grpInsRmks.TabStop = False
        Me.grpInsRmks.Text = "Insurance Remarks"
        '
        'rdoInsMandatory
        '
        Me.rdoInsMandatory.AutoSize = True
        Me.rdoInsMandatory.Location = New System.Drawing.Point(16, 54)
        Me.rdoInsMandatory.Name = "rdoInsMandatory"
        Me.rdoInsMandatory.Size = New System.Drawing.Size(170, 17)
        Me.rdoInsMandatory.TabIndex = 1
        Me.rdoInsMandatory.TabStop = True
        Me.rdoInsMandatory.Text = "&Mandatory Insurance Remarks"
        Me.rdoInsMandatory.UseVisualStyleBackColor = True
        '
        'rdoInsAllowNone
        '
        Me.rdoInsAllowNone.AutoSize = True
        Me.rdoInsAllowNone.Location = New System.Drawing.Point(16, 20)
        Me.rdoInsAllowNone.Name = "rdoInsAllowNone"
        Me.rdoInsAllowNone.Size = New System.Drawing.Size(162, 17)
        Me.rdoInsAllowNone.TabIndex = 0
        Me.rdoInsAllowNone.TabStop = True
        Me.rdoInsAllowNone.Text = "&Allow No Insurance Remarks"
        Me.rdoInsAllowNone.UseVisualStyleBackColor = True
        '
        'tpFees
        '
        Me.tpFees.Controls.Add(Me.cboFeeVendors)
        Me.tpFees.Controls.Add(Me.lbFeeVendors)
        Me.tpFees.Controls.Add(Me.cbxMultiFeeVendors)
        Me.tpFees.Controls.Add(Me.txtSfAmt)
        Me.tpFees.Controls.Add(Me.lblSFAmt)
        Me.tpFees.Controls.Add(Me.txtSFVenName)
        Me.tpFees.Controls.Add(Me.txtSFVC)
        Me.tpFees.Controls.Add(Me.cbsftt)
        Me.tpFees.Controls.Add(Me.lblSFVenName)
        Me.tpFees.Controls.Add(Me.lblSFVenCd)
        Me.tpFees.Controls.Add(Me.lblSFTT)
        Me.tpFees.Location = New System.Drawing.Point(4, 22)
        Me.tpFees.Name = "tpFees"
        Me.tpFees.Size = New System.Drawing.Size(540, 296)
        Me.tpFees.TabIndex = 3
        Me.tpFees.Text = "Fees"
        Me.tpFees.UseVisualStyleBackColor = True
        '
        'cboFeeVendors
        '
        Me.cboFeeVendors.FormattingEnabled = True
        Me.cboFeeVendors.Location = New System.Drawing.Point(163, 89)
        Me.cboFeeVendors.Name = "cboFeeVendors"
        Me.cboFeeVendors.Size = New System.Drawing.Size(121, 21)
        Me.cboFeeVendors.TabIndex = 24
        '
        'lbFeeVendors
        '
        Me.lbFeeVendors.AutoSize = True
        Me.lbFeeVendors.Location = New System.Drawing.Point(44, 94)
        Me.lbFeeVendors.Name = "lbFeeVendors"
        Me.lbFeeVendors.Size = New System.Drawing.Size(101, 13)
        Me.lbFeeVendors.TabIndex = 23
        Me.lbFeeVendors.Text = "Service Fee Vendor"
        '
        'cbxMultiFeeVendors
        '
        Me.cbxMultiFeeVendors.AutoSize = True
        Me.cbxMultiFeeVendors.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxMultiFeeVendors.Location = New System.Drawing.Point(16, 12)
        Me.cbxMultiFeeVendors.Name = "cbxMultiFeeVendors"
        Me.cbxMultiFeeVendors.Size = New System.Drawing.Size(164, 17)
        Me.cbxMultiFeeVendors.TabIndex = 22
        Me.cbxMultiFeeVendors.Text = "Multiple Service Fee Vendors"
        Me.cbxMultiFeeVendors.UseVisualStyleBackColor = True
        '
        'txtSfAmt
        '
        Me.txtSfAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSfAmt.Location = New System.Drawing.Point(163, 151)
        Me.txtSfAmt.MaxLength = 10
        Me.txtSfAmt.Name = "txtSfAmt"
        Me.txtSfAmt.Size = New System.Drawing.Size(48, 20)
        Me.txtSfAmt.TabIndex = 3
        '
        'lblSFAmt
        '
        Me.lblSFAmt.AutoSize = True
        Me.lblSFAmt.Location = New System.Drawing.Point(5, 154)
        Me.lblSFAmt.Name = "lblSFAmt"
        Me.lblSFAmt.Size = New System.Drawing.Size(140, 13)
        Me.lblSFAmt.TabIndex = 20
        Me.lblSFAmt.Text = "Service Fee Default Amount"
        '
        'txtSFVenName
        '
        Me.txtSFVenName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSFVenName.Location = New System.Drawing.Point(163, 61)
        Me.txtSFVenName.MaxLength = 30
        Me.txtSFVenName.Name = "txtSFVenName"
        Me.txtSFVenName.Size = New System.Drawing.Size(338, 20)
        Me.txtSFVenName.TabIndex = 1
        '
        'txtSFVC
        '
        Me.txtSFVC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSFVC.Location = New System.Drawing.Point(163, 35)
        Me.txtSFVC.MaxLength = 10
        Me.txtSFVC.Name = "txtSFVC"
        Me.txtSFVC.Size = New System.Drawing.Size(123, 20)
        Me.txtSFVC.TabIndex = 0
        '
        'cbsftt
        '
        Me.cbsftt.DataSource = Me.BindingSource8
        Me.cbsftt.DisplayMember = "TvlType"
        Me.cbsftt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsftt.FormattingEnabled = True
        Me.cbsftt.Location = New System.Drawing.Point(163, 124)
        Me.cbsftt.Name = "cbsftt"
        Me.cbsftt.Size = New System.Drawing.Size(123, 21)
        Me.cbsftt.TabIndex = 2
        Me.cbsftt.ValueMember = "TvlNum"
        '
        'BindingSource8
        '
        Me.BindingSource8.AllowNew = False
        Me.BindingSource8.DataMember = "TravelTypes"
        Me.BindingSource8.DataSource = Me.DataSet1
        '
        'lblSFVenName
        '
        Me.lblSFVenName.AutoSize = True
        Me.lblSFVenName.Location = New System.Drawing.Point(13, 68)
        Me.lblSFVenName.Name = "lblSFVenName"
        Me.lblSFVenName.Size = New System.Drawing.Size(132, 13)
        Me.lblSFVenName.TabIndex = 2
        Me.lblSFVenName.Text = "Service Fee Vendor Name"
        '
        'lblSFVenCd
        '
        Me.lblSFVenCd.AutoSize = True
        Me.lblSFVenCd.Location = New System.Drawing.Point(16, 42)
        Me.lblSFVenCd.Name = "lblSFVenCd"
        Me.lblSFVenCd.Size = New System.Drawing.Size(129, 13)
        Me.lblSFVenCd.TabIndex = 1
        Me.lblSFVenCd.Text = "Service Fee Vendor Code"
        '
        'lblSFTT
        '
        Me.lblSFTT.AutoSize = True
        Me.lblSFTT.Location = New System.Drawing.Point(21, 128)
        Me.lblSFTT.Name = "lblSFTT"
        Me.lblSFTT.Size = New System.Drawing.Size(124, 13)
        Me.lblSFTT.TabIndex = 0
        Me.lblSFTT.Text = "Service Fee Travel Type"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btTest)
        Me.Panel1.Controls.Add(Me.btCreate)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Controls.Add(Me.lblErr)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 322)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 65)
        Me.Panel1.TabIndex = 0
        '
        'btCreate
        '
        Me.btCreate.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCreate.Location = New System.Drawing.Point(385, 32)
        Me.btCreate.Name = "btCreate"
        Me.btCreate.Size = New System.Drawing.Size(75, 23)
        Me.btCreate.TabIndex = 3
        Me.btCreate.Text = "Create"
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(20, 4)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(497, 16)
        Me.lblErr.TabIndex = 2
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btTest
        '
        Me.btTest.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btTest.Location = New System.Drawing.Point(52, 23)
        Me.btTest.Name = "btTest"
        Me.btTest.Size = New System.Drawing.Size(75, 23)
        Me.btTest.TabIndex = 4
        Me.btTest.Text = "Test"
        '
        'frmSettings
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(548, 387)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabSettings)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Default Settings"
        Me.tabSettings.ResumeLayout(False)
        Me.tpAgency.ResumeLayout(False)
        Me.tpAgency.PerformLayout()
        Me.gbxShowPaid.ResumeLayout(False)
        Me.gbxShowPaid.PerformLayout()
        Me.grpPerPaxPrice.ResumeLayout(False)
        Me.grpPerPaxPrice.PerformLayout()
        Me.grpAgtonInv.ResumeLayout(False)
        Me.grpAgtonInv.PerformLayout()
        Me.tpTrams.ResumeLayout(False)
        Me.tpTrams.PerformLayout()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCruTurTT.ResumeLayout(False)
        Me.grpCruTurTT.PerformLayout()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIFID.ResumeLayout(False)
        Me.grpIFID.PerformLayout()
        Me.grpACOnly.ResumeLayout(False)
        Me.grpACOnly.PerformLayout()
        Me.tpInsure.ResumeLayout(False)
        Me.tpInsure.PerformLayout()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp3rdpty.ResumeLayout(False)
        Me.grp3rdpty.PerformLayout()
        Me.grpInsRmks.ResumeLayout(False)
        Me.grpInsRmks.PerformLayout()
        Me.tpFees.ResumeLayout(False)
        Me.tpFees.PerformLayout()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
