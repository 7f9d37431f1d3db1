<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTramsLines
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

    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents lblRetDate As System.Windows.Forms.Label
    Friend WithEvents lblSubmitTo As System.Windows.Forms.Label
    Friend WithEvents lblMSNum As System.Windows.Forms.Label
    Friend WithEvents lblVenCode As System.Windows.Forms.Label
    Friend WithEvents lvlVendName As System.Windows.Forms.Label
    Friend WithEvents lblConfirmNo As System.Windows.Forms.Label
    Friend WithEvents lblBaseFare As System.Windows.Forms.Label
    Friend WithEvents lblTaxes As System.Windows.Forms.Label
    Friend WithEvents lblCommAmt As System.Windows.Forms.Label
    Friend WithEvents lblCommPcnt As System.Windows.Forms.Label
    Friend WithEvents lblTT As System.Windows.Forms.Label
    Friend WithEvents lblPayType As System.Windows.Forms.Label
    Friend WithEvents cbxPayType As System.Windows.Forms.ComboBox
    Friend WithEvents cbxTT As System.Windows.Forms.ComboBox
    Friend WithEvents lblFinAmt As System.Windows.Forms.Label
    Friend WithEvents lblFinCom As System.Windows.Forms.Label
    Friend WithEvents lblFinDate As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents grpFOP As System.Windows.Forms.GroupBox
    Friend WithEvents rBtnpnrfop As System.Windows.Forms.RadioButton
    Friend WithEvents rBtnCash As System.Windows.Forms.RadioButton
    Friend WithEvents rBtnCk As System.Windows.Forms.RadioButton
    Friend WithEvents rBtnCC As System.Windows.Forms.RadioButton
    Friend WithEvents ckBxCCM As System.Windows.Forms.CheckBox
    Friend WithEvents txtCCNO As System.Windows.Forms.TextBox
    Friend WithEvents txtExpire As System.Windows.Forms.TextBox
    Friend WithEvents gBxFinal As System.Windows.Forms.GroupBox
    Friend WithEvents cbBxSubmit As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtMsNum As System.Windows.Forms.TextBox
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents txtVenCode As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseFare As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxTtl As System.Windows.Forms.TextBox
    Friend WithEvents txtCommAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtCommPct As System.Windows.Forms.TextBox
    Friend WithEvents txtFA As System.Windows.Forms.TextBox
    Friend WithEvents txtFC As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTramsLines))
        Me.lblFrom = New System.Windows.Forms.Label
        Me.lblRetDate = New System.Windows.Forms.Label
        Me.lblSubmitTo = New System.Windows.Forms.Label
        Me.lblMSNum = New System.Windows.Forms.Label
        Me.lblVenCode = New System.Windows.Forms.Label
        Me.lvlVendName = New System.Windows.Forms.Label
        Me.lblConfirmNo = New System.Windows.Forms.Label
        Me.lblBaseFare = New System.Windows.Forms.Label
        Me.lblTaxes = New System.Windows.Forms.Label
        Me.lblCommAmt = New System.Windows.Forms.Label
        Me.lblCommPcnt = New System.Windows.Forms.Label
        Me.lblTT = New System.Windows.Forms.Label
        Me.lblPayType = New System.Windows.Forms.Label
        Me.cbxPayType = New System.Windows.Forms.ComboBox
        Me.cbxTT = New System.Windows.Forms.ComboBox
        Me.lblFinAmt = New System.Windows.Forms.Label
        Me.lblFinCom = New System.Windows.Forms.Label
        Me.lblFinDate = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.grpFOP = New System.Windows.Forms.GroupBox
        Me.txtExpire = New System.Windows.Forms.TextBox
        Me.txtCCNO = New System.Windows.Forms.TextBox
        Me.ckBxCCM = New System.Windows.Forms.CheckBox
        Me.rBtnCC = New System.Windows.Forms.RadioButton
        Me.rBtnCk = New System.Windows.Forms.RadioButton
        Me.rBtnCash = New System.Windows.Forms.RadioButton
        Me.rBtnpnrfop = New System.Windows.Forms.RadioButton
        Me.gBxFinal = New System.Windows.Forms.GroupBox
        Me.txtFC = New System.Windows.Forms.TextBox
        Me.txtFA = New System.Windows.Forms.TextBox
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.cbBxSubmit = New System.Windows.Forms.ComboBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.txtMsNum = New System.Windows.Forms.TextBox
        Me.txtVenName = New System.Windows.Forms.TextBox
        Me.txtVenCode = New System.Windows.Forms.TextBox
        Me.txtConf = New System.Windows.Forms.TextBox
        Me.txtBaseFare = New System.Windows.Forms.TextBox
        Me.txtTaxTtl = New System.Windows.Forms.TextBox
        Me.txtCommAmt = New System.Windows.Forms.TextBox
        Me.txtCommPct = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpFOP.SuspendLayout()
        Me.gBxFinal.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblFrom
        '
        Me.lblFrom.ForeColor = System.Drawing.Color.Red
        Me.lblFrom.Location = New System.Drawing.Point(16, 24)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(72, 16)
        Me.lblFrom.TabIndex = 0
        Me.lblFrom.Text = "Depart Date"
        '
        'lblRetDate
        '
        Me.lblRetDate.Location = New System.Drawing.Point(16, 48)
        Me.lblRetDate.Name = "lblRetDate"
        Me.lblRetDate.Size = New System.Drawing.Size(72, 16)
        Me.lblRetDate.TabIndex = 1
        Me.lblRetDate.Text = "Return Date"
        '
        'lblSubmitTo
        '
        Me.lblSubmitTo.ForeColor = System.Drawing.Color.Red
        Me.lblSubmitTo.Location = New System.Drawing.Point(16, 72)
        Me.lblSubmitTo.Name = "lblSubmitTo"
        Me.lblSubmitTo.Size = New System.Drawing.Size(72, 16)
        Me.lblSubmitTo.TabIndex = 2
        Me.lblSubmitTo.Text = "Submit To"
        '
        'lblMSNum
        '
        Me.lblMSNum.ForeColor = System.Drawing.Color.Red
        Me.lblMSNum.Location = New System.Drawing.Point(8, 96)
        Me.lblMSNum.Name = "lblMSNum"
        Me.lblMSNum.Size = New System.Drawing.Size(72, 16)
        Me.lblMSNum.TabIndex = 3
        Me.lblMSNum.Text = "Ms Number"
        '
        'lblVenCode
        '
        Me.lblVenCode.Location = New System.Drawing.Point(8, 112)
        Me.lblVenCode.Name = "lblVenCode"
        Me.lblVenCode.Size = New System.Drawing.Size(72, 16)
        Me.lblVenCode.TabIndex = 4
        Me.lblVenCode.Text = "Vendor Code"
        '
        'lvlVendName
        '
        Me.lvlVendName.Location = New System.Drawing.Point(208, 112)
        Me.lvlVendName.Name = "lvlVendName"
        Me.lvlVendName.Size = New System.Drawing.Size(88, 16)
        Me.lvlVendName.TabIndex = 5
        Me.lvlVendName.Text = "or Vendor Name"
        '
        'lblConfirmNo
        '
        Me.lblConfirmNo.Location = New System.Drawing.Point(8, 136)
        Me.lblConfirmNo.Name = "lblConfirmNo"
        Me.lblConfirmNo.Size = New System.Drawing.Size(80, 16)
        Me.lblConfirmNo.TabIndex = 6
        Me.lblConfirmNo.Text = "Conf #"
        '
        'lblBaseFare
        '
        Me.lblBaseFare.ForeColor = System.Drawing.Color.Red
        Me.lblBaseFare.Location = New System.Drawing.Point(8, 184)
        Me.lblBaseFare.Name = "lblBaseFare"
        Me.lblBaseFare.Size = New System.Drawing.Size(80, 16)
        Me.lblBaseFare.TabIndex = 7
        Me.lblBaseFare.Text = "Base Fare"
        '
        'lblTaxes
        '
        Me.lblTaxes.Location = New System.Drawing.Point(8, 208)
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Size = New System.Drawing.Size(80, 16)
        Me.lblTaxes.TabIndex = 8
        Me.lblTaxes.Text = "Taxes"
        '
        'lblCommAmt
        '
        Me.lblCommAmt.Location = New System.Drawing.Point(8, 232)
        Me.lblCommAmt.Name = "lblCommAmt"
        Me.lblCommAmt.Size = New System.Drawing.Size(80, 16)
        Me.lblCommAmt.TabIndex = 9
        Me.lblCommAmt.Text = "Comm Amount"
        '
        'lblCommPcnt
        '
        Me.lblCommPcnt.Location = New System.Drawing.Point(192, 232)
        Me.lblCommPcnt.Name = "lblCommPcnt"
        Me.lblCommPcnt.Size = New System.Drawing.Size(80, 16)
        Me.lblCommPcnt.TabIndex = 10
        Me.lblCommPcnt.Text = "or Comm %"
        '
        'lblTT
        '
        Me.lblTT.ForeColor = System.Drawing.Color.Red
        Me.lblTT.Location = New System.Drawing.Point(296, 176)
        Me.lblTT.Name = "lblTT"
        Me.lblTT.Size = New System.Drawing.Size(80, 16)
        Me.lblTT.TabIndex = 11
        Me.lblTT.Text = "Travel Type"
        '
        'lblPayType
        '
        Me.lblPayType.ForeColor = System.Drawing.Color.Red
        Me.lblPayType.Location = New System.Drawing.Point(280, 144)
        Me.lblPayType.Name = "lblPayType"
        Me.lblPayType.Size = New System.Drawing.Size(80, 16)
        Me.lblPayType.TabIndex = 12
        Me.lblPayType.Text = "Payment Type"
        '
        'cbxPayType
        '
        Me.cbxPayType.BackColor = System.Drawing.Color.LightYellow
        Me.cbxPayType.Items.AddRange(New Object() {"Deposit", "Addl Deposit", "Final", "Full"})
        Me.cbxPayType.Location = New System.Drawing.Point(368, 144)
        Me.cbxPayType.Name = "cbxPayType"
        Me.cbxPayType.Size = New System.Drawing.Size(121, 21)
        Me.cbxPayType.TabIndex = 14
        '
        'cbxTT
        '
        Me.cbxTT.BackColor = System.Drawing.Color.LightYellow
        Me.cbxTT.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25"})
        Me.cbxTT.Location = New System.Drawing.Point(384, 168)
        Me.cbxTT.Name = "cbxTT"
        Me.cbxTT.Size = New System.Drawing.Size(40, 21)
        Me.cbxTT.TabIndex = 15
        '
        'lblFinAmt
        '
        Me.lblFinAmt.Location = New System.Drawing.Point(264, 24)
        Me.lblFinAmt.Name = "lblFinAmt"
        Me.lblFinAmt.Size = New System.Drawing.Size(72, 16)
        Me.lblFinAmt.TabIndex = 16
        Me.lblFinAmt.Text = "Final Amount"
        Me.lblFinAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFinCom
        '
        Me.lblFinCom.Location = New System.Drawing.Point(240, 48)
        Me.lblFinCom.Name = "lblFinCom"
        Me.lblFinCom.Size = New System.Drawing.Size(96, 16)
        Me.lblFinCom.TabIndex = 19
        Me.lblFinCom.Text = "Final Commission"
        Me.lblFinCom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFinDate
        '
        Me.lblFinDate.Location = New System.Drawing.Point(256, 72)
        Me.lblFinDate.Name = "lblFinDate"
        Me.lblFinDate.Size = New System.Drawing.Size(80, 16)
        Me.lblFinDate.TabIndex = 20
        Me.lblFinDate.Text = "Final Due Date"
        Me.lblFinDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(456, 368)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 22
        Me.btnOk.Text = "&OK"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(456, 432)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 23
        Me.btnExit.Text = "E&xit"
        '
        'btnBack
        '
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(456, 400)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 24
        Me.btnBack.Text = "&Back"
        '
        'grpFOP
        '
        Me.grpFOP.Controls.Add(Me.txtExpire)
        Me.grpFOP.Controls.Add(Me.txtCCNO)
        Me.grpFOP.Controls.Add(Me.ckBxCCM)
        Me.grpFOP.Controls.Add(Me.rBtnCC)
        Me.grpFOP.Controls.Add(Me.rBtnCk)
        Me.grpFOP.Controls.Add(Me.rBtnCash)
        Me.grpFOP.Controls.Add(Me.rBtnpnrfop)
        Me.grpFOP.ForeColor = System.Drawing.Color.Red
        Me.grpFOP.Location = New System.Drawing.Point(16, 336)
        Me.grpFOP.Name = "grpFOP"
        Me.grpFOP.Size = New System.Drawing.Size(304, 120)
        Me.grpFOP.TabIndex = 25
        Me.grpFOP.TabStop = False
        Me.grpFOP.Text = "Form of Payment"
        '
        'txtExpire
        '
        Me.txtExpire.Location = New System.Drawing.Point(248, 48)
        Me.txtExpire.Name = "txtExpire"
        Me.txtExpire.Size = New System.Drawing.Size(36, 20)
        Me.txtExpire.TabIndex = 6
        '
        'txtCCNO
        '
        Me.txtCCNO.Location = New System.Drawing.Point(112, 48)
        Me.txtCCNO.Name = "txtCCNO"
        Me.txtCCNO.Size = New System.Drawing.Size(128, 20)
        Me.txtCCNO.TabIndex = 5
        '
        'ckBxCCM
        '
        Me.ckBxCCM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckBxCCM.Location = New System.Drawing.Point(8, 80)
        Me.ckBxCCM.Name = "ckBxCCM"
        Me.ckBxCCM.Size = New System.Drawing.Size(104, 24)
        Me.ckBxCCM.TabIndex = 4
        Me.ckBxCCM.Text = "CC Merchant"
        '
        'rBtnCC
        '
        Me.rBtnCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rBtnCC.Location = New System.Drawing.Point(8, 48)
        Me.rBtnCC.Name = "rBtnCC"
        Me.rBtnCC.Size = New System.Drawing.Size(104, 24)
        Me.rBtnCC.TabIndex = 3
        Me.rBtnCC.Text = "Credit Card"
        '
        'rBtnCk
        '
        Me.rBtnCk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rBtnCk.Location = New System.Drawing.Point(192, 16)
        Me.rBtnCk.Name = "rBtnCk"
        Me.rBtnCk.Size = New System.Drawing.Size(56, 24)
        Me.rBtnCk.TabIndex = 2
        Me.rBtnCk.Text = "Check"
        '
        'rBtnCash
        '
        Me.rBtnCash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rBtnCash.Location = New System.Drawing.Point(112, 16)
        Me.rBtnCash.Name = "rBtnCash"
        Me.rBtnCash.Size = New System.Drawing.Size(56, 24)
        Me.rBtnCash.TabIndex = 1
        Me.rBtnCash.Text = "Cash"
        '
        'rBtnpnrfop
        '
        Me.rBtnpnrfop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rBtnpnrfop.Location = New System.Drawing.Point(8, 16)
        Me.rBtnpnrfop.Name = "rBtnpnrfop"
        Me.rBtnpnrfop.Size = New System.Drawing.Size(104, 24)
        Me.rBtnpnrfop.TabIndex = 0
        Me.rBtnpnrfop.Text = "Use PNR FOP"
        '
        'gBxFinal
        '
        Me.gBxFinal.Controls.Add(Me.txtFC)
        Me.gBxFinal.Controls.Add(Me.txtFA)
        Me.gBxFinal.Controls.Add(Me.DateTimePicker3)
        Me.gBxFinal.Location = New System.Drawing.Point(232, 8)
        Me.gBxFinal.Name = "gBxFinal"
        Me.gBxFinal.Size = New System.Drawing.Size(272, 96)
        Me.gBxFinal.TabIndex = 26
        Me.gBxFinal.TabStop = False
        Me.gBxFinal.Text = "Final Payment Info"
        '
        'txtFC
        '
        Me.txtFC.Location = New System.Drawing.Point(112, 40)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(100, 20)
        Me.txtFC.TabIndex = 1
        '
        'txtFA
        '
        Me.txtFA.Location = New System.Drawing.Point(112, 16)
        Me.txtFA.Name = "txtFA"
        Me.txtFA.Size = New System.Drawing.Size(100, 20)
        Me.txtFA.TabIndex = 0
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(112, 64)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(96, 20)
        Me.DateTimePicker3.TabIndex = 39
        '
        'cbBxSubmit
        '
        Me.cbBxSubmit.BackColor = System.Drawing.Color.LightYellow
        Me.cbBxSubmit.Items.AddRange(New Object() {"ARC", "Supplier", "Comm Track"})
        Me.cbBxSubmit.Location = New System.Drawing.Point(80, 72)
        Me.cbBxSubmit.Name = "cbBxSubmit"
        Me.cbBxSubmit.Size = New System.Drawing.Size(104, 21)
        Me.cbBxSubmit.TabIndex = 27
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(80, 24)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(88, 20)
        Me.DateTimePicker1.TabIndex = 29
        Me.DateTimePicker1.Value = New Date(2006, 5, 8, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(80, 48)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(88, 20)
        Me.DateTimePicker2.TabIndex = 30
        '
        'txtMsNum
        '
        Me.txtMsNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtMsNum.Location = New System.Drawing.Point(80, 96)
        Me.txtMsNum.Name = "txtMsNum"
        Me.txtMsNum.Size = New System.Drawing.Size(24, 20)
        Me.txtMsNum.TabIndex = 31
        '
        'txtVenName
        '
        Me.txtVenName.Location = New System.Drawing.Point(296, 112)
        Me.txtVenName.Name = "txtVenName"
        Me.txtVenName.Size = New System.Drawing.Size(144, 20)
        Me.txtVenName.TabIndex = 32
        '
        'txtVenCode
        '
        Me.txtVenCode.Location = New System.Drawing.Point(80, 120)
        Me.txtVenCode.Name = "txtVenCode"
        Me.txtVenCode.Size = New System.Drawing.Size(100, 20)
        Me.txtVenCode.TabIndex = 33
        '
        'txtConf
        '
        Me.txtConf.Location = New System.Drawing.Point(80, 144)
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(100, 20)
        Me.txtConf.TabIndex = 34
        '
        'txtBaseFare
        '
        Me.txtBaseFare.BackColor = System.Drawing.Color.LightYellow
        Me.txtBaseFare.Location = New System.Drawing.Point(80, 184)
        Me.txtBaseFare.Name = "txtBaseFare"
        Me.txtBaseFare.Size = New System.Drawing.Size(100, 20)
        Me.txtBaseFare.TabIndex = 35
        '
        'txtTaxTtl
        '
        Me.txtTaxTtl.Location = New System.Drawing.Point(80, 208)
        Me.txtTaxTtl.Name = "txtTaxTtl"
        Me.txtTaxTtl.Size = New System.Drawing.Size(100, 20)
        Me.txtTaxTtl.TabIndex = 36
        '
        'txtCommAmt
        '
        Me.txtCommAmt.Location = New System.Drawing.Point(80, 232)
        Me.txtCommAmt.Name = "txtCommAmt"
        Me.txtCommAmt.Size = New System.Drawing.Size(100, 20)
        Me.txtCommAmt.TabIndex = 37
        '
        'txtCommPct
        '
        Me.txtCommPct.Location = New System.Drawing.Point(256, 224)
        Me.txtCommPct.Name = "txtCommPct"
        Me.txtCommPct.Size = New System.Drawing.Size(24, 20)
        Me.txtCommPct.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "alex - add req field for InvType"
        '
        'frmTramsLines
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(536, 470)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCommPct)
        Me.Controls.Add(Me.txtCommAmt)
        Me.Controls.Add(Me.txtTaxTtl)
        Me.Controls.Add(Me.txtBaseFare)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.txtVenCode)
        Me.Controls.Add(Me.txtVenName)
        Me.Controls.Add(Me.txtMsNum)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.cbBxSubmit)
        Me.Controls.Add(Me.grpFOP)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblFinDate)
        Me.Controls.Add(Me.lblFinCom)
        Me.Controls.Add(Me.lblFinAmt)
        Me.Controls.Add(Me.cbxTT)
        Me.Controls.Add(Me.cbxPayType)
        Me.Controls.Add(Me.lblPayType)
        Me.Controls.Add(Me.lblTT)
        Me.Controls.Add(Me.lblCommPcnt)
        Me.Controls.Add(Me.lblCommAmt)
        Me.Controls.Add(Me.lblTaxes)
        Me.Controls.Add(Me.lblBaseFare)
        Me.Controls.Add(Me.lblConfirmNo)
        Me.Controls.Add(Me.lvlVendName)
        Me.Controls.Add(Me.lblVenCode)
        Me.Controls.Add(Me.lblMSNum)
        Me.Controls.Add(Me.lblSubmitTo)
        Me.Controls.Add(Me.lblRetDate)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.gBxFinal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTramsLines"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Trams Accounting Lines"
        Me.grpFOP.ResumeLayout(False)
        Me.grpFOP.PerformLayout()
        Me.gBxFinal.ResumeLayout(False)
        Me.gBxFinal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
