<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExchTrams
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExchTrams))
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.cboExchType = New System.Windows.Forms.ComboBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cboPsgr = New System.Windows.Forms.ComboBox()
        Me.lblPsgrNum = New System.Windows.Forms.Label()
        Me.lbAmt = New System.Windows.Forms.Label()
        Me.tbAmount = New System.Windows.Forms.TextBox()
        Me.cbxPsgrAssociate = New System.Windows.Forms.CheckBox()
        Me.tbTtlTaxes = New System.Windows.Forms.TextBox()
        Me.lblTaxes = New System.Windows.Forms.Label()
        Me.tbComm = New System.Windows.Forms.TextBox()
        Me.lbComm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(164, 157)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.Location = New System.Drawing.Point(71, 157)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 7
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(34, 133)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(13, 13)
        Me.lblErr.TabIndex = 55
        Me.lblErr.Text = ".."
        '
        'cboExchType
        '
        Me.cboExchType.BackColor = System.Drawing.Color.LightYellow
        Me.cboExchType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExchType.FormattingEnabled = True
        Me.cboExchType.Items.AddRange(New Object() {"Even", "Add Collect", "Refund"})
        Me.cboExchType.Location = New System.Drawing.Point(103, 9)
        Me.cboExchType.Name = "cboExchType"
        Me.cboExchType.Size = New System.Drawing.Size(84, 21)
        Me.cboExchType.TabIndex = 0
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.ForeColor = System.Drawing.Color.Red
        Me.lblType.Location = New System.Drawing.Point(3, 12)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(85, 13)
        Me.lblType.TabIndex = 60
        Me.lblType.Text = "Exchange Type:"
        '
        'cboPsgr
        '
        Me.cboPsgr.BackColor = System.Drawing.Color.LightYellow
        Me.cboPsgr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPsgr.FormattingEnabled = True
        Me.cboPsgr.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboPsgr.Location = New System.Drawing.Point(272, 42)
        Me.cboPsgr.Name = "cboPsgr"
        Me.cboPsgr.Size = New System.Drawing.Size(40, 21)
        Me.cboPsgr.TabIndex = 5
        '
        'lblPsgrNum
        '
        Me.lblPsgrNum.AutoSize = True
        Me.lblPsgrNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPsgrNum.Location = New System.Drawing.Point(208, 46)
        Me.lblPsgrNum.Name = "lblPsgrNum"
        Me.lblPsgrNum.Size = New System.Drawing.Size(53, 13)
        Me.lblPsgrNum.TabIndex = 74
        Me.lblPsgrNum.Text = "Psgr Num"
        '
        'lbAmt
        '
        Me.lbAmt.AutoSize = True
        Me.lbAmt.ForeColor = System.Drawing.Color.Red
        Me.lbAmt.Location = New System.Drawing.Point(54, 43)
        Me.lbAmt.Name = "lbAmt"
        Me.lbAmt.Size = New System.Drawing.Size(43, 13)
        Me.lbAmt.TabIndex = 76
        Me.lbAmt.Text = "Amount"
        Me.lbAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAmount
        '
        Me.tbAmount.Location = New System.Drawing.Point(103, 39)
        Me.tbAmount.Name = "tbAmount"
        Me.tbAmount.Size = New System.Drawing.Size(55, 20)
        Me.tbAmount.TabIndex = 1
        '
        'cbxPsgrAssociate
        '
        Me.cbxPsgrAssociate.AutoSize = True
        Me.cbxPsgrAssociate.Location = New System.Drawing.Point(211, 11)
        Me.cbxPsgrAssociate.Name = "cbxPsgrAssociate"
        Me.cbxPsgrAssociate.Size = New System.Drawing.Size(102, 17)
        Me.cbxPsgrAssociate.TabIndex = 4
        Me.cbxPsgrAssociate.Text = "Psgr Associate?"
        Me.cbxPsgrAssociate.UseVisualStyleBackColor = True
        '
        'tbTtlTaxes
        '
        Me.tbTtlTaxes.Location = New System.Drawing.Point(103, 73)
        Me.tbTtlTaxes.Name = "tbTtlTaxes"
        Me.tbTtlTaxes.Size = New System.Drawing.Size(55, 20)
        Me.tbTtlTaxes.TabIndex = 2
        '
        'lblTaxes
        '
        Me.lblTaxes.AutoSize = True
        Me.lblTaxes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTaxes.Location = New System.Drawing.Point(34, 77)
        Me.lblTaxes.Name = "lblTaxes"
        Me.lblTaxes.Size = New System.Drawing.Size(63, 13)
        Me.lblTaxes.TabIndex = 79
        Me.lblTaxes.Text = "Total Taxes"
        Me.lblTaxes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbComm
        '
        Me.tbComm.Location = New System.Drawing.Point(103, 107)
        Me.tbComm.Name = "tbComm"
        Me.tbComm.Size = New System.Drawing.Size(55, 20)
        Me.tbComm.TabIndex = 3
        '
        'lbComm
        '
        Me.lbComm.AutoSize = True
        Me.lbComm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbComm.Location = New System.Drawing.Point(35, 111)
        Me.lbComm.Name = "lbComm"
        Me.lbComm.Size = New System.Drawing.Size(62, 13)
        Me.lbComm.TabIndex = 81
        Me.lbComm.Text = "Commission"
        Me.lbComm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmExchOpts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(349, 205)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbComm)
        Me.Controls.Add(Me.lbComm)
        Me.Controls.Add(Me.tbTtlTaxes)
        Me.Controls.Add(Me.lblTaxes)
        Me.Controls.Add(Me.cbxPsgrAssociate)
        Me.Controls.Add(Me.tbAmount)
        Me.Controls.Add(Me.lbAmt)
        Me.Controls.Add(Me.cboPsgr)
        Me.Controls.Add(Me.lblPsgrNum)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cboExchType)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnBack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmExchOpts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trams ARC Exchange Remarks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents cboExchType As System.Windows.Forms.ComboBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboPsgr As System.Windows.Forms.ComboBox
    Friend WithEvents lblPsgrNum As System.Windows.Forms.Label
    Friend WithEvents lbAmt As System.Windows.Forms.Label
    Friend WithEvents tbAmount As System.Windows.Forms.TextBox
    Friend WithEvents cbxPsgrAssociate As System.Windows.Forms.CheckBox
    Friend WithEvents tbTtlTaxes As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxes As System.Windows.Forms.Label
    Friend WithEvents tbComm As System.Windows.Forms.TextBox
    Friend WithEvents lbComm As System.Windows.Forms.Label
End Class
