<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCliOpts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCliOpts))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoNoCliInfo = New System.Windows.Forms.RadioButton()
        Me.rdoEnterClient = New System.Windows.Forms.RadioButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(16, 132)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(104, 132)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoNoCliInfo)
        Me.Panel1.Controls.Add(Me.rdoEnterClient)
        Me.Panel1.Location = New System.Drawing.Point(20, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(157, 102)
        Me.Panel1.TabIndex = 6
        '
        'rdoNoCliInfo
        '
        Me.rdoNoCliInfo.AutoSize = True
        Me.rdoNoCliInfo.Location = New System.Drawing.Point(22, 58)
        Me.rdoNoCliInfo.Name = "rdoNoCliInfo"
        Me.rdoNoCliInfo.Size = New System.Drawing.Size(92, 17)
        Me.rdoNoCliInfo.TabIndex = 1
        Me.rdoNoCliInfo.TabStop = True
        Me.rdoNoCliInfo.Text = "&No Client Info "
        Me.rdoNoCliInfo.UseVisualStyleBackColor = True
        '
        'rdoEnterClient
        '
        Me.rdoEnterClient.AutoSize = True
        Me.rdoEnterClient.Location = New System.Drawing.Point(19, 19)
        Me.rdoEnterClient.Name = "rdoEnterClient"
        Me.rdoEnterClient.Size = New System.Drawing.Size(100, 17)
        Me.rdoEnterClient.TabIndex = 0
        Me.rdoEnterClient.TabStop = True
        Me.rdoEnterClient.Text = "&Enter Client Info"
        Me.rdoEnterClient.UseVisualStyleBackColor = True
        '
        'frmCliOpts
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(224, 207)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCliOpts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Info Options"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoNoCliInfo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEnterClient As System.Windows.Forms.RadioButton
End Class
