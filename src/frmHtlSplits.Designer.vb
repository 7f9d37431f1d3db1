<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtlSplits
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtlSplits))
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.txtRate1 = New System.Windows.Forms.TextBox()
        Me.lblRate1 = New System.Windows.Forms.Label()
        Me.lblFor1 = New System.Windows.Forms.Label()
        Me.txtDays1 = New System.Windows.Forms.TextBox()
        Me.txtDays2 = New System.Windows.Forms.TextBox()
        Me.lblFor2 = New System.Windows.Forms.Label()
        Me.lblRate2 = New System.Windows.Forms.Label()
        Me.txtRate2 = New System.Windows.Forms.TextBox()
        Me.txtDays3 = New System.Windows.Forms.TextBox()
        Me.lblFor3 = New System.Windows.Forms.Label()
        Me.lblRate3 = New System.Windows.Forms.Label()
        Me.txtRate3 = New System.Windows.Forms.TextBox()
        Me.lblTtl = New System.Windows.Forms.Label()
        Me.txtTtlAmt = New System.Windows.Forms.TextBox()
        Me.txtRate1Ttl = New System.Windows.Forms.TextBox()
        Me.lblRate1Ttl = New System.Windows.Forms.Label()
        Me.lblRate3Ttl = New System.Windows.Forms.Label()
        Me.txtRate3Ttl = New System.Windows.Forms.TextBox()
        Me.lblRate2ttl = New System.Windows.Forms.Label()
        Me.txtRate2Ttl = New System.Windows.Forms.TextBox()
        Me.cboDesc1 = New System.Windows.Forms.ComboBox()
        Me.cboDesc2 = New System.Windows.Forms.ComboBox()
        Me.cboDesc3 = New System.Windows.Forms.ComboBox()
        Me.lblAmtcol = New System.Windows.Forms.Label()
        Me.lblNumCol = New System.Windows.Forms.Label()
        Me.lblDescCol = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.CausesValidation = False
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrev.Location = New System.Drawing.Point(112, 168)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 10
        Me.btnPrev.Text = "&Previous"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(221, 168)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 9
        Me.btnNext.Text = "&Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(112, 140)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(204, 13)
        Me.lblErr.TabIndex = 11
        '
        'txtRate1
        '
        Me.txtRate1.BackColor = System.Drawing.SystemColors.Window
        Me.txtRate1.Location = New System.Drawing.Point(52, 28)
        Me.txtRate1.MaxLength = 9
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.Size = New System.Drawing.Size(68, 20)
        Me.txtRate1.TabIndex = 0
        '
        'lblRate1
        '
        Me.lblRate1.AutoSize = True
        Me.lblRate1.Location = New System.Drawing.Point(8, 32)
        Me.lblRate1.Name = "lblRate1"
        Me.lblRate1.Size = New System.Drawing.Size(39, 13)
        Me.lblRate1.TabIndex = 14
        Me.lblRate1.Text = "Rate 1"
        '
        'lblFor1
        '
        Me.lblFor1.AutoSize = True
        Me.lblFor1.Location = New System.Drawing.Point(125, 32)
        Me.lblFor1.Name = "lblFor1"
        Me.lblFor1.Size = New System.Drawing.Size(19, 13)
        Me.lblFor1.TabIndex = 16
        Me.lblFor1.Text = "for"
        '
        'txtDays1
        '
        Me.txtDays1.BackColor = System.Drawing.SystemColors.Window
        Me.txtDays1.Enabled = False
        Me.txtDays1.Location = New System.Drawing.Point(149, 28)
        Me.txtDays1.MaxLength = 3
        Me.txtDays1.Name = "txtDays1"
        Me.txtDays1.Size = New System.Drawing.Size(28, 20)
        Me.txtDays1.TabIndex = 1
        '
        'txtDays2
        '
        Me.txtDays2.BackColor = System.Drawing.SystemColors.Window
        Me.txtDays2.Enabled = False
        Me.txtDays2.Location = New System.Drawing.Point(149, 54)
        Me.txtDays2.MaxLength = 3
        Me.txtDays2.Name = "txtDays2"
        Me.txtDays2.Size = New System.Drawing.Size(28, 20)
        Me.txtDays2.TabIndex = 4
        '
        'lblFor2
        '
        Me.lblFor2.AutoSize = True
        Me.lblFor2.Location = New System.Drawing.Point(125, 58)
        Me.lblFor2.Name = "lblFor2"
        Me.lblFor2.Size = New System.Drawing.Size(19, 13)
        Me.lblFor2.TabIndex = 21
        Me.lblFor2.Text = "for"
        '
        'lblRate2
        '
        Me.lblRate2.AutoSize = True
        Me.lblRate2.Location = New System.Drawing.Point(8, 58)
        Me.lblRate2.Name = "lblRate2"
        Me.lblRate2.Size = New System.Drawing.Size(39, 13)
        Me.lblRate2.TabIndex = 20
        Me.lblRate2.Text = "Rate 2"
        '
        'txtRate2
        '
        Me.txtRate2.BackColor = System.Drawing.SystemColors.Window
        Me.txtRate2.Enabled = False
        Me.txtRate2.Location = New System.Drawing.Point(52, 54)
        Me.txtRate2.MaxLength = 9
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.Size = New System.Drawing.Size(68, 20)
        Me.txtRate2.TabIndex = 3
        '
        'txtDays3
        '
        Me.txtDays3.BackColor = System.Drawing.SystemColors.Window
        Me.txtDays3.Enabled = False
        Me.txtDays3.Location = New System.Drawing.Point(149, 80)
        Me.txtDays3.MaxLength = 3
        Me.txtDays3.Name = "txtDays3"
        Me.txtDays3.Size = New System.Drawing.Size(28, 20)
        Me.txtDays3.TabIndex = 7
        '
        'lblFor3
        '
        Me.lblFor3.AutoSize = True
        Me.lblFor3.Location = New System.Drawing.Point(125, 84)
        Me.lblFor3.Name = "lblFor3"
        Me.lblFor3.Size = New System.Drawing.Size(19, 13)
        Me.lblFor3.TabIndex = 26
        Me.lblFor3.Text = "for"
        '
        'lblRate3
        '
        Me.lblRate3.AutoSize = True
        Me.lblRate3.Location = New System.Drawing.Point(8, 84)
        Me.lblRate3.Name = "lblRate3"
        Me.lblRate3.Size = New System.Drawing.Size(39, 13)
        Me.lblRate3.TabIndex = 25
        Me.lblRate3.Text = "Rate 3"
        '
        'txtRate3
        '
        Me.txtRate3.BackColor = System.Drawing.SystemColors.Window
        Me.txtRate3.Enabled = False
        Me.txtRate3.Location = New System.Drawing.Point(52, 80)
        Me.txtRate3.MaxLength = 9
        Me.txtRate3.Name = "txtRate3"
        Me.txtRate3.Size = New System.Drawing.Size(68, 20)
        Me.txtRate3.TabIndex = 6
        '
        'lblTtl
        '
        Me.lblTtl.AutoSize = True
        Me.lblTtl.Location = New System.Drawing.Point(128, 116)
        Me.lblTtl.Name = "lblTtl"
        Me.lblTtl.Size = New System.Drawing.Size(61, 13)
        Me.lblTtl.TabIndex = 29
        Me.lblTtl.Text = "Entire Total"
        '
        'txtTtlAmt
        '
        Me.txtTtlAmt.BackColor = System.Drawing.SystemColors.Window
        Me.txtTtlAmt.Enabled = False
        Me.txtTtlAmt.Location = New System.Drawing.Point(208, 112)
        Me.txtTtlAmt.MaxLength = 13
        Me.txtTtlAmt.Name = "txtTtlAmt"
        Me.txtTtlAmt.Size = New System.Drawing.Size(68, 20)
        Me.txtTtlAmt.TabIndex = 30
        '
        'txtRate1Ttl
        '
        Me.txtRate1Ttl.BackColor = System.Drawing.SystemColors.Window
        Me.txtRate1Ttl.Enabled = False
        Me.txtRate1Ttl.Location = New System.Drawing.Point(352, 28)
        Me.txtRate1Ttl.MaxLength = 13
        Me.txtRate1Ttl.Name = "txtRate1Ttl"
        Me.txtRate1Ttl.Size = New System.Drawing.Size(68, 20)
        Me.txtRate1Ttl.TabIndex = 31
        '
        'lblRate1Ttl
        '
        Me.lblRate1Ttl.AutoSize = True
        Me.lblRate1Ttl.Location = New System.Drawing.Point(304, 32)
        Me.lblRate1Ttl.Name = "lblRate1Ttl"
        Me.lblRate1Ttl.Size = New System.Drawing.Size(40, 13)
        Me.lblRate1Ttl.TabIndex = 32
        Me.lblRate1Ttl.Text = "Total 1"
        '
        'lblRate3Ttl
        '
        Me.lblRate3Ttl.AutoSize = True
        Me.lblRate3Ttl.Location = New System.Drawing.Point(304, 84)
        Me.lblRate3Ttl.Name = "lblRate3Ttl"
        Me.lblRate3Ttl.Size = New System.Drawing.Size(40, 13)
        Me.lblRate3Ttl.TabIndex = 34
        Me.lblRate3Ttl.Text = "Total 3"
        '
        'txtRate3Ttl
        '
        Me.txtRate3Ttl.BackColor = System.Drawing.SystemColors.Window
        Me.txtRate3Ttl.Enabled = False
        Me.txtRate3Ttl.Location = New System.Drawing.Point(352, 80)
        Me.txtRate3Ttl.MaxLength = 13
        Me.txtRate3Ttl.Name = "txtRate3Ttl"
        Me.txtRate3Ttl.Size = New System.Drawing.Size(68, 20)
        Me.txtRate3Ttl.TabIndex = 33
        '
        'lblRate2ttl
        '
        Me.lblRate2ttl.AutoSize = True
        Me.lblRate2ttl.Location = New System.Drawing.Point(304, 58)
        Me.lblRate2ttl.Name = "lblRate2ttl"
        Me.lblRate2ttl.Size = New System.Drawing.Size(40, 13)
        Me.lblRate2ttl.TabIndex = 36
        Me.lblRate2ttl.Text = "Total 2"
        '
        'txtRate2Ttl
        '
        Me.txtRate2Ttl.BackColor = System.Drawing.SystemColors.Window
        Me.txtRate2Ttl.Enabled = False
        Me.txtRate2Ttl.Location = New System.Drawing.Point(352, 54)
        Me.txtRate2Ttl.MaxLength = 13
        Me.txtRate2Ttl.Name = "txtRate2Ttl"
        Me.txtRate2Ttl.Size = New System.Drawing.Size(68, 20)
        Me.txtRate2Ttl.TabIndex = 35
        '
        'cboDesc1
        '
        Me.cboDesc1.Enabled = False
        Me.cboDesc1.FormattingEnabled = True
        Me.cboDesc1.Items.AddRange(New Object() {"", "Day", "Night", "Room"})
        Me.cboDesc1.Location = New System.Drawing.Point(188, 28)
        Me.cboDesc1.MaxLength = 45
        Me.cboDesc1.Name = "cboDesc1"
        Me.cboDesc1.Size = New System.Drawing.Size(108, 21)
        Me.cboDesc1.TabIndex = 2
        '
        'cboDesc2
        '
        Me.cboDesc2.Enabled = False
        Me.cboDesc2.FormattingEnabled = True
        Me.cboDesc2.Items.AddRange(New Object() {"", "Day", "Night", "Room"})
        Me.cboDesc2.Location = New System.Drawing.Point(188, 56)
        Me.cboDesc2.MaxLength = 45
        Me.cboDesc2.Name = "cboDesc2"
        Me.cboDesc2.Size = New System.Drawing.Size(108, 21)
        Me.cboDesc2.TabIndex = 5
        '
        'cboDesc3
        '
        Me.cboDesc3.Enabled = False
        Me.cboDesc3.FormattingEnabled = True
        Me.cboDesc3.Items.AddRange(New Object() {"", "Day", "Night", "Room"})
        Me.cboDesc3.Location = New System.Drawing.Point(188, 80)
        Me.cboDesc3.MaxLength = 45
        Me.cboDesc3.Name = "cboDesc3"
        Me.cboDesc3.Size = New System.Drawing.Size(108, 21)
        Me.cboDesc3.TabIndex = 8
        '
        'lblAmtcol
        '
        Me.lblAmtcol.AutoSize = True
        Me.lblAmtcol.Location = New System.Drawing.Point(68, 8)
        Me.lblAmtcol.Name = "lblAmtcol"
        Me.lblAmtcol.Size = New System.Drawing.Size(43, 13)
        Me.lblAmtcol.TabIndex = 40
        Me.lblAmtcol.Text = "Amount"
        '
        'lblNumCol
        '
        Me.lblNumCol.AutoSize = True
        Me.lblNumCol.Location = New System.Drawing.Point(156, 8)
        Me.lblNumCol.Name = "lblNumCol"
        Me.lblNumCol.Size = New System.Drawing.Size(14, 13)
        Me.lblNumCol.TabIndex = 41
        Me.lblNumCol.Text = "#"
        '
        'lblDescCol
        '
        Me.lblDescCol.AutoSize = True
        Me.lblDescCol.Location = New System.Drawing.Point(204, 8)
        Me.lblDescCol.Name = "lblDescCol"
        Me.lblDescCol.Size = New System.Drawing.Size(60, 13)
        Me.lblDescCol.TabIndex = 42
        Me.lblDescCol.Text = "Description"
        '
        'frmHtlSplits
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnPrev
        Me.ClientSize = New System.Drawing.Size(436, 212)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblDescCol)
        Me.Controls.Add(Me.lblNumCol)
        Me.Controls.Add(Me.lblAmtcol)
        Me.Controls.Add(Me.cboDesc3)
        Me.Controls.Add(Me.cboDesc2)
        Me.Controls.Add(Me.cboDesc1)
        Me.Controls.Add(Me.lblRate2ttl)
        Me.Controls.Add(Me.txtRate2Ttl)
        Me.Controls.Add(Me.lblRate3Ttl)
        Me.Controls.Add(Me.txtRate3Ttl)
        Me.Controls.Add(Me.lblRate1Ttl)
        Me.Controls.Add(Me.txtRate1Ttl)
        Me.Controls.Add(Me.txtTtlAmt)
        Me.Controls.Add(Me.lblTtl)
        Me.Controls.Add(Me.txtDays3)
        Me.Controls.Add(Me.lblFor3)
        Me.Controls.Add(Me.lblRate3)
        Me.Controls.Add(Me.txtRate3)
        Me.Controls.Add(Me.txtDays2)
        Me.Controls.Add(Me.lblFor2)
        Me.Controls.Add(Me.lblRate2)
        Me.Controls.Add(Me.txtRate2)
        Me.Controls.Add(Me.txtDays1)
        Me.Controls.Add(Me.lblFor1)
        Me.Controls.Add(Me.lblRate1)
        Me.Controls.Add(Me.txtRate1)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHtlSplits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hotel Split Rate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtRate1 As System.Windows.Forms.TextBox
    Friend WithEvents lblRate1 As System.Windows.Forms.Label
    Friend WithEvents lblFor1 As System.Windows.Forms.Label
    Friend WithEvents txtDays1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDays2 As System.Windows.Forms.TextBox
    Friend WithEvents lblFor2 As System.Windows.Forms.Label
    Friend WithEvents lblRate2 As System.Windows.Forms.Label
    Friend WithEvents txtRate2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDays3 As System.Windows.Forms.TextBox
    Friend WithEvents lblFor3 As System.Windows.Forms.Label
    Friend WithEvents lblRate3 As System.Windows.Forms.Label
    Friend WithEvents txtRate3 As System.Windows.Forms.TextBox
    Friend WithEvents lblTtl As System.Windows.Forms.Label
    Friend WithEvents txtTtlAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtRate1Ttl As System.Windows.Forms.TextBox
    Friend WithEvents lblRate1Ttl As System.Windows.Forms.Label
    Friend WithEvents lblRate3Ttl As System.Windows.Forms.Label
    Friend WithEvents txtRate3Ttl As System.Windows.Forms.TextBox
    Friend WithEvents lblRate2ttl As System.Windows.Forms.Label
    Friend WithEvents txtRate2Ttl As System.Windows.Forms.TextBox
    Friend WithEvents cboDesc1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboDesc2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboDesc3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblAmtcol As System.Windows.Forms.Label
    Friend WithEvents lblNumCol As System.Windows.Forms.Label
    Friend WithEvents lblDescCol As System.Windows.Forms.Label
End Class
