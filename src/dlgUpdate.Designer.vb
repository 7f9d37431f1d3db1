<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgUpdate))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lnkUpdate = New System.Windows.Forms.LinkLabel()
        Me.lblYourVersion = New System.Windows.Forms.Label()
        Me.lblLatest = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(62, 94)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(52, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lnkUpdate
        '
        Me.lnkUpdate.AutoSize = True
        Me.lnkUpdate.Location = New System.Drawing.Point(57, 70)
        Me.lnkUpdate.Name = "lnkUpdate"
        Me.lnkUpdate.Size = New System.Drawing.Size(62, 13)
        Me.lnkUpdate.TabIndex = 2
        Me.lnkUpdate.TabStop = True
        Me.lnkUpdate.Text = "Get Update"
        '
        'lblYourVersion
        '
        Me.lblYourVersion.AutoSize = True
        Me.lblYourVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblYourVersion.Location = New System.Drawing.Point(46, 22)
        Me.lblYourVersion.Name = "lblYourVersion"
        Me.lblYourVersion.Size = New System.Drawing.Size(70, 13)
        Me.lblYourVersion.TabIndex = 3
        Me.lblYourVersion.Text = "Your  Version"
        '
        'lblLatest
        '
        Me.lblLatest.AutoSize = True
        Me.lblLatest.ForeColor = System.Drawing.Color.BlueViolet
        Me.lblLatest.Location = New System.Drawing.Point(46, 46)
        Me.lblLatest.Name = "lblLatest"
        Me.lblLatest.Size = New System.Drawing.Size(74, 13)
        Me.lblLatest.TabIndex = 4
        Me.lblLatest.Text = "Latest Version"
        '
        'dlgUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(176, 139)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblLatest)
        Me.Controls.Add(Me.lblYourVersion)
        Me.Controls.Add(Me.lnkUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgUpdate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "    Update LorneZo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents lblYourVersion As System.Windows.Forms.Label
    Friend WithEvents lblLatest As System.Windows.Forms.Label
End Class
