<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFarSavP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFarSavP))
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.lblFullFare = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblLowFare = New System.Windows.Forms.Label()
        Me.lbChgorNxt = New System.Windows.Forms.Label()
        Me.FCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New LorneZo.DataSet1()
        Me.cboFullCmd = New System.Windows.Forms.ComboBox()
        Me.cboLowCmd = New System.Windows.Forms.ComboBox()
        Me.cbxReadTQT = New System.Windows.Forms.CheckBox()
        CType(Me.FCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.CausesValidation = False
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnPrev.Location = New System.Drawing.Point(125, 134)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 3
        Me.btnPrev.Text = "&Previous"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(217, 134)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "&Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblFullFare
        '
        Me.lblFullFare.AutoSize = True
        Me.lblFullFare.ForeColor = System.Drawing.Color.Red
        Me.lblFullFare.Location = New System.Drawing.Point(8, 45)
        Me.lblFullFare.Name = "lblFullFare"
        Me.lblFullFare.Size = New System.Drawing.Size(71, 13)
        Me.lblFullFare.TabIndex = 6
        Me.lblFullFare.Text = "Full Fare Cmd"
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(98, 108)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(204, 13)
        Me.lblErr.TabIndex = 5
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowFare
        '
        Me.lblLowFare.AutoSize = True
        Me.lblLowFare.ForeColor = System.Drawing.Color.Red
        Me.lblLowFare.Location = New System.Drawing.Point(4, 77)
        Me.lblLowFare.Name = "lblLowFare"
        Me.lblLowFare.Size = New System.Drawing.Size(75, 13)
        Me.lblLowFare.TabIndex = 7
        Me.lblLowFare.Text = "Low Fare Cmd"
        '
        'lbChgorNxt
        '
        Me.lbChgorNxt.AutoSize = True
        Me.lbChgorNxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbChgorNxt.Location = New System.Drawing.Point(104, 12)
        Me.lbChgorNxt.Name = "lbChgorNxt"
        Me.lbChgorNxt.Size = New System.Drawing.Size(198, 13)
        Me.lbChgorNxt.TabIndex = 8
        Me.lbChgorNxt.Text = "Change commands or Select Next"
        '
        'FCBindingSource
        '
        Me.FCBindingSource.DataMember = "FareCodes"
        Me.FCBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboFullCmd
        '
        Me.cboFullCmd.BackColor = System.Drawing.Color.LightYellow
        Me.cboFullCmd.FormattingEnabled = True
        Me.cboFullCmd.Location = New System.Drawing.Point(96, 41)
        Me.cboFullCmd.Name = "cboFullCmd"
        Me.cboFullCmd.Size = New System.Drawing.Size(284, 21)
        Me.cboFullCmd.TabIndex = 0
        '
        'cboLowCmd
        '
        Me.cboLowCmd.BackColor = System.Drawing.Color.LightYellow
        Me.cboLowCmd.FormattingEnabled = True
        Me.cboLowCmd.Location = New System.Drawing.Point(96, 73)
        Me.cboLowCmd.Name = "cboLowCmd"
        Me.cboLowCmd.Size = New System.Drawing.Size(284, 21)
        Me.cboLowCmd.TabIndex = 1
        '
        'cbxReadTQT
        '
        Me.cbxReadTQT.AutoSize = True
        Me.cbxReadTQT.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxReadTQT.Location = New System.Drawing.Point(397, 41)
        Me.cbxReadTQT.Name = "cbxReadTQT"
        Me.cbxReadTQT.Size = New System.Drawing.Size(77, 17)
        Me.cbxReadTQT.TabIndex = 4
        Me.cbxReadTQT.Text = "&Read TQT"
        Me.cbxReadTQT.UseVisualStyleBackColor = True
        '
        'frmFarSavP
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnPrev
        Me.ClientSize = New System.Drawing.Size(552, 176)
        Me.Controls.Add(Me.cbxReadTQT)
        Me.Controls.Add(Me.cboLowCmd)
        Me.Controls.Add(Me.cboFullCmd)
        Me.Controls.Add(Me.lbChgorNxt)
        Me.Controls.Add(Me.lblLowFare)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblFullFare)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFarSavP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fare Savings - Pricing "
        CType(Me.FCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblFullFare As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblLowFare As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents FCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbChgorNxt As System.Windows.Forms.Label
    Friend WithEvents cboFullCmd As System.Windows.Forms.ComboBox
    Friend WithEvents cboLowCmd As System.Windows.Forms.ComboBox
    Friend WithEvents cbxReadTQT As System.Windows.Forms.CheckBox
End Class
