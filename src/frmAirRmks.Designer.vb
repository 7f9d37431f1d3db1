<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAirRmks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAirRmks))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.lblAirline = New System.Windows.Forms.Label
        Me.txtAirline = New System.Windows.Forms.TextBox
        Me.lblOut = New System.Windows.Forms.Label
        Me.lblRet = New System.Windows.Forms.Label
        Me.lblOutTo = New System.Windows.Forms.Label
        Me.lblOutFrom = New System.Windows.Forms.Label
        Me.lblRetDate = New System.Windows.Forms.Label
        Me.lblOutDate = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtOutTo = New System.Windows.Forms.TextBox
        Me.txtOutFrom = New System.Windows.Forms.TextBox
        Me.txtRetTo = New System.Windows.Forms.TextBox
        Me.txtRetFrom = New System.Windows.Forms.TextBox
        Me.dtpRet = New System.Windows.Forms.DateTimePicker
        Me.dtpOut = New System.Windows.Forms.DateTimePicker
        Me.lblErr = New System.Windows.Forms.Label
        Me.lblRII = New System.Windows.Forms.Label
        Me.txtRII1 = New System.Windows.Forms.TextBox
        Me.txtRII2 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(237, 240)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(144, 240)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 8
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'lblAirline
        '
        Me.lblAirline.AutoSize = True
        Me.lblAirline.Location = New System.Drawing.Point(12, 9)
        Me.lblAirline.Name = "lblAirline"
        Me.lblAirline.Size = New System.Drawing.Size(83, 13)
        Me.lblAirline.TabIndex = 11
        Me.lblAirline.Text = "Airline (Optional)"
        '
        'txtAirline
        '
        Me.txtAirline.Location = New System.Drawing.Point(11, 25)
        Me.txtAirline.Name = "txtAirline"
        Me.txtAirline.Size = New System.Drawing.Size(100, 20)
        Me.txtAirline.TabIndex = 0
        '
        'lblOut
        '
        Me.lblOut.BackColor = System.Drawing.SystemColors.Menu
        Me.lblOut.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOut.Location = New System.Drawing.Point(19, 71)
        Me.lblOut.Name = "lblOut"
        Me.lblOut.Size = New System.Drawing.Size(76, 26)
        Me.lblOut.TabIndex = 13
        Me.lblOut.Text = "Outbound"
        Me.lblOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRet
        '
        Me.lblRet.BackColor = System.Drawing.SystemColors.Menu
        Me.lblRet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRet.Location = New System.Drawing.Point(19, 128)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(76, 26)
        Me.lblRet.TabIndex = 14
        Me.lblRet.Text = "Return"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOutTo
        '
        Me.lblOutTo.ForeColor = System.Drawing.Color.Red
        Me.lblOutTo.Location = New System.Drawing.Point(294, 54)
        Me.lblOutTo.Name = "lblOutTo"
        Me.lblOutTo.Size = New System.Drawing.Size(54, 18)
        Me.lblOutTo.TabIndex = 46
        Me.lblOutTo.Text = "Arrive City"
        '
        'lblOutFrom
        '
        Me.lblOutFrom.ForeColor = System.Drawing.Color.Red
        Me.lblOutFrom.Location = New System.Drawing.Point(221, 49)
        Me.lblOutFrom.Name = "lblOutFrom"
        Me.lblOutFrom.Size = New System.Drawing.Size(67, 23)
        Me.lblOutFrom.TabIndex = 45
        Me.lblOutFrom.Text = "Depart City"
        Me.lblOutFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRetDate
        '
        Me.lblRetDate.ForeColor = System.Drawing.Color.Red
        Me.lblRetDate.Location = New System.Drawing.Point(117, 106)
        Me.lblRetDate.Name = "lblRetDate"
        Me.lblRetDate.Size = New System.Drawing.Size(72, 23)
        Me.lblRetDate.TabIndex = 44
        Me.lblRetDate.Text = "Depart Date"
        Me.lblRetDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOutDate
        '
        Me.lblOutDate.ForeColor = System.Drawing.Color.Red
        Me.lblOutDate.Location = New System.Drawing.Point(117, 49)
        Me.lblOutDate.Name = "lblOutDate"
        Me.lblOutDate.Size = New System.Drawing.Size(72, 23)
        Me.lblOutDate.TabIndex = 43
        Me.lblOutDate.Text = "Depart Date"
        Me.lblOutDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(294, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 18)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Arrive City"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(221, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 23)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Depart City"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOutTo
        '
        Me.txtOutTo.BackColor = System.Drawing.Color.LightYellow
        Me.txtOutTo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOutTo.Location = New System.Drawing.Point(301, 76)
        Me.txtOutTo.MaxLength = 3
        Me.txtOutTo.Name = "txtOutTo"
        Me.txtOutTo.Size = New System.Drawing.Size(40, 20)
        Me.txtOutTo.TabIndex = 3
        '
        'txtOutFrom
        '
        Me.txtOutFrom.BackColor = System.Drawing.Color.LightYellow
        Me.txtOutFrom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOutFrom.Location = New System.Drawing.Point(234, 75)
        Me.txtOutFrom.Name = "txtOutFrom"
        Me.txtOutFrom.Size = New System.Drawing.Size(40, 20)
        Me.txtOutFrom.TabIndex = 2
        '
        'txtRetTo
        '
        Me.txtRetTo.BackColor = System.Drawing.Color.LightYellow
        Me.txtRetTo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRetTo.Location = New System.Drawing.Point(301, 132)
        Me.txtRetTo.MaxLength = 3
        Me.txtRetTo.Name = "txtRetTo"
        Me.txtRetTo.Size = New System.Drawing.Size(40, 20)
        Me.txtRetTo.TabIndex = 6
        '
        'txtRetFrom
        '
        Me.txtRetFrom.BackColor = System.Drawing.Color.LightYellow
        Me.txtRetFrom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRetFrom.Location = New System.Drawing.Point(234, 132)
        Me.txtRetFrom.Name = "txtRetFrom"
        Me.txtRetFrom.Size = New System.Drawing.Size(40, 20)
        Me.txtRetFrom.TabIndex = 5
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(120, 132)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 4
        '
        'dtpOut
        '
        Me.dtpOut.BackColor = System.Drawing.Color.LightYellow
        Me.dtpOut.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpOut.CustomFormat = "MM/dd/yy"
        Me.dtpOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOut.Location = New System.Drawing.Point(117, 75)
        Me.dtpOut.Name = "dtpOut"
        Me.dtpOut.Size = New System.Drawing.Size(96, 20)
        Me.dtpOut.TabIndex = 1
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(52, 220)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(373, 14)
        Me.lblErr.TabIndex = 55
        '
        'lblRII
        '
        Me.lblRII.AutoSize = True
        Me.lblRII.Location = New System.Drawing.Point(10, 168)
        Me.lblRII.Name = "lblRII"
        Me.lblRII.Size = New System.Drawing.Size(101, 13)
        Me.lblRII.TabIndex = 56
        Me.lblRII.Text = "Addl RIIs  (Optional)"
        '
        'txtRII1
        '
        Me.txtRII1.Location = New System.Drawing.Point(116, 164)
        Me.txtRII1.MaxLength = 70
        Me.txtRII1.Name = "txtRII1"
        Me.txtRII1.Size = New System.Drawing.Size(328, 20)
        Me.txtRII1.TabIndex = 57
        '
        'txtRII2
        '
        Me.txtRII2.Location = New System.Drawing.Point(116, 188)
        Me.txtRII2.MaxLength = 70
        Me.txtRII2.Name = "txtRII2"
        Me.txtRII2.Size = New System.Drawing.Size(328, 20)
        Me.txtRII2.TabIndex = 58
        '
        'frmAirRmks
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(490, 296)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtRII2)
        Me.Controls.Add(Me.txtRII1)
        Me.Controls.Add(Me.lblRII)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.dtpOut)
        Me.Controls.Add(Me.txtRetTo)
        Me.Controls.Add(Me.txtRetFrom)
        Me.Controls.Add(Me.txtOutTo)
        Me.Controls.Add(Me.txtOutFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOutTo)
        Me.Controls.Add(Me.lblOutFrom)
        Me.Controls.Add(Me.lblRetDate)
        Me.Controls.Add(Me.lblOutDate)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblOut)
        Me.Controls.Add(Me.txtAirline)
        Me.Controls.Add(Me.lblAirline)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnBack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAirRmks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Air Remarks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblAirline As System.Windows.Forms.Label
    Friend WithEvents txtAirline As System.Windows.Forms.TextBox
    Friend WithEvents lblOut As System.Windows.Forms.Label
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblOutTo As System.Windows.Forms.Label
    Friend WithEvents lblOutFrom As System.Windows.Forms.Label
    Friend WithEvents lblRetDate As System.Windows.Forms.Label
    Friend WithEvents lblOutDate As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOutTo As System.Windows.Forms.TextBox
    Friend WithEvents txtOutFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtRetTo As System.Windows.Forms.TextBox
    Friend WithEvents txtRetFrom As System.Windows.Forms.TextBox
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblRII As System.Windows.Forms.Label
    Friend WithEvents txtRII1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRII2 As System.Windows.Forms.TextBox
End Class
