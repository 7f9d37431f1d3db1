<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHotel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHotel))
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.txtCityCode = New System.Windows.Forms.TextBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lblChain = New System.Windows.Forms.Label()
        Me.txtChain = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblOR = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.cbxNotIn = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.CausesValidation = False
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnPrev.Location = New System.Drawing.Point(44, 144)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 4
        Me.btnPrev.Text = "&Previous"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(153, 144)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "&Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.ForeColor = System.Drawing.Color.Red
        Me.lblCity.Location = New System.Drawing.Point(27, 20)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(52, 13)
        Me.lblCity.TabIndex = 9
        Me.lblCity.Text = "City Code"
        '
        'txtCityCode
        '
        Me.txtCityCode.BackColor = System.Drawing.Color.LightYellow
        Me.txtCityCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCityCode.Location = New System.Drawing.Point(84, 16)
        Me.txtCityCode.MaxLength = 3
        Me.txtCityCode.Name = "txtCityCode"
        Me.txtCityCode.Size = New System.Drawing.Size(44, 20)
        Me.txtCityCode.TabIndex = 0
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(44, 116)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(204, 13)
        Me.lblErr.TabIndex = 11
        '
        'lblChain
        '
        Me.lblChain.AutoSize = True
        Me.lblChain.Location = New System.Drawing.Point(17, 88)
        Me.lblChain.Name = "lblChain"
        Me.lblChain.Size = New System.Drawing.Size(62, 13)
        Me.lblChain.TabIndex = 12
        Me.lblChain.Text = "Chain Code"
        '
        'txtChain
        '
        Me.txtChain.BackColor = System.Drawing.SystemColors.Window
        Me.txtChain.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtChain.Location = New System.Drawing.Point(84, 84)
        Me.txtChain.MaxLength = 2
        Me.txtChain.Name = "txtChain"
        Me.txtChain.Size = New System.Drawing.Size(32, 20)
        Me.txtChain.TabIndex = 2
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(16, 44)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(63, 13)
        Me.lblName.TabIndex = 14
        Me.lblName.Text = "Hotel Name"
        '
        'lblOR
        '
        Me.lblOR.AutoSize = True
        Me.lblOR.ForeColor = System.Drawing.Color.Blue
        Me.lblOR.Location = New System.Drawing.Point(36, 64)
        Me.lblOR.Name = "lblOR"
        Me.lblOR.Size = New System.Drawing.Size(29, 13)
        Me.lblOR.TabIndex = 15
        Me.lblOR.Text = "-OR-"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Location = New System.Drawing.Point(84, 40)
        Me.txtName.MaxLength = 40
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 20)
        Me.txtName.TabIndex = 1
        '
        'cbxNotIn
        '
        Me.cbxNotIn.AutoSize = True
        Me.cbxNotIn.Location = New System.Drawing.Point(172, 18)
        Me.cbxNotIn.Name = "cbxNotIn"
        Me.cbxNotIn.Size = New System.Drawing.Size(101, 17)
        Me.cbxNotIn.TabIndex = 5
        Me.cbxNotIn.Text = "Not in &Amadeus"
        Me.cbxNotIn.UseVisualStyleBackColor = True
        '
        'frmHotel
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnPrev
        Me.ClientSize = New System.Drawing.Size(297, 203)
        Me.Controls.Add(Me.cbxNotIn)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblOR)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtChain)
        Me.Controls.Add(Me.lblChain)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.txtCityCode)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHotel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hotel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txtCityCode As System.Windows.Forms.TextBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblChain As System.Windows.Forms.Label
    Friend WithEvents txtChain As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblOR As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents cbxNotIn As System.Windows.Forms.CheckBox
End Class
