<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiscounts))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblDisc1 = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblTTLDisc = New System.Windows.Forms.Label()
        Me.txtDisc1Amt = New System.Windows.Forms.TextBox()
        Me.txtDisc2Amt = New System.Windows.Forms.TextBox()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.lblDesc = New System.Windows.Forms.Label()
        Me.txtDesc1 = New System.Windows.Forms.TextBox()
        Me.txtDesc2 = New System.Windows.Forms.TextBox()
        Me.lblDisc = New System.Windows.Forms.Label()
        Me.lblDisc2 = New System.Windows.Forms.Label()
        Me.lblDisc3 = New System.Windows.Forms.Label()
        Me.txtDisc3Amt = New System.Windows.Forms.TextBox()
        Me.txtDesc3 = New System.Windows.Forms.TextBox()
        Me.txtDisc4Amt = New System.Windows.Forms.TextBox()
        Me.txtDesc4 = New System.Windows.Forms.TextBox()
        Me.lblDisc4 = New System.Windows.Forms.Label()
        Me.lblInvTTl = New System.Windows.Forms.Label()
        Me.lblInvTotal = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(104, 196)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(205, 196)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 9
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblDisc1
        '
        Me.lblDisc1.AutoSize = True
        Me.lblDisc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDisc1.Location = New System.Drawing.Point(45, 32)
        Me.lblDisc1.Name = "lblDisc1"
        Me.lblDisc1.Size = New System.Drawing.Size(16, 13)
        Me.lblDisc1.TabIndex = 8
        Me.lblDisc1.Text = "1."
        Me.lblDisc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(32, 168)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(341, 17)
        Me.lblErr.TabIndex = 17
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTTLDisc
        '
        Me.lblTTLDisc.AutoSize = True
        Me.lblTTLDisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTTLDisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTTLDisc.Location = New System.Drawing.Point(140, 144)
        Me.lblTTLDisc.Name = "lblTTLDisc"
        Me.lblTTLDisc.Size = New System.Drawing.Size(90, 13)
        Me.lblTTLDisc.TabIndex = 21
        Me.lblTTLDisc.Text = "Discount Total"
        Me.lblTTLDisc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDisc1Amt
        '
        Me.txtDisc1Amt.Location = New System.Drawing.Point(68, 28)
        Me.txtDisc1Amt.Name = "txtDisc1Amt"
        Me.txtDisc1Amt.Size = New System.Drawing.Size(60, 20)
        Me.txtDisc1Amt.TabIndex = 0
        '
        'txtDisc2Amt
        '
        Me.txtDisc2Amt.Location = New System.Drawing.Point(68, 56)
        Me.txtDisc2Amt.Name = "txtDisc2Amt"
        Me.txtDisc2Amt.Size = New System.Drawing.Size(60, 20)
        Me.txtDisc2Amt.TabIndex = 2
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAmount.Location = New System.Drawing.Point(72, 8)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(43, 13)
        Me.lblAmount.TabIndex = 30
        Me.lblAmount.Text = "Amount"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.Location = New System.Drawing.Point(68, 140)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(60, 20)
        Me.txtAmount.TabIndex = 8
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDesc.Location = New System.Drawing.Point(136, 8)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(60, 13)
        Me.lblDesc.TabIndex = 31
        Me.lblDesc.Text = "Description"
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDesc1
        '
        Me.txtDesc1.Location = New System.Drawing.Point(136, 28)
        Me.txtDesc1.Name = "txtDesc1"
        Me.txtDesc1.Size = New System.Drawing.Size(232, 20)
        Me.txtDesc1.TabIndex = 1
        '
        'txtDesc2
        '
        Me.txtDesc2.Location = New System.Drawing.Point(136, 56)
        Me.txtDesc2.Name = "txtDesc2"
        Me.txtDesc2.Size = New System.Drawing.Size(232, 20)
        Me.txtDesc2.TabIndex = 3
        '
        'lblDisc
        '
        Me.lblDisc.AutoSize = True
        Me.lblDisc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDisc.Location = New System.Drawing.Point(12, 8)
        Me.lblDisc.Name = "lblDisc"
        Me.lblDisc.Size = New System.Drawing.Size(49, 13)
        Me.lblDisc.TabIndex = 34
        Me.lblDisc.Text = "Discount"
        Me.lblDisc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDisc2
        '
        Me.lblDisc2.AutoSize = True
        Me.lblDisc2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDisc2.Location = New System.Drawing.Point(45, 60)
        Me.lblDisc2.Name = "lblDisc2"
        Me.lblDisc2.Size = New System.Drawing.Size(16, 13)
        Me.lblDisc2.TabIndex = 35
        Me.lblDisc2.Text = "2."
        Me.lblDisc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDisc3
        '
        Me.lblDisc3.AutoSize = True
        Me.lblDisc3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDisc3.Location = New System.Drawing.Point(45, 88)
        Me.lblDisc3.Name = "lblDisc3"
        Me.lblDisc3.Size = New System.Drawing.Size(16, 13)
        Me.lblDisc3.TabIndex = 36
        Me.lblDisc3.Text = "3."
        Me.lblDisc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDisc3Amt
        '
        Me.txtDisc3Amt.Location = New System.Drawing.Point(68, 84)
        Me.txtDisc3Amt.Name = "txtDisc3Amt"
        Me.txtDisc3Amt.Size = New System.Drawing.Size(60, 20)
        Me.txtDisc3Amt.TabIndex = 4
        '
        'txtDesc3
        '
        Me.txtDesc3.Location = New System.Drawing.Point(136, 84)
        Me.txtDesc3.Name = "txtDesc3"
        Me.txtDesc3.Size = New System.Drawing.Size(232, 20)
        Me.txtDesc3.TabIndex = 5
        '
        'txtDisc4Amt
        '
        Me.txtDisc4Amt.Location = New System.Drawing.Point(68, 112)
        Me.txtDisc4Amt.Name = "txtDisc4Amt"
        Me.txtDisc4Amt.Size = New System.Drawing.Size(60, 20)
        Me.txtDisc4Amt.TabIndex = 6
        '
        'txtDesc4
        '
        Me.txtDesc4.Location = New System.Drawing.Point(136, 112)
        Me.txtDesc4.Name = "txtDesc4"
        Me.txtDesc4.Size = New System.Drawing.Size(232, 20)
        Me.txtDesc4.TabIndex = 7
        '
        'lblDisc4
        '
        Me.lblDisc4.AutoSize = True
        Me.lblDisc4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDisc4.Location = New System.Drawing.Point(45, 116)
        Me.lblDisc4.Name = "lblDisc4"
        Me.lblDisc4.Size = New System.Drawing.Size(16, 13)
        Me.lblDisc4.TabIndex = 41
        Me.lblDisc4.Text = "4."
        Me.lblDisc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInvTTl
        '
        Me.lblInvTTl.BackColor = System.Drawing.SystemColors.Window
        Me.lblInvTTl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInvTTl.CausesValidation = False
        Me.lblInvTTl.Location = New System.Drawing.Point(296, 4)
        Me.lblInvTTl.Name = "lblInvTTl"
        Me.lblInvTTl.Size = New System.Drawing.Size(72, 20)
        Me.lblInvTTl.TabIndex = 43
        Me.lblInvTTl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInvTotal
        '
        Me.lblInvTotal.Location = New System.Drawing.Point(216, 8)
        Me.lblInvTotal.Name = "lblInvTotal"
        Me.lblInvTotal.Size = New System.Drawing.Size(72, 13)
        Me.lblInvTotal.TabIndex = 42
        Me.lblInvTotal.Tag = ""
        Me.lblInvTotal.Text = "Invoice Total"
        '
        'frmDiscounts
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(393, 247)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblInvTTl)
        Me.Controls.Add(Me.lblInvTotal)
        Me.Controls.Add(Me.lblDisc4)
        Me.Controls.Add(Me.txtDesc4)
        Me.Controls.Add(Me.txtDisc4Amt)
        Me.Controls.Add(Me.txtDesc3)
        Me.Controls.Add(Me.txtDisc3Amt)
        Me.Controls.Add(Me.lblDisc3)
        Me.Controls.Add(Me.lblDisc2)
        Me.Controls.Add(Me.lblDisc)
        Me.Controls.Add(Me.txtDesc2)
        Me.Controls.Add(Me.txtDesc1)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.txtDisc2Amt)
        Me.Controls.Add(Me.txtDisc1Amt)
        Me.Controls.Add(Me.lblTTLDisc)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblDisc1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDiscounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Discounts"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lblDisc1 As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblTTLDisc As System.Windows.Forms.Label
    Friend WithEvents txtDisc1Amt As System.Windows.Forms.TextBox
    Friend WithEvents txtDisc2Amt As System.Windows.Forms.TextBox
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents txtDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDisc As System.Windows.Forms.Label
    Friend WithEvents lblDisc2 As System.Windows.Forms.Label
    Friend WithEvents lblDisc3 As System.Windows.Forms.Label
    Friend WithEvents txtDisc3Amt As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDisc4Amt As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblDisc4 As System.Windows.Forms.Label
    Friend WithEvents lblInvTTl As System.Windows.Forms.Label
    Friend WithEvents lblInvTotal As System.Windows.Forms.Label
End Class
