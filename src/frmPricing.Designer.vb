<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPricing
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPricing))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.txtFare = New System.Windows.Forms.TextBox
        Me.txtTaxes = New System.Windows.Forms.TextBox
        Me.lblErr = New System.Windows.Forms.Label
        Me.txtAirTaxes = New System.Windows.Forms.TextBox
        Me.txtAirFare = New System.Windows.Forms.TextBox
        Me.lblTaxes = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.lblAirTaxes = New System.Windows.Forms.Label
        Me.lblAirFare = New System.Windows.Forms.Label
        Me.gbxPricing = New System.Windows.Forms.GroupBox
        Me.rdoBkdwn = New System.Windows.Forms.RadioButton
        Me.rdoTotal = New System.Windows.Forms.RadioButton
        Me.lblNumAd = New System.Windows.Forms.Label
        Me.txtNumAdts = New System.Windows.Forms.TextBox
        Me.lblXnumAd = New System.Windows.Forms.Label
        Me.txtPPAdt = New System.Windows.Forms.TextBox
        Me.txtAdDesc = New System.Windows.Forms.TextBox
        Me.lblNumChd = New System.Windows.Forms.Label
        Me.lblNumOth = New System.Windows.Forms.Label
        Me.txtNumChd = New System.Windows.Forms.TextBox
        Me.lblXNumChd = New System.Windows.Forms.Label
        Me.txtChdDesc = New System.Windows.Forms.TextBox
        Me.txtPPChd = New System.Windows.Forms.TextBox
        Me.txtTotalAdtFare = New System.Windows.Forms.TextBox
        Me.txtTotalChdFare = New System.Windows.Forms.TextBox
        Me.txtNumOth = New System.Windows.Forms.TextBox
        Me.lblXNumOth = New System.Windows.Forms.Label
        Me.txtOthDesc = New System.Windows.Forms.TextBox
        Me.txtPPOth = New System.Windows.Forms.TextBox
        Me.txtTotalOthFare = New System.Windows.Forms.TextBox
        Me.lblOthItems = New System.Windows.Forms.Label
        Me.txtOth1Desc = New System.Windows.Forms.TextBox
        Me.txtOth2Desc = New System.Windows.Forms.TextBox
        Me.txtOth3Desc = New System.Windows.Forms.TextBox
        Me.txtOth1Fare = New System.Windows.Forms.TextBox
        Me.txtOth2Fare = New System.Windows.Forms.TextBox
        Me.txtOth3Fare = New System.Windows.Forms.TextBox
        Me.txtCalcTotal = New System.Windows.Forms.TextBox
        Me.lblCalcTotal = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.lblVenIns = New System.Windows.Forms.Label
        Me.lblVenInsTotal = New System.Windows.Forms.Label
        Me.lblFuelSC = New System.Windows.Forms.Label
        Me.lblOthChg2 = New System.Windows.Forms.Label
        Me.txtOC2Amt = New System.Windows.Forms.TextBox
        Me.lblOthChg1 = New System.Windows.Forms.Label
        Me.txtOC1Amt = New System.Windows.Forms.TextBox
        Me.txtOc1Desc = New System.Windows.Forms.TextBox
        Me.txtOC2Desc = New System.Windows.Forms.TextBox
        Me.lblDesc1 = New System.Windows.Forms.Label
        Me.lblDesc2 = New System.Windows.Forms.Label
        Me.txtFuelSC = New System.Windows.Forms.TextBox
        Me.cbxDiscount = New System.Windows.Forms.CheckBox
        Me.gbxPricing.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(248, 400)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 31
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(156, 400)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 32
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'txtFare
        '
        Me.txtFare.BackColor = System.Drawing.Color.LightYellow
        Me.txtFare.Location = New System.Drawing.Point(84, 20)
        Me.txtFare.MaxLength = 12
        Me.txtFare.Name = "txtFare"
        Me.txtFare.Size = New System.Drawing.Size(68, 20)
        Me.txtFare.TabIndex = 0
        '
        'txtTaxes
        '
        Me.txtTaxes.Location = New System.Drawing.Point(86, 64)
        Me.txtTaxes.MaxLength = 10
        Me.txtTaxes.Name = "txtTaxes"
        Me.txtTaxes.Size = New System.Drawing.Size(68, 20)
        Me.txtTaxes.TabIndex = 3
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(60, 380)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(373, 13)
        Me.lblErr.TabIndex = 53
        '
        'txtAirTaxes
        '
        Me.txtAirTaxes.Location = New System.Drawing.Point(340, 64)
        Me.txtAirTaxes.MaxLength = 10
        Me.txtAirTaxes.Name = "txtAirTaxes"
        Me.txtAirTaxes.Size = New System.Drawing.Size(68, 20)
        Me.txtAirTaxes.TabIndex = 5
        '
        'txtAirFare
        '
        Me.txtAirFare.BackColor = System.Drawing.Color.LightYellow
        Me.txtAirFare.Location = New System.Drawing.Point(340, 20)
        Me.txtAirFare.MaxLength = 12
        Me.txtAirFare.Name = "txtAirFare"
        Me.txtAirFare.Size = New System.Drawing.Size(68, 20)
        Me.txtAirFare.TabIndex = 2
        '
        'lblTaxes
        '
        Me.lblTaxes.AutoSize = True
        Me.lblTaxes.CausesValidation = False
        Me.lblTaxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxes.Location = New System.Drawing.Point(59, 48)
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Size = New System.Drawing.Size(122, 13)
        Me.lblTaxes.TabIndex = 38
        Me.lblTaxes.Text = "Misc Cruise Charges"
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.CausesValidation = False
        Me.lblPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice.ForeColor = System.Drawing.Color.Red
        Me.lblPrice.Location = New System.Drawing.Point(84, 4)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(71, 13)
        Me.lblPrice.TabIndex = 35
        Me.lblPrice.Text = "Cruise Fare"
        '
        'lblAirTaxes
        '
        Me.lblAirTaxes.AutoSize = True
        Me.lblAirTaxes.CausesValidation = False
        Me.lblAirTaxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirTaxes.Location = New System.Drawing.Point(316, 48)
        Me.lblAirTaxes.Name = "lblAirTaxes"
        Me.lblAirTaxes.Size = New System.Drawing.Size(116, 13)
        Me.lblAirTaxes.TabIndex = 40
        Me.lblAirTaxes.Text = "Air Taxes and Fees"
        '
        'lblAirFare
        '
        Me.lblAirFare.AutoSize = True
        Me.lblAirFare.CausesValidation = False
        Me.lblAirFare.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirFare.ForeColor = System.Drawing.Color.Red
        Me.lblAirFare.Location = New System.Drawing.Point(349, 4)
        Me.lblAirFare.Name = "lblAirFare"
        Me.lblAirFare.Size = New System.Drawing.Size(51, 13)
        Me.lblAirFare.TabIndex = 37
        Me.lblAirFare.Text = "Air Fare"
        '
        'gbxPricing
        '
        Me.gbxPricing.Controls.Add(Me.rdoBkdwn)
        Me.gbxPricing.Controls.Add(Me.rdoTotal)
        Me.gbxPricing.Location = New System.Drawing.Point(84, 132)
        Me.gbxPricing.Name = "gbxPricing"
        Me.gbxPricing.Size = New System.Drawing.Size(216, 40)
        Me.gbxPricing.TabIndex = 10
        Me.gbxPricing.TabStop = False
        Me.gbxPricing.Text = "Pricing Option"
        '
        'rdoBkdwn
        '
        Me.rdoBkdwn.AutoSize = True
        Me.rdoBkdwn.Location = New System.Drawing.Point(76, 16)
        Me.rdoBkdwn.Name = "rdoBkdwn"
        Me.rdoBkdwn.Size = New System.Drawing.Size(134, 17)
        Me.rdoBkdwn.TabIndex = 1
        Me.rdoBkdwn.TabStop = True
        Me.rdoBkdwn.Text = "Per Person &Breakdown"
        Me.ToolTip1.SetToolTip(Me.rdoBkdwn, "Break down pricing per person")
        Me.rdoBkdwn.UseVisualStyleBackColor = True
        '
        'rdoTotal
        '
        Me.rdoTotal.AutoSize = True
        Me.rdoTotal.Location = New System.Drawing.Point(4, 16)
        Me.rdoTotal.Name = "rdoTotal"
        Me.rdoTotal.Size = New System.Drawing.Size(49, 17)
        Me.rdoTotal.TabIndex = 0
        Me.rdoTotal.TabStop = True
        Me.rdoTotal.Text = "&Total"
        Me.ToolTip1.SetToolTip(Me.rdoTotal, "Total Price Only")
        Me.rdoTotal.UseVisualStyleBackColor = True
        '
        'lblNumAd
        '
        Me.lblNumAd.Location = New System.Drawing.Point(44, 188)
        Me.lblNumAd.Name = "lblNumAd"
        Me.lblNumAd.Size = New System.Drawing.Size(88, 16)
        Me.lblNumAd.TabIndex = 45
        Me.lblNumAd.Text = "Number of Adults"
        Me.lblNumAd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumAdts
        '
        Me.txtNumAdts.Location = New System.Drawing.Point(136, 186)
        Me.txtNumAdts.Name = "txtNumAdts"
        Me.txtNumAdts.Size = New System.Drawing.Size(28, 20)
        Me.txtNumAdts.TabIndex = 12
        '
        'lblXnumAd
        '
        Me.lblXnumAd.Location = New System.Drawing.Point(172, 188)
        Me.lblXnumAd.Name = "lblXnumAd"
        Me.lblXnumAd.Size = New System.Drawing.Size(60, 16)
        Me.lblXnumAd.TabIndex = 46
        Me.lblXnumAd.Text = "X Price Per"
        '
        'txtPPAdt
        '
        Me.txtPPAdt.Location = New System.Drawing.Point(304, 186)
        Me.txtPPAdt.Name = "txtPPAdt"
        Me.txtPPAdt.Size = New System.Drawing.Size(60, 20)
        Me.txtPPAdt.TabIndex = 14
        '
        'txtAdDesc
        '
        Me.txtAdDesc.Location = New System.Drawing.Point(236, 186)
        Me.txtAdDesc.Name = "txtAdDesc"
        Me.txtAdDesc.Size = New System.Drawing.Size(60, 20)
        Me.txtAdDesc.TabIndex = 13
        Me.txtAdDesc.Text = "Adult"
        '
        'lblNumChd
        '
        Me.lblNumChd.Location = New System.Drawing.Point(32, 216)
        Me.lblNumChd.Name = "lblNumChd"
        Me.lblNumChd.Size = New System.Drawing.Size(100, 16)
        Me.lblNumChd.TabIndex = 47
        Me.lblNumChd.Text = "Number of Children"
        Me.lblNumChd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumOth
        '
        Me.lblNumOth.Location = New System.Drawing.Point(44, 246)
        Me.lblNumOth.Name = "lblNumOth"
        Me.lblNumOth.Size = New System.Drawing.Size(88, 16)
        Me.lblNumOth.TabIndex = 49
        Me.lblNumOth.Text = "Number of Other"
        Me.lblNumOth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumChd
        '
        Me.txtNumChd.Location = New System.Drawing.Point(136, 214)
        Me.txtNumChd.Name = "txtNumChd"
        Me.txtNumChd.Size = New System.Drawing.Size(28, 20)
        Me.txtNumChd.TabIndex = 16
        '
        'lblXNumChd
        '
        Me.lblXNumChd.Location = New System.Drawing.Point(172, 216)
        Me.lblXNumChd.Name = "lblXNumChd"
        Me.lblXNumChd.Size = New System.Drawing.Size(60, 16)
        Me.lblXNumChd.TabIndex = 48
        Me.lblXNumChd.Text = "X Price Per"
        '
        'txtChdDesc
        '
        Me.txtChdDesc.Location = New System.Drawing.Point(236, 214)
        Me.txtChdDesc.Name = "txtChdDesc"
        Me.txtChdDesc.Size = New System.Drawing.Size(60, 20)
        Me.txtChdDesc.TabIndex = 17
        Me.txtChdDesc.Text = "Child"
        '
        'txtPPChd
        '
        Me.txtPPChd.Location = New System.Drawing.Point(304, 214)
        Me.txtPPChd.Name = "txtPPChd"
        Me.txtPPChd.Size = New System.Drawing.Size(60, 20)
        Me.txtPPChd.TabIndex = 18
        '
        'txtTotalAdtFare
        '
        Me.txtTotalAdtFare.BackColor = System.Drawing.SystemColors.Window
        Me.txtTotalAdtFare.Location = New System.Drawing.Point(376, 186)
        Me.txtTotalAdtFare.Name = "txtTotalAdtFare"
        Me.txtTotalAdtFare.ReadOnly = True
        Me.txtTotalAdtFare.Size = New System.Drawing.Size(88, 20)
        Me.txtTotalAdtFare.TabIndex = 15
        Me.txtTotalAdtFare.TabStop = False
        '
        'txtTotalChdFare
        '
        Me.txtTotalChdFare.BackColor = System.Drawing.SystemColors.Window
        Me.txtTotalChdFare.Location = New System.Drawing.Point(376, 214)
        Me.txtTotalChdFare.Name = "txtTotalChdFare"
        Me.txtTotalChdFare.ReadOnly = True
        Me.txtTotalChdFare.Size = New System.Drawing.Size(88, 20)
        Me.txtTotalChdFare.TabIndex = 19
        Me.txtTotalChdFare.TabStop = False
        '
        'txtNumOth
        '
        Me.txtNumOth.Location = New System.Drawing.Point(136, 242)
        Me.txtNumOth.Name = "txtNumOth"
        Me.txtNumOth.Size = New System.Drawing.Size(28, 20)
        Me.txtNumOth.TabIndex = 20
        '
        'lblXNumOth
        '
        Me.lblXNumOth.Location = New System.Drawing.Point(172, 244)
        Me.lblXNumOth.Name = "lblXNumOth"
        Me.lblXNumOth.Size = New System.Drawing.Size(60, 16)
        Me.lblXNumOth.TabIndex = 50
        Me.lblXNumOth.Text = "X Price Per"
        '
        'txtOthDesc
        '
        Me.txtOthDesc.Location = New System.Drawing.Point(236, 242)
        Me.txtOthDesc.Name = "txtOthDesc"
        Me.txtOthDesc.Size = New System.Drawing.Size(60, 20)
        Me.txtOthDesc.TabIndex = 21
        Me.txtOthDesc.Text = "Other"
        '
        'txtPPOth
        '
        Me.txtPPOth.Location = New System.Drawing.Point(304, 242)
        Me.txtPPOth.Name = "txtPPOth"
        Me.txtPPOth.Size = New System.Drawing.Size(60, 20)
        Me.txtPPOth.TabIndex = 22
        '
        'txtTotalOthFare
        '
        Me.txtTotalOthFare.BackColor = System.Drawing.SystemColors.Window
        Me.txtTotalOthFare.Location = New System.Drawing.Point(376, 242)
        Me.txtTotalOthFare.Name = "txtTotalOthFare"
        Me.txtTotalOthFare.ReadOnly = True
        Me.txtTotalOthFare.Size = New System.Drawing.Size(88, 20)
        Me.txtTotalOthFare.TabIndex = 23
        Me.txtTotalOthFare.TabStop = False
        '
        'lblOthItems
        '
        Me.lblOthItems.Location = New System.Drawing.Point(68, 272)
        Me.lblOthItems.Name = "lblOthItems"
        Me.lblOthItems.Size = New System.Drawing.Size(64, 16)
        Me.lblOthItems.TabIndex = 51
        Me.lblOthItems.Text = "Other Items"
        Me.lblOthItems.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOth1Desc
        '
        Me.txtOth1Desc.Location = New System.Drawing.Point(136, 272)
        Me.txtOth1Desc.Name = "txtOth1Desc"
        Me.txtOth1Desc.Size = New System.Drawing.Size(232, 20)
        Me.txtOth1Desc.TabIndex = 24
        '
        'txtOth2Desc
        '
        Me.txtOth2Desc.Location = New System.Drawing.Point(136, 296)
        Me.txtOth2Desc.Name = "txtOth2Desc"
        Me.txtOth2Desc.Size = New System.Drawing.Size(232, 20)
        Me.txtOth2Desc.TabIndex = 26
        '
        'txtOth3Desc
        '
        Me.txtOth3Desc.Location = New System.Drawing.Point(136, 320)
        Me.txtOth3Desc.Name = "txtOth3Desc"
        Me.txtOth3Desc.Size = New System.Drawing.Size(232, 20)
        Me.txtOth3Desc.TabIndex = 28
        '
        'txtOth1Fare
        '
        Me.txtOth1Fare.BackColor = System.Drawing.SystemColors.Window
        Me.txtOth1Fare.Location = New System.Drawing.Point(376, 272)
        Me.txtOth1Fare.Name = "txtOth1Fare"
        Me.txtOth1Fare.Size = New System.Drawing.Size(88, 20)
        Me.txtOth1Fare.TabIndex = 25
        '
        'txtOth2Fare
        '
        Me.txtOth2Fare.BackColor = System.Drawing.SystemColors.Window
        Me.txtOth2Fare.Location = New System.Drawing.Point(376, 296)
        Me.txtOth2Fare.Name = "txtOth2Fare"
        Me.txtOth2Fare.Size = New System.Drawing.Size(88, 20)
        Me.txtOth2Fare.TabIndex = 27
        '
        'txtOth3Fare
        '
        Me.txtOth3Fare.BackColor = System.Drawing.SystemColors.Window
        Me.txtOth3Fare.Location = New System.Drawing.Point(376, 320)
        Me.txtOth3Fare.Name = "txtOth3Fare"
        Me.txtOth3Fare.Size = New System.Drawing.Size(88, 20)
        Me.txtOth3Fare.TabIndex = 29
        '
        'txtCalcTotal
        '
        Me.txtCalcTotal.BackColor = System.Drawing.SystemColors.Window
        Me.txtCalcTotal.Location = New System.Drawing.Point(376, 348)
        Me.txtCalcTotal.Name = "txtCalcTotal"
        Me.txtCalcTotal.ReadOnly = True
        Me.txtCalcTotal.Size = New System.Drawing.Size(88, 20)
        Me.txtCalcTotal.TabIndex = 30
        Me.txtCalcTotal.TabStop = False
        '
        'lblCalcTotal
        '
        Me.lblCalcTotal.Location = New System.Drawing.Point(272, 350)
        Me.lblCalcTotal.Name = "lblCalcTotal"
        Me.lblCalcTotal.Size = New System.Drawing.Size(96, 16)
        Me.lblCalcTotal.TabIndex = 52
        Me.lblCalcTotal.Text = "Calculated Total"
        Me.lblCalcTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(136, 348)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(64, 20)
        Me.btnClear.TabIndex = 33
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(208, 348)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(64, 20)
        Me.btnCalc.TabIndex = 34
        Me.btnCalc.TabStop = False
        Me.btnCalc.Text = "Calc"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'lblVenIns
        '
        Me.lblVenIns.AutoSize = True
        Me.lblVenIns.CausesValidation = False
        Me.lblVenIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVenIns.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVenIns.Location = New System.Drawing.Point(222, 4)
        Me.lblVenIns.Name = "lblVenIns"
        Me.lblVenIns.Size = New System.Drawing.Size(72, 13)
        Me.lblVenIns.TabIndex = 36
        Me.lblVenIns.Text = "Vendor Ins."
        '
        'lblVenInsTotal
        '
        Me.lblVenInsTotal.BackColor = System.Drawing.SystemColors.Window
        Me.lblVenInsTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVenInsTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVenInsTotal.Location = New System.Drawing.Point(224, 20)
        Me.lblVenInsTotal.Name = "lblVenInsTotal"
        Me.lblVenInsTotal.Size = New System.Drawing.Size(68, 20)
        Me.lblVenInsTotal.TabIndex = 1
        Me.lblVenInsTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFuelSC
        '
        Me.lblFuelSC.CausesValidation = False
        Me.lblFuelSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelSC.Location = New System.Drawing.Point(208, 48)
        Me.lblFuelSC.Name = "lblFuelSC"
        Me.lblFuelSC.Size = New System.Drawing.Size(100, 15)
        Me.lblFuelSC.TabIndex = 39
        Me.lblFuelSC.Text = "Fuel Surcharge"
        '
        'lblOthChg2
        '
        Me.lblOthChg2.AutoSize = True
        Me.lblOthChg2.CausesValidation = False
        Me.lblOthChg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOthChg2.Location = New System.Drawing.Point(280, 105)
        Me.lblOthChg2.Name = "lblOthChg2"
        Me.lblOthChg2.Size = New System.Drawing.Size(55, 13)
        Me.lblOthChg2.TabIndex = 44
        Me.lblOthChg2.Text = "Oth Chg 2"
        '
        'txtOC2Amt
        '
        Me.txtOC2Amt.Location = New System.Drawing.Point(412, 101)
        Me.txtOC2Amt.MaxLength = 10
        Me.txtOC2Amt.Name = "txtOC2Amt"
        Me.txtOC2Amt.Size = New System.Drawing.Size(60, 20)
        Me.txtOC2Amt.TabIndex = 9
        '
        'lblOthChg1
        '
        Me.lblOthChg1.AutoSize = True
        Me.lblOthChg1.CausesValidation = False
        Me.lblOthChg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOthChg1.Location = New System.Drawing.Point(24, 105)
        Me.lblOthChg1.Name = "lblOthChg1"
        Me.lblOthChg1.Size = New System.Drawing.Size(55, 13)
        Me.lblOthChg1.TabIndex = 43
        Me.lblOthChg1.Text = "Oth Chg 1"
        '
        'txtOC1Amt
        '
        Me.txtOC1Amt.Location = New System.Drawing.Point(160, 101)
        Me.txtOC1Amt.MaxLength = 10
        Me.txtOC1Amt.Name = "txtOC1Amt"
        Me.txtOC1Amt.Size = New System.Drawing.Size(68, 20)
        Me.txtOC1Amt.TabIndex = 7
        Me.txtOC1Amt.TabStop = True
        '
        'txtOc1Desc
        '
        Me.txtOc1Desc.Location = New System.Drawing.Point(82, 101)
        Me.txtOc1Desc.MaxLength = 20
        Me.txtOc1Desc.Name = "txtOc1Desc"
        Me.txtOc1Desc.Size = New System.Drawing.Size(68, 20)
        Me.txtOc1Desc.TabIndex = 6
        '
        'txtOC2Desc
        '
        Me.txtOC2Desc.Location = New System.Drawing.Point(340, 101)
        Me.txtOC2Desc.MaxLength = 20
        Me.txtOC2Desc.Name = "txtOC2Desc"
        Me.txtOC2Desc.Size = New System.Drawing.Size(68, 20)
        Me.txtOC2Desc.TabIndex = 8
        '
        'lblDesc1
        '
        Me.lblDesc1.AutoSize = True
        Me.lblDesc1.CausesValidation = False
        Me.lblDesc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesc1.Location = New System.Drawing.Point(88, 84)
        Me.lblDesc1.Name = "lblDesc1"
        Me.lblDesc1.Size = New System.Drawing.Size(113, 13)
        Me.lblDesc1.TabIndex = 41
        Me.lblDesc1.Text = "Desc.                   Amt."
        '
        'lblDesc2
        '
        Me.lblDesc2.AutoSize = True
        Me.lblDesc2.CausesValidation = False
        Me.lblDesc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesc2.Location = New System.Drawing.Point(340, 84)
        Me.lblDesc2.Name = "lblDesc2"
        Me.lblDesc2.Size = New System.Drawing.Size(113, 13)
        Me.lblDesc2.TabIndex = 42
        Me.lblDesc2.Text = "Desc.                   Amt."
        '
        'txtFuelSC
        '
        Me.txtFuelSC.Location = New System.Drawing.Point(224, 64)
        Me.txtFuelSC.MaxLength = 10
        Me.txtFuelSC.Name = "txtFuelSC"
        Me.txtFuelSC.Size = New System.Drawing.Size(68, 20)
        Me.txtFuelSC.TabIndex = 4
        '
        'cbxDiscount
        '
        Me.cbxDiscount.AutoSize = True
        Me.cbxDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDiscount.Location = New System.Drawing.Point(340, 144)
        Me.cbxDiscount.Name = "cbxDiscount"
        Me.cbxDiscount.Size = New System.Drawing.Size(116, 17)
        Me.cbxDiscount.TabIndex = 11
        Me.cbxDiscount.Text = "Enter Discounts"
        Me.cbxDiscount.UseVisualStyleBackColor = True
        '
        'frmPricing
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(493, 431)
        Me.Controls.Add(Me.cbxDiscount)
        Me.Controls.Add(Me.txtFuelSC)
        Me.Controls.Add(Me.lblDesc2)
        Me.Controls.Add(Me.lblDesc1)
        Me.Controls.Add(Me.txtOC2Desc)
        Me.Controls.Add(Me.txtOc1Desc)
        Me.Controls.Add(Me.txtOC1Amt)
        Me.Controls.Add(Me.lblFuelSC)
        Me.Controls.Add(Me.lblOthChg2)
        Me.Controls.Add(Me.txtOC2Amt)
        Me.Controls.Add(Me.lblOthChg1)
        Me.Controls.Add(Me.lblVenInsTotal)
        Me.Controls.Add(Me.lblVenIns)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblCalcTotal)
        Me.Controls.Add(Me.txtCalcTotal)
        Me.Controls.Add(Me.txtOth3Fare)
        Me.Controls.Add(Me.txtOth2Fare)
        Me.Controls.Add(Me.txtOth1Fare)
        Me.Controls.Add(Me.txtOth3Desc)
        Me.Controls.Add(Me.txtOth2Desc)
        Me.Controls.Add(Me.txtOth1Desc)
        Me.Controls.Add(Me.lblOthItems)
        Me.Controls.Add(Me.txtTotalOthFare)
        Me.Controls.Add(Me.txtPPOth)
        Me.Controls.Add(Me.txtOthDesc)
        Me.Controls.Add(Me.lblXNumOth)
        Me.Controls.Add(Me.txtNumOth)
        Me.Controls.Add(Me.txtTotalChdFare)
        Me.Controls.Add(Me.txtTotalAdtFare)
        Me.Controls.Add(Me.txtPPChd)
        Me.Controls.Add(Me.txtChdDesc)
        Me.Controls.Add(Me.lblXNumChd)
        Me.Controls.Add(Me.txtNumChd)
        Me.Controls.Add(Me.lblNumOth)
        Me.Controls.Add(Me.lblNumChd)
        Me.Controls.Add(Me.txtAdDesc)
        Me.Controls.Add(Me.txtPPAdt)
        Me.Controls.Add(Me.lblXnumAd)
        Me.Controls.Add(Me.txtNumAdts)
        Me.Controls.Add(Me.lblNumAd)
        Me.Controls.Add(Me.gbxPricing)
        Me.Controls.Add(Me.lblAirTaxes)
        Me.Controls.Add(Me.lblAirFare)
        Me.Controls.Add(Me.lblTaxes)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.txtAirTaxes)
        Me.Controls.Add(Me.txtAirFare)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtTaxes)
        Me.Controls.Add(Me.txtFare)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPricing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pricing"
        Me.gbxPricing.ResumeLayout(False)
        Me.gbxPricing.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents txtFare As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxes As System.Windows.Forms.TextBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtAirTaxes As System.Windows.Forms.TextBox
    Friend WithEvents txtAirFare As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxes As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblAirTaxes As System.Windows.Forms.Label
    Friend WithEvents lblAirFare As System.Windows.Forms.Label
    Friend WithEvents gbxPricing As System.Windows.Forms.GroupBox
    Friend WithEvents rdoBkdwn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTotal As System.Windows.Forms.RadioButton
    Friend WithEvents lblNumAd As System.Windows.Forms.Label
    Friend WithEvents txtNumAdts As System.Windows.Forms.TextBox
    Friend WithEvents lblXnumAd As System.Windows.Forms.Label
    Friend WithEvents txtPPAdt As System.Windows.Forms.TextBox
    Friend WithEvents txtAdDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblNumChd As System.Windows.Forms.Label
    Friend WithEvents lblNumOth As System.Windows.Forms.Label
    Friend WithEvents txtNumChd As System.Windows.Forms.TextBox
    Friend WithEvents lblXNumChd As System.Windows.Forms.Label
    Friend WithEvents txtChdDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtPPChd As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalAdtFare As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalChdFare As System.Windows.Forms.TextBox
    Friend WithEvents txtNumOth As System.Windows.Forms.TextBox
    Friend WithEvents lblXNumOth As System.Windows.Forms.Label
    Friend WithEvents txtOthDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtPPOth As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalOthFare As System.Windows.Forms.TextBox
    Friend WithEvents lblOthItems As System.Windows.Forms.Label
    Friend WithEvents txtOth1Desc As System.Windows.Forms.TextBox
    Friend WithEvents txtOth2Desc As System.Windows.Forms.TextBox
    Friend WithEvents txtOth3Desc As System.Windows.Forms.TextBox
    Friend WithEvents txtOth1Fare As System.Windows.Forms.TextBox
    Friend WithEvents txtOth2Fare As System.Windows.Forms.TextBox
    Friend WithEvents txtOth3Fare As System.Windows.Forms.TextBox
    Friend WithEvents txtCalcTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblCalcTotal As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents lblVenIns As System.Windows.Forms.Label
    Friend WithEvents lblVenInsTotal As System.Windows.Forms.Label
    Friend WithEvents lblFuelSC As System.Windows.Forms.Label
    Friend WithEvents lblOthChg2 As System.Windows.Forms.Label
    Friend WithEvents txtOC2Amt As System.Windows.Forms.TextBox
    Friend WithEvents lblOthChg1 As System.Windows.Forms.Label
    Friend WithEvents txtOC1Amt As System.Windows.Forms.TextBox
    Friend WithEvents txtOc1Desc As System.Windows.Forms.TextBox
    Friend WithEvents txtOC2Desc As System.Windows.Forms.TextBox
    Friend WithEvents lblDesc1 As System.Windows.Forms.Label
    Friend WithEvents lblDesc2 As System.Windows.Forms.Label
    Friend WithEvents txtFuelSC As System.Windows.Forms.TextBox
    Friend WithEvents cbxDiscount As System.Windows.Forms.CheckBox
End Class
