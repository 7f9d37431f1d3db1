<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsure))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.lblNumPax = New System.Windows.Forms.Label()
        Me.cboNumPax = New System.Windows.Forms.ComboBox()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.grpBoxPerAll = New System.Windows.Forms.GroupBox()
        Me.rdoBtnAll = New System.Windows.Forms.RadioButton()
        Me.rboBtnPer = New System.Windows.Forms.RadioButton()
        Me.txtAmt = New System.Windows.Forms.TextBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.grpBoxPerAll.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(36, 144)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(129, 144)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'lblNumPax
        '
        Me.lblNumPax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumPax.Location = New System.Drawing.Point(31, 9)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(204, 15)
        Me.lblNumPax.TabIndex = 6
        Me.lblNumPax.Text = "# Passengers Purchasing Insurance"
        '
        'cboNumPax
        '
        Me.cboNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.cboNumPax.FormattingEnabled = True
        Me.cboNumPax.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboNumPax.Location = New System.Drawing.Point(94, 27)
        Me.cboNumPax.MaxLength = 2
        Me.cboNumPax.Name = "cboNumPax"
        Me.cboNumPax.Size = New System.Drawing.Size(45, 21)
        Me.cboNumPax.TabIndex = 0
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCost.Location = New System.Drawing.Point(120, 68)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(101, 15)
        Me.lblCost.TabIndex = 8
        Me.lblCost.Text = "Cost of Insurance"
        '
        'grpBoxPerAll
        '
        Me.grpBoxPerAll.Controls.Add(Me.rdoBtnAll)
        Me.grpBoxPerAll.Controls.Add(Me.rboBtnPer)
        Me.grpBoxPerAll.Location = New System.Drawing.Point(23, 54)
        Me.grpBoxPerAll.Name = "grpBoxPerAll"
        Me.grpBoxPerAll.Size = New System.Drawing.Size(94, 58)
        Me.grpBoxPerAll.TabIndex = 9
        Me.grpBoxPerAll.TabStop = False
        '
        'rdoBtnAll
        '
        Me.rdoBtnAll.AutoSize = True
        Me.rdoBtnAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoBtnAll.Location = New System.Drawing.Point(30, 35)
        Me.rdoBtnAll.Name = "rdoBtnAll"
        Me.rdoBtnAll.Size = New System.Drawing.Size(54, 17)
        Me.rdoBtnAll.TabIndex = 1
        Me.rdoBtnAll.TabStop = True
        Me.rdoBtnAll.Text = "For All"
        Me.rdoBtnAll.UseVisualStyleBackColor = True
        '
        'rboBtnPer
        '
        Me.rboBtnPer.AutoSize = True
        Me.rboBtnPer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rboBtnPer.Location = New System.Drawing.Point(7, 12)
        Me.rboBtnPer.Name = "rboBtnPer"
        Me.rboBtnPer.Size = New System.Drawing.Size(77, 17)
        Me.rboBtnPer.TabIndex = 0
        Me.rboBtnPer.TabStop = True
        Me.rboBtnPer.Text = "Per Person"
        Me.rboBtnPer.UseVisualStyleBackColor = True
        '
        'txtAmt
        '
        Me.txtAmt.BackColor = System.Drawing.Color.LightYellow
        Me.txtAmt.Location = New System.Drawing.Point(123, 86)
        Me.txtAmt.MaxLength = 12
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(82, 20)
        Me.txtAmt.TabIndex = 1
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(28, 120)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(11, 15)
        Me.lblErr.TabIndex = 11
        Me.lblErr.Text = " "
        '
        'frmInsure
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(258, 187)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtAmt)
        Me.Controls.Add(Me.grpBoxPerAll)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.cboNumPax)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmInsure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insurance"
        Me.grpBoxPerAll.ResumeLayout(False)
        Me.grpBoxPerAll.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents cboNumPax As System.Windows.Forms.ComboBox
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents grpBoxPerAll As System.Windows.Forms.GroupBox
    Friend WithEvents rboBtnPer As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBtnAll As System.Windows.Forms.RadioButton
    Friend WithEvents txtAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
End Class
