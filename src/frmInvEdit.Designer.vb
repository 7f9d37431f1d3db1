<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvEdit))
        Me.lblErr = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.lblInvInstr = New System.Windows.Forms.Label()
        Me.txtInvCmdLine = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblErr
        '
        Me.lblErr.AutoEllipsis = True
        Me.lblErr.Location = New System.Drawing.Point(119, 92)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(216, 15)
        Me.lblErr.TabIndex = 0
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(234, 56)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "&Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(146, 56)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 6
        Me.btnBack.Text = "&Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblInvInstr
        '
        Me.lblInvInstr.AutoSize = True
        Me.lblInvInstr.Location = New System.Drawing.Point(132, 8)
        Me.lblInvInstr.Name = "lblInvInstr"
        Me.lblInvInstr.Size = New System.Drawing.Size(191, 13)
        Me.lblInvInstr.TabIndex = 7
        Me.lblInvInstr.Text = "Edit or Replace Invoice Command Line"
        '
        'txtInvCmdLine
        '
        Me.txtInvCmdLine.Location = New System.Drawing.Point(7, 28)
        Me.txtInvCmdLine.Name = "txtInvCmdLine"
        Me.txtInvCmdLine.Size = New System.Drawing.Size(440, 20)
        Me.txtInvCmdLine.TabIndex = 8
        Me.txtInvCmdLine.Text = "INV"
        '
        'frmInvEdit
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 126)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtInvCmdLine)
        Me.Controls.Add(Me.lblInvInstr)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblErr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Invoice Command"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblInvInstr As System.Windows.Forms.Label
    Friend WithEvents txtInvCmdLine As System.Windows.Forms.TextBox
End Class
