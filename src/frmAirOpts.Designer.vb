<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAirOpts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAirOpts))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoGKAir = New System.Windows.Forms.RadioButton()
        Me.rdoAirinPnr = New System.Windows.Forms.RadioButton()
        Me.rdoRmksOnly = New System.Windows.Forms.RadioButton()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.rdoGKAir)
        Me.Panel1.Controls.Add(Me.rdoAirinPnr)
        Me.Panel1.Controls.Add(Me.rdoRmksOnly)
        Me.Panel1.Location = New System.Drawing.Point(18, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(157, 114)
        Me.Panel1.TabIndex = 2
        '
        'rdoGKAir
        '
        Me.rdoGKAir.AutoSize = True
        Me.rdoGKAir.Location = New System.Drawing.Point(22, 82)
        Me.rdoGKAir.Name = "rdoGKAir"
        Me.rdoGKAir.Size = New System.Drawing.Size(55, 17)
        Me.rdoGKAir.TabIndex = 2
        Me.rdoGKAir.TabStop = True
        Me.rdoGKAir.Text = "&GK Air"
        Me.rdoGKAir.UseVisualStyleBackColor = True
        '
        'rdoAirinPnr
        '
        Me.rdoAirinPnr.AutoSize = True
        Me.rdoAirinPnr.Location = New System.Drawing.Point(22, 12)
        Me.rdoAirinPnr.Name = "rdoAirinPnr"
        Me.rdoAirinPnr.Size = New System.Drawing.Size(77, 17)
        Me.rdoAirinPnr.TabIndex = 0
        Me.rdoAirinPnr.TabStop = True
        Me.rdoAirinPnr.Text = "Air &in PNR "
        Me.rdoAirinPnr.UseVisualStyleBackColor = True
        '
        'rdoRmksOnly
        '
        Me.rdoRmksOnly.AutoSize = True
        Me.rdoRmksOnly.Location = New System.Drawing.Point(22, 47)
        Me.rdoRmksOnly.Name = "rdoRmksOnly"
        Me.rdoRmksOnly.Size = New System.Drawing.Size(106, 17)
        Me.rdoRmksOnly.TabIndex = 1
        Me.rdoRmksOnly.TabStop = True
        Me.rdoRmksOnly.Text = "Air &Remarks Only"
        Me.rdoRmksOnly.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(106, 142)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(18, 142)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'frmAirOpts
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(212, 206)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAirOpts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Air Options"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoAirinPnr As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRmksOnly As System.Windows.Forms.RadioButton
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents rdoGKAir As System.Windows.Forms.RadioButton
End Class
