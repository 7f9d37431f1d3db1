<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsOpts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsOpts))
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.rdoBtnNoIns = New System.Windows.Forms.RadioButton
        Me.rdoBtnVndrIns = New System.Windows.Forms.RadioButton
        Me.rdoBtn3ptyIns = New System.Windows.Forms.RadioButton
        Me.rdoBtnBroch = New System.Windows.Forms.RadioButton
        Me.RdoBtnDeclined = New System.Windows.Forms.RadioButton
        Me.gboInsOpts = New System.Windows.Forms.GroupBox
        Me.rdoInsRmks = New System.Windows.Forms.RadioButton
        Me.gboInsOpts.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(28, 212)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(116, 212)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'rdoBtnNoIns
        '
        Me.rdoBtnNoIns.AutoSize = True
        Me.rdoBtnNoIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoBtnNoIns.Location = New System.Drawing.Point(11, 19)
        Me.rdoBtnNoIns.Name = "rdoBtnNoIns"
        Me.rdoBtnNoIns.Size = New System.Drawing.Size(177, 19)
        Me.rdoBtnNoIns.TabIndex = 0
        Me.rdoBtnNoIns.TabStop = True
        Me.rdoBtnNoIns.Text = "N&o Insurance - No Remarks"
        Me.rdoBtnNoIns.UseVisualStyleBackColor = True
        '
        'rdoBtnVndrIns
        '
        Me.rdoBtnVndrIns.AutoSize = True
        Me.rdoBtnVndrIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoBtnVndrIns.Location = New System.Drawing.Point(11, 48)
        Me.rdoBtnVndrIns.Name = "rdoBtnVndrIns"
        Me.rdoBtnVndrIns.Size = New System.Drawing.Size(144, 19)
        Me.rdoBtnVndrIns.TabIndex = 1
        Me.rdoBtnVndrIns.TabStop = True
        Me.rdoBtnVndrIns.Text = "&Cruise Line Insurance"
        Me.rdoBtnVndrIns.UseVisualStyleBackColor = True
        '
        'rdoBtn3ptyIns
        '
        Me.rdoBtn3ptyIns.AutoSize = True
        Me.rdoBtn3ptyIns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoBtn3ptyIns.Location = New System.Drawing.Point(11, 77)
        Me.rdoBtn3ptyIns.Name = "rdoBtn3ptyIns"
        Me.rdoBtn3ptyIns.Size = New System.Drawing.Size(130, 19)
        Me.rdoBtn3ptyIns.TabIndex = 2
        Me.rdoBtn3ptyIns.TabStop = True
        Me.rdoBtn3ptyIns.Text = "&3rd Party Insurance"
        Me.rdoBtn3ptyIns.UseVisualStyleBackColor = True
        '
        'rdoBtnBroch
        '
        Me.rdoBtnBroch.AutoSize = True
        Me.rdoBtnBroch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoBtnBroch.Location = New System.Drawing.Point(11, 106)
        Me.rdoBtnBroch.Name = "rdoBtnBroch"
        Me.rdoBtnBroch.Size = New System.Drawing.Size(163, 19)
        Me.rdoBtnBroch.TabIndex = 3
        Me.rdoBtnBroch.TabStop = True
        Me.rdoBtnBroch.Text = "&Gave Insurance Brochure"
        Me.rdoBtnBroch.UseVisualStyleBackColor = True
        '
        'RdoBtnDeclined
        '
        Me.RdoBtnDeclined.AutoSize = True
        Me.RdoBtnDeclined.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoBtnDeclined.Location = New System.Drawing.Point(11, 135)
        Me.RdoBtnDeclined.Name = "RdoBtnDeclined"
        Me.RdoBtnDeclined.Size = New System.Drawing.Size(131, 19)
        Me.RdoBtnDeclined.TabIndex = 4
        Me.RdoBtnDeclined.TabStop = True
        Me.RdoBtnDeclined.Text = "&Declined Insurance"
        Me.RdoBtnDeclined.UseVisualStyleBackColor = True
        '
        'gboInsOpts
        '
        Me.gboInsOpts.CausesValidation = False
        Me.gboInsOpts.Controls.Add(Me.rdoInsRmks)
        Me.gboInsOpts.Controls.Add(Me.RdoBtnDeclined)
        Me.gboInsOpts.Controls.Add(Me.rdoBtnNoIns)
        Me.gboInsOpts.Controls.Add(Me.rdoBtnBroch)
        Me.gboInsOpts.Controls.Add(Me.rdoBtnVndrIns)
        Me.gboInsOpts.Controls.Add(Me.rdoBtn3ptyIns)
        Me.gboInsOpts.Location = New System.Drawing.Point(12, 12)
        Me.gboInsOpts.Name = "gboInsOpts"
        Me.gboInsOpts.Size = New System.Drawing.Size(202, 192)
        Me.gboInsOpts.TabIndex = 9
        Me.gboInsOpts.TabStop = False
        Me.gboInsOpts.Text = "Select"
        '
        'rdoInsRmks
        '
        Me.rdoInsRmks.AutoSize = True
        Me.rdoInsRmks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoInsRmks.Location = New System.Drawing.Point(11, 164)
        Me.rdoInsRmks.Name = "rdoInsRmks"
        Me.rdoInsRmks.Size = New System.Drawing.Size(132, 19)
        Me.rdoInsRmks.TabIndex = 5
        Me.rdoInsRmks.TabStop = True
        Me.rdoInsRmks.Text = "Insurance &Remarks"
        Me.rdoInsRmks.UseVisualStyleBackColor = True
        '
        'frmInsOpts
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(236, 253)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.gboInsOpts)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmInsOpts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insurance Options"
        Me.gboInsOpts.ResumeLayout(False)
        Me.gboInsOpts.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents rdoBtnNoIns As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBtnVndrIns As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBtn3ptyIns As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBtnBroch As System.Windows.Forms.RadioButton
    Friend WithEvents RdoBtnDeclined As System.Windows.Forms.RadioButton
    Friend WithEvents gboInsOpts As System.Windows.Forms.GroupBox
    Friend WithEvents rdoInsRmks As System.Windows.Forms.RadioButton
End Class
