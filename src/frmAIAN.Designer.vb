<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAIAN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAIAN))
        Me.btnOk = New System.Windows.Forms.Button
        Me.txtAIAN = New System.Windows.Forms.TextBox
        Me.lblAIAN = New System.Windows.Forms.Label
        Me.lblErr = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(60, 44)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "&Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'txtAIAN
        '
        Me.txtAIAN.BackColor = System.Drawing.Color.LightYellow
        Me.txtAIAN.CausesValidation = False
        Me.txtAIAN.Location = New System.Drawing.Point(98, 6)
        Me.txtAIAN.MaxLength = 10
        Me.txtAIAN.Name = "txtAIAN"
        Me.txtAIAN.Size = New System.Drawing.Size(83, 20)
        Me.txtAIAN.TabIndex = 0
        '
        'lblAIAN
        '
        Me.lblAIAN.AutoSize = True
        Me.lblAIAN.ForeColor = System.Drawing.Color.Red
        Me.lblAIAN.Location = New System.Drawing.Point(0, 9)
        Me.lblAIAN.Name = "lblAIAN"
        Me.lblAIAN.Size = New System.Drawing.Size(92, 13)
        Me.lblAIAN.TabIndex = 2
        Me.lblAIAN.Text = "Client Interface ID"
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(0, 70)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(209, 23)
        Me.lblErr.TabIndex = 3
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAIAN
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(209, 95)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtAIAN)
        Me.Controls.Add(Me.lblAIAN)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAIAN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Client Account Number"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents txtAIAN As System.Windows.Forms.TextBox
    Friend WithEvents lblAIAN As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
End Class
