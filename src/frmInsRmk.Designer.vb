<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsRmk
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblRII = New System.Windows.Forms.Label()
        Me.txtRII1 = New System.Windows.Forms.TextBox()
        Me.txtRII2 = New System.Windows.Forms.TextBox()
        Me.txtRII3 = New System.Windows.Forms.TextBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblRII
        '
        Me.lblRII.AutoSize = True
        Me.lblRII.Location = New System.Drawing.Point(12, 9)
        Me.lblRII.Name = "lblRII"
        Me.lblRII.Size = New System.Drawing.Size(110, 13)
        Me.lblRII.TabIndex = 5
        Me.lblRII.Text = "Insurance Remarks (RII)"
        '
        'txtRII1
        '
        Me.txtRII1.Location = New System.Drawing.Point(15, 28)
        Me.txtRII1.MaxLength = 60
        Me.txtRII1.Name = "txtRII1"
        Me.txtRII1.Size = New System.Drawing.Size(400, 20)
        Me.txtRII1.TabIndex = 0
        '
        'txtRII2
        '
        Me.txtRII2.Location = New System.Drawing.Point(15, 54)
        Me.txtRII2.MaxLength = 60
        Me.txtRII2.Name = "txtRII2"
        Me.txtRII2.Size = New System.Drawing.Size(400, 20)
        Me.txtRII2.TabIndex = 1
        '
        'txtRII3
        '
        Me.txtRII3.Location = New System.Drawing.Point(15, 80)
        Me.txtRII3.MaxLength = 60
        Me.txtRII3.Name = "txtRII3"
        Me.txtRII3.Size = New System.Drawing.Size(400, 20)
        Me.txtRII3.TabIndex = 2
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(12, 108)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(11, 15)
        Me.lblErr.TabIndex = 6
        Me.lblErr.Text = " "
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(126, 132)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(219, 132)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmInsRmk
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(430, 167)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtRII3)
        Me.Controls.Add(Me.txtRII2)
        Me.Controls.Add(Me.txtRII1)
        Me.Controls.Add(Me.lblRII)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.MaximizeBox = False
        Me.Name = "frmInsRmk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insurance Remarks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRII As System.Windows.Forms.Label
    Friend WithEvents txtRII1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRII2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRII3 As System.Windows.Forms.TextBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
