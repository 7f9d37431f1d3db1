<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayment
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

    Friend WithEvents lblMsType As System.Windows.Forms.Label
    Friend WithEvents lblComm As System.Windows.Forms.Label
    Friend WithEvents txtComm As System.Windows.Forms.TextBox
    Friend WithEvents lblITVar As System.Windows.Forms.Label
    Friend WithEvents txtAmtRcvd As System.Windows.Forms.TextBox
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
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayment))
        Me.txtAmtRcvd = New System.Windows.Forms.TextBox()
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
        Me.lblComm = New System.Windows.Forms.Label()
        Me.txtComm = New System.Windows.Forms.TextBox()
        Me.cboPayMethod = New System.Windows.Forms.ComboBox()
        Me.lblPayMethod = New System.Windows.Forms.Label()
        Me.cboWhichCru = New System.Windows.Forms.ComboBox()
        Me.lblWhichCru = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblInvTotal = New System.Windows.Forms.Label()
        Me.lblInvTTl = New System.Windows.Forms.Label()
        Me.cbxUseTACC = New System.Windows.Forms.CheckBox()
        Me.TlTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'txtAmtRcvd
        '
        Me.txtAmtRcvd.BackColor = System.Drawing.Color.LightYellow
        Me.txtAmtRcvd.Location = New System.Drawing.Point(97, 43)
        Me.txtAmtRcvd.Name = "txtAmtRcvd"
        Me.txtAmtRcvd.Size = New System.Drawing.Size(72, 20)
        Me.txtAmtRcvd.TabIndex = 0
        Me.TlTip.SetToolTip(Me.txtAmtRcvd, "Payment received on this invoice")
        '
        'lblTtlPrice
        '
        Me.lblTtlPrice.ForeColor = System.Drawing.Color.Red
        Me.lblTtlPrice.Location = New System.Drawing.Point(12, 42)
        Me.lblTtlPrice.Name = "lblTtlPrice"
        Me.lblTtlPrice.Size = New System.Drawing.Size(79, 23)
        Me.lblTtlPrice.TabIndex = 18
        Me.lblTtlPrice.Tag = ""
        Me.lblTtlPrice.Text = "Amount Rcvd"
        Me.lblTtlPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpFD
        '
        Me.dtpFD.BackColor = System.Drawing.Color.LightYellow
        Me.dtpFD.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpFD.CustomFormat = "MM/dd/yy"
        Me.dtpFD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFD.Location = New System.Drawing.Point(402, 161)
        Me.dtpFD.Name = "dtpFD"
        Me.dtpFD.Size = New System.Drawing.Size(77, 20)
        Me.dtpFD.TabIndex = 12
        Me.TlTip.SetToolTip(Me.dtpFD, "Date final payment is due")
        '
        'txtFC
        '
        Me.txtFC.BackColor = System.Drawing.Color.LightYellow
        Me.txtFC.Location = New System.Drawing.Point(237, 161)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(64, 20)
        Me.txtFC.TabIndex = 10
        '
        'lblFD
        '
        Me.lblFD.ForeColor = System.Drawing.Color.Red
        Me.lblFD.Location = New System.Drawing.Point(316, 160)
        Me.lblFD.Name = "lblFD"
        Me.lblFD.Size = New System.Drawing.Size(80, 23)
        Me.lblFD.TabIndex = 11
        Me.lblFD.Text = "Final Due Date"
        Me.lblFD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFC
        '
        Me.lblFC.ForeColor = System.Drawing.Color.Red
        Me.lblFC.Location = New System.Drawing.Point(168, 160)
        Me.lblFC.Name = "lblFC"
        Me.lblFC.Size = New System.Drawing.Size(72, 23)
        Me.lblFC.TabIndex = 28
        Me.lblFC.Text = "Final Comm"
        Me.lblFC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFamt
        '
        Me.lblFamt.ForeColor = System.Drawing.Color.Red
        Me.lblFamt.Location = New System.Drawing.Point(12, 160)
        Me.lblFamt.Name = "lblFamt"
        Me.lblFamt.Size = New System.Drawing.Size(72, 23)
        Me.lblFamt.TabIndex = 27
        Me.lblFamt.Text = "Final Amount"
        Me.lblFamt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFA
        '
        Me.txtFA.BackColor = System.Drawing.Color.LightYellow
        Me.txtFA.Location = New System.Drawing.Point(90, 161)
        Me.txtFA.Name = "txtFA"
        Me.txtFA.Size = New System.Drawing.Size(72, 20)
        Me.txtFA.TabIndex = 9
        '
        'txtCCExp
        '
        Me.txtCCExp.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCExp.Location = New System.Drawing.Point(324, 126)
        Me.txtCCExp.Name = "txtCCExp"
        Me.txtCCExp.Size = New System.Drawing.Size(40, 20)
        Me.txtCCExp.TabIndex = 7
        Me.txtCCExp.Tag = "fopboxes"
        Me.txtCCExp.Visible = False
        '
        'txtCCNum
        '
        Me.txtCCNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCNum.Location = New System.Drawing.Point(210, 124)
        Me.txtCCNum.Name = "txtCCNum"
        Me.txtCCNum.Size = New System.Drawing.Size(105, 20)
        Me.txtCCNum.TabIndex = 6
        Me.txtCCNum.Tag = "fopboxes"
        Me.txtCCNum.Visible = False
        '
        'lblCCExp
        '
        Me.lblCCExp.ForeColor = System.Drawing.Color.Red
        Me.lblCCExp.Location = New System.Drawing.Point(321, 105)
        Me.lblCCExp.Name = "lblCCExp"
        Me.lblCCExp.Size = New System.Drawing.Size(58, 23)
        Me.lblCCExp.TabIndex = 25
        Me.lblCCExp.Tag = "fopboxes"
        Me.lblCCExp.Text = "Exp Date"
        Me.lblCCExp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCExp.Visible = False
        '
        'lblCCNum
        '
        Me.lblCCNum.ForeColor = System.Drawing.Color.Red
        Me.lblCCNum.Location = New System.Drawing.Point(207, 103)
        Me.lblCCNum.Name = "lblCCNum"
        Me.lblCCNum.Size = New System.Drawing.Size(78, 23)
        Me.lblCCNum.TabIndex = 24
        Me.lblCCNum.Tag = "fopboxes"
        Me.lblCCNum.Text = "CC Number"
        Me.lblCCNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCNum.Visible = False
        '
        'lblCCtype
        '
        Me.lblCCtype.ForeColor = System.Drawing.Color.Red
        Me.lblCCtype.Location = New System.Drawing.Point(154, 105)
        Me.lblCCtype.Name = "lblCCtype"
        Me.lblCCtype.Size = New System.Drawing.Size(56, 23)
        Me.lblCCtype.TabIndex = 23
        Me.lblCCtype.Tag = "fopboxes"
        Me.lblCCtype.Text = "CC Type"
        Me.lblCCtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCCtype.Visible = False
        '
        'txtCCType
        '
        Me.txtCCType.BackColor = System.Drawing.Color.LightYellow
        Me.txtCCType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCCType.Location = New System.Drawing.Point(157, 126)
        Me.txtCCType.Name = "txtCCType"
        Me.txtCCType.Size = New System.Drawing.Size(39, 20)
        Me.txtCCType.TabIndex = 5
        Me.txtCCType.Tag = "fopboxes"
        Me.txtCCType.Visible = False
        '
        'lblPayDt
        '
        Me.lblPayDt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPayDt.Location = New System.Drawing.Point(408, 108)
        Me.lblPayDt.Name = "lblPayDt"
        Me.lblPayDt.Size = New System.Drawing.Size(80, 16)
        Me.lblPayDt.TabIndex = 26
        Me.lblPayDt.Text = "Ck Due Date"
        Me.lblPayDt.Visible = False
        '
        'dtpPayDate
        '
        Me.dtpPayDate.BackColor = System.Drawing.Color.LightYellow
        Me.dtpPayDate.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpPayDate.CustomFormat = "MM/dd/yy"
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(402, 126)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(77, 20)
        Me.dtpPayDate.TabIndex = 8
        Me.TlTip.SetToolTip(Me.dtpPayDate, "Date to issued check to vendor")
        Me.dtpPayDate.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(263, 249)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = "&Next"
        '
        'lblRcvDate
        '
        Me.lblRcvDate.ForeColor = System.Drawing.Color.Red
        Me.lblRcvDate.Location = New System.Drawing.Point(205, 77)
        Me.lblRcvDate.Name = "lblRcvDate"
        Me.lblRcvDate.Size = New System.Drawing.Size(80, 23)
        Me.lblRcvDate.TabIndex = 21
        Me.lblRcvDate.Text = "Received Date"
        Me.lblRcvDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpRcvDt
        '
        Me.dtpRcvDt.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRcvDt.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpRcvDt.CustomFormat = "MM/dd/yy"
        Me.dtpRcvDt.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRcvDt.Location = New System.Drawing.Point(291, 78)
        Me.dtpRcvDt.Name = "dtpRcvDt"
        Me.dtpRcvDt.Size = New System.Drawing.Size(77, 20)
        Me.dtpRcvDt.TabIndex = 3
        Me.TlTip.SetToolTip(Me.dtpRcvDt, "Date Payment Received")
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(157, 249)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 14
        Me.btnBack.Text = "&Previous"
        '
        'lblInvType
        '
        Me.lblInvType.Location = New System.Drawing.Point(12, 9)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(72, 13)
        Me.lblInvType.TabIndex = 15
        Me.lblInvType.Tag = ""
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblITVar
        '
        Me.lblITVar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITVar.Location = New System.Drawing.Point(168, 9)
        Me.lblITVar.Name = "lblITVar"
        Me.lblITVar.Size = New System.Drawing.Size(72, 13)
        Me.lblITVar.TabIndex = 17
        Me.lblITVar.Tag = ""
        '
        'lblMsType
        '
        Me.lblMsType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsType.Location = New System.Drawing.Point(97, 9)
        Me.lblMsType.Name = "lblMsType"
        Me.lblMsType.Size = New System.Drawing.Size(53, 13)
        Me.lblMsType.TabIndex = 16
        Me.lblMsType.Tag = ""
        '
        'lblComm
        '
        Me.lblComm.ForeColor = System.Drawing.Color.Red
        Me.lblComm.Location = New System.Drawing.Point(203, 42)
        Me.lblComm.Name = "lblComm"
        Me.lblComm.Size = New System.Drawing.Size(98, 23)
        Me.lblComm.TabIndex = 19
        Me.lblComm.Text = "Comm This Invoice"
        Me.lblComm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComm
        '
        Me.txtComm.BackColor = System.Drawing.Color.LightYellow
        Me.txtComm.Location = New System.Drawing.Point(307, 43)
        Me.txtComm.Name = "txtComm"
        Me.txtComm.Size = New System.Drawing.Size(72, 20)
        Me.txtComm.TabIndex = 1
        '
        'cboPayMethod
        '
        Me.cboPayMethod.AutoCompleteCustomSource.AddRange(New String() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.BackColor = System.Drawing.Color.LightYellow
        Me.cboPayMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMethod.FormattingEnabled = True
        Me.cboPayMethod.Items.AddRange(New Object() {"Cash", "Check", "CC Direct to Vendor", "CC Merchant"})
        Me.cboPayMethod.Location = New System.Drawing.Point(15, 126)
        Me.cboPayMethod.MaxDropDownItems = 6
        Me.cboPayMethod.Name = "cboPayMethod"
        Me.cboPayMethod.Size = New System.Drawing.Size(125, 21)
        Me.cboPayMethod.TabIndex = 4
        '
        'lblPayMethod
        '
        Me.lblPayMethod.ForeColor = System.Drawing.Color.Red
        Me.lblPayMethod.Location = New System.Drawing.Point(12, 107)
        Me.lblPayMethod.Name = "lblPayMethod"
        Me.lblPayMethod.Size = New System.Drawing.Size(100, 19)
        Me.lblPayMethod.TabIndex = 22
        Me.lblPayMethod.Text = "Payment Method"
        Me.lblPayMethod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWhichCru
        '
        Me.cboWhichCru.FormattingEnabled = True
        Me.cboWhichCru.Items.AddRange(New Object() {"1st", "2nd", "3rd", "4th", "5th", "6th"})
        Me.cboWhichCru.Location = New System.Drawing.Point(15, 78)
        Me.cboWhichCru.Name = "cboWhichCru"
        Me.cboWhichCru.Size = New System.Drawing.Size(48, 21)
        Me.cboWhichCru.TabIndex = 2
        Me.cboWhichCru.Text = "1st"
        Me.TlTip.SetToolTip(Me.cboWhichCru, "For Multiple Cruises on same PNR")
        '
        'lblWhichCru
        '
        Me.lblWhichCru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWhichCru.Location = New System.Drawing.Point(69, 77)
        Me.lblWhichCru.Name = "lblWhichCru"
        Me.lblWhichCru.Size = New System.Drawing.Size(114, 23)
        Me.lblWhichCru.TabIndex = 20
        Me.lblWhichCru.Text = "Cruise on this PNR"
        Me.lblWhichCru.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(22, 220)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(15, 13)
        Me.lblErr.TabIndex = 29
        Me.lblErr.Text = ".."
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInvTotal
        '
        Me.lblInvTotal.Location = New System.Drawing.Point(308, 8)
        Me.lblInvTotal.Name = "lblInvTotal"
        Me.lblInvTotal.Size = New System.Drawing.Size(72, 13)
        Me.lblInvTotal.TabIndex = 30
        Me.lblInvTotal.Tag = ""
        Me.lblInvTotal.Text = "Invoice Total"
        '
        'lblInvTTl
        '
        Me.lblInvTTl.BackColor = System.Drawing.SystemColors.Window
        Me.lblInvTTl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInvTTl.Location = New System.Drawing.Point(388, 4)
        Me.lblInvTTl.Name = "lblInvTTl"
        Me.lblInvTTl.Size = New System.Drawing.Size(72, 20)
        Me.lblInvTTl.TabIndex = 32
        Me.lblInvTTl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxUseTACC
        '
        Me.cbxUseTACC.AutoSize = True
        Me.cbxUseTACC.Location = New System.Drawing.Point(90, 198)
        Me.cbxUseTACC.Name = "cbxUseTACC"
        Me.cbxUseTACC.Size = New System.Drawing.Size(138, 17)
        Me.cbxUseTACC.TabIndex = 33
        Me.cbxUseTACC.Text = "Travel Agency &CC used"
        Me.TlTip.SetToolTip(Me.cbxUseTACC, "Check if paying vendor with agency CC")
        Me.cbxUseTACC.UseVisualStyleBackColor = True
        '
        'frmPayment
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(495, 298)
        Me.Controls.Add(Me.cbxUseTACC)
        Me.Controls.Add(Me.lblInvTTl)
        Me.Controls.Add(Me.lblInvTotal)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblWhichCru)
        Me.Controls.Add(Me.cboWhichCru)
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
        Me.Controls.Add(Me.txtComm)
        Me.Controls.Add(Me.lblComm)
        Me.Controls.Add(Me.lblMsType)
        Me.Controls.Add(Me.lblITVar)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblRcvDate)
        Me.Controls.Add(Me.dtpRcvDt)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtAmtRcvd)
        Me.Controls.Add(Me.lblTtlPrice)
        Me.Controls.Add(Me.lblCCtype)
        Me.Controls.Add(Me.lblPayDt)
        Me.Controls.Add(Me.dtpPayDate)
        Me.Controls.Add(Me.txtCCNum)
        Me.Controls.Add(Me.lblCCNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice Payment"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboPayMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblPayMethod As System.Windows.Forms.Label
    Friend WithEvents cboWhichCru As System.Windows.Forms.ComboBox
    Friend WithEvents lblWhichCru As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblInvTotal As System.Windows.Forms.Label
    Friend WithEvents lblInvTTl As System.Windows.Forms.Label
    Friend WithEvents TlTip As System.Windows.Forms.ToolTip
    Friend WithEvents cbxUseTACC As System.Windows.Forms.CheckBox

End Class
