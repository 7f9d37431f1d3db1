<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFareSave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFareSave))
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.lblHighFare = New System.Windows.Forms.Label()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblLowFare = New System.Windows.Forms.Label()
        Me.cboReason = New System.Windows.Forms.ComboBox()
        Me.FCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New DataSet1()
        Me.lbReason = New System.Windows.Forms.Label()
        Me.txtLoFare = New System.Windows.Forms.TextBox()
        Me.txtHighFare = New System.Windows.Forms.TextBox()
        CType(Me.FCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.CausesValidation = False
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnPrev.Location = New System.Drawing.Point(93, 127)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 4
        Me.btnPrev.Text = "&Previous"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(194, 127)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "&Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblHighFare
        '
        Me.lblHighFare.AutoSize = True
        Me.lblHighFare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHighFare.Location = New System.Drawing.Point(31, 21)
        Me.lblHighFare.Name = "lblHighFare"
        Me.lblHighFare.Size = New System.Drawing.Size(53, 13)
        Me.lblHighFare.TabIndex = 9
        Me.lblHighFare.Text = "High Fare"
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(88, 92)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(204, 13)
        Me.lblErr.TabIndex = 11
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowFare
        '
        Me.lblLowFare.AutoSize = True
        Me.lblLowFare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLowFare.Location = New System.Drawing.Point(192, 21)
        Me.lblLowFare.Name = "lblLowFare"
        Me.lblLowFare.Size = New System.Drawing.Size(51, 13)
        Me.lblLowFare.TabIndex = 12
        Me.lblLowFare.Text = "Low Fare"
        '
        'cboReason
        '
        Me.cboReason.BackColor = System.Drawing.Color.LightYellow
        Me.cboReason.DataSource = Me.FCBindingSource
        Me.cboReason.DisplayMember = "Faredesc"
        Me.cboReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReason.FormattingEnabled = True
        Me.cboReason.Location = New System.Drawing.Point(92, 48)
        Me.cboReason.Name = "cboReason"
        Me.cboReason.Size = New System.Drawing.Size(221, 21)
        Me.cboReason.TabIndex = 13
        Me.cboReason.ValueMember = "Farecode"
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
        'lbReason
        '
        Me.lbReason.AutoSize = True
        Me.lbReason.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbReason.Location = New System.Drawing.Point(12, 52)
        Me.lbReason.Name = "lbReason"
        Me.lbReason.Size = New System.Drawing.Size(72, 13)
        Me.lbReason.TabIndex = 14
        Me.lbReason.Text = "Reason Code"
        '
        'txtLoFare
        '
        Me.txtLoFare.BackColor = System.Drawing.Color.White
        Me.txtLoFare.Location = New System.Drawing.Point(256, 17)
        Me.txtLoFare.Name = "txtLoFare"
        Me.txtLoFare.Size = New System.Drawing.Size(57, 20)
        Me.txtLoFare.TabIndex = 15
        '
        'txtHighFare
        '
        Me.txtHighFare.BackColor = System.Drawing.Color.White
        Me.txtHighFare.Location = New System.Drawing.Point(92, 17)
        Me.txtHighFare.Name = "txtHighFare"
        Me.txtHighFare.Size = New System.Drawing.Size(57, 20)
        Me.txtHighFare.TabIndex = 16
        '
        'frmFareSave
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnPrev
        Me.ClientSize = New System.Drawing.Size(362, 168)
        Me.Controls.Add(Me.txtHighFare)
        Me.Controls.Add(Me.txtLoFare)
        Me.Controls.Add(Me.lbReason)
        Me.Controls.Add(Me.cboReason)
        Me.Controls.Add(Me.lblLowFare)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblHighFare)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFareSave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fare Savings"
        CType(Me.FCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblHighFare As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblLowFare As System.Windows.Forms.Label
    Friend WithEvents cboReason As System.Windows.Forms.ComboBox
    Friend WithEvents lbReason As System.Windows.Forms.Label
    Friend WithEvents txtLoFare As System.Windows.Forms.TextBox
    Friend WithEvents txtHighFare As System.Windows.Forms.TextBox
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents FCBindingSource As System.Windows.Forms.BindingSource
End Class
