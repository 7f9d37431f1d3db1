<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransfers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransfers))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.dtpRet = New System.Windows.Forms.DateTimePicker()
        Me.dtpDep = New System.Windows.Forms.DateTimePicker()
        Me.lblRet = New System.Windows.Forms.Label()
        Me.lblDep = New System.Windows.Forms.Label()
        Me.gBxInTfrs = New System.Windows.Forms.GroupBox()
        Me.rdoFromShipNo = New System.Windows.Forms.RadioButton()
        Me.rdoFromShipYes = New System.Windows.Forms.RadioButton()
        Me.gbOutTfrs = New System.Windows.Forms.GroupBox()
        Me.rdo2ShipNo = New System.Windows.Forms.RadioButton()
        Me.rdo2ShipYes = New System.Windows.Forms.RadioButton()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.lbl2ShipFrom = New System.Windows.Forms.Label()
        Me.lblFromShip2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt2ShipFrom = New System.Windows.Forms.TextBox()
        Me.txtFromShip2 = New System.Windows.Forms.TextBox()
        Me.txt2ShipProv = New System.Windows.Forms.TextBox()
        Me.txtFromShipProv = New System.Windows.Forms.TextBox()
        Me.lblDepTime = New System.Windows.Forms.Label()
        Me.lblArrTime = New System.Windows.Forms.Label()
        Me.dtpDepTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpArrTime = New System.Windows.Forms.DateTimePicker()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.gBxInTfrs.SuspendLayout()
        Me.gbOutTfrs.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(140, 284)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 10
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(241, 284)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 9
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(330, 12)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 4
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(102, 12)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(96, 20)
        Me.dtpDep.TabIndex = 0
        '
        'lblRet
        '
        Me.lblRet.AutoSize = True
        Me.lblRet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRet.Location = New System.Drawing.Point(256, 16)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(65, 13)
        Me.lblRet.TabIndex = 11
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDep
        '
        Me.lblDep.AutoSize = True
        Me.lblDep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDep.Location = New System.Drawing.Point(12, 16)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(65, 13)
        Me.lblDep.TabIndex = 8
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gBxInTfrs
        '
        Me.gBxInTfrs.Controls.Add(Me.rdoFromShipNo)
        Me.gBxInTfrs.Controls.Add(Me.rdoFromShipYes)
        Me.gBxInTfrs.Location = New System.Drawing.Point(269, 48)
        Me.gBxInTfrs.Name = "gBxInTfrs"
        Me.gBxInTfrs.Size = New System.Drawing.Size(157, 66)
        Me.gBxInTfrs.TabIndex = 14
        Me.gBxInTfrs.TabStop = False
        Me.gBxInTfrs.Text = "From Ship"
        '
        'rdoFromShipNo
        '
        Me.rdoFromShipNo.AutoSize = True
        Me.rdoFromShipNo.Location = New System.Drawing.Point(33, 42)
        Me.rdoFromShipNo.Name = "rdoFromShipNo"
        Me.rdoFromShipNo.Size = New System.Drawing.Size(86, 17)
        Me.rdoFromShipNo.TabIndex = 1
        Me.rdoFromShipNo.TabStop = True
        Me.rdoFromShipNo.Text = "Not Included"
        Me.rdoFromShipNo.UseVisualStyleBackColor = True
        '
        'rdoFromShipYes
        '
        Me.rdoFromShipYes.AutoSize = True
        Me.rdoFromShipYes.Location = New System.Drawing.Point(33, 19)
        Me.rdoFromShipYes.Name = "rdoFromShipYes"
        Me.rdoFromShipYes.Size = New System.Drawing.Size(66, 17)
        Me.rdoFromShipYes.TabIndex = 0
        Me.rdoFromShipYes.TabStop = True
        Me.rdoFromShipYes.Text = "Included"
        Me.rdoFromShipYes.UseVisualStyleBackColor = True
        '
        'gbOutTfrs
        '
        Me.gbOutTfrs.Controls.Add(Me.rdo2ShipNo)
        Me.gbOutTfrs.Controls.Add(Me.rdo2ShipYes)
        Me.gbOutTfrs.Location = New System.Drawing.Point(41, 48)
        Me.gbOutTfrs.Name = "gbOutTfrs"
        Me.gbOutTfrs.Size = New System.Drawing.Size(157, 66)
        Me.gbOutTfrs.TabIndex = 15
        Me.gbOutTfrs.TabStop = False
        Me.gbOutTfrs.Text = "To Ship"
        '
        'rdo2ShipNo
        '
        Me.rdo2ShipNo.AutoSize = True
        Me.rdo2ShipNo.Location = New System.Drawing.Point(28, 42)
        Me.rdo2ShipNo.Name = "rdo2ShipNo"
        Me.rdo2ShipNo.Size = New System.Drawing.Size(86, 17)
        Me.rdo2ShipNo.TabIndex = 1
        Me.rdo2ShipNo.TabStop = True
        Me.rdo2ShipNo.Text = "Not Included"
        Me.rdo2ShipNo.UseVisualStyleBackColor = True
        '
        'rdo2ShipYes
        '
        Me.rdo2ShipYes.AutoSize = True
        Me.rdo2ShipYes.Location = New System.Drawing.Point(28, 19)
        Me.rdo2ShipYes.Name = "rdo2ShipYes"
        Me.rdo2ShipYes.Size = New System.Drawing.Size(66, 17)
        Me.rdo2ShipYes.TabIndex = 0
        Me.rdo2ShipYes.TabStop = True
        Me.rdo2ShipYes.Text = "Included"
        Me.rdo2ShipYes.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(67, 251)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(341, 17)
        Me.lblErr.TabIndex = 17
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2ShipFrom
        '
        Me.lbl2ShipFrom.AutoSize = True
        Me.lbl2ShipFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2ShipFrom.Location = New System.Drawing.Point(44, 127)
        Me.lbl2ShipFrom.Name = "lbl2ShipFrom"
        Me.lbl2ShipFrom.Size = New System.Drawing.Size(30, 13)
        Me.lbl2ShipFrom.TabIndex = 18
        Me.lbl2ShipFrom.Text = "From"
        Me.lbl2ShipFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFromShip2
        '
        Me.lblFromShip2.AutoSize = True
        Me.lblFromShip2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFromShip2.Location = New System.Drawing.Point(282, 127)
        Me.lblFromShip2.Name = "lblFromShip2"
        Me.lblFromShip2.Size = New System.Drawing.Size(20, 13)
        Me.lblFromShip2.TabIndex = 19
        Me.lblFromShip2.Text = "To"
        Me.lblFromShip2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(28, 154)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Provider"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(256, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Provider"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt2ShipFrom
        '
        Me.txt2ShipFrom.Location = New System.Drawing.Point(80, 123)
        Me.txt2ShipFrom.Name = "txt2ShipFrom"
        Me.txt2ShipFrom.Size = New System.Drawing.Size(118, 20)
        Me.txt2ShipFrom.TabIndex = 1
        '
        'txtFromShip2
        '
        Me.txtFromShip2.Location = New System.Drawing.Point(308, 123)
        Me.txtFromShip2.Name = "txtFromShip2"
        Me.txtFromShip2.Size = New System.Drawing.Size(118, 20)
        Me.txtFromShip2.TabIndex = 5
        '
        'txt2ShipProv
        '
        Me.txt2ShipProv.Location = New System.Drawing.Point(80, 150)
        Me.txt2ShipProv.Name = "txt2ShipProv"
        Me.txt2ShipProv.Size = New System.Drawing.Size(118, 20)
        Me.txt2ShipProv.TabIndex = 2
        '
        'txtFromShipProv
        '
        Me.txtFromShipProv.Location = New System.Drawing.Point(308, 150)
        Me.txtFromShipProv.Name = "txtFromShipProv"
        Me.txtFromShipProv.Size = New System.Drawing.Size(118, 20)
        Me.txtFromShipProv.TabIndex = 6
        '
        'lblDepTime
        '
        Me.lblDepTime.AutoSize = True
        Me.lblDepTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDepTime.Location = New System.Drawing.Point(9, 180)
        Me.lblDepTime.Name = "lblDepTime"
        Me.lblDepTime.Size = New System.Drawing.Size(65, 13)
        Me.lblDepTime.TabIndex = 26
        Me.lblDepTime.Text = "Depart Time"
        Me.lblDepTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblArrTime
        '
        Me.lblArrTime.AutoSize = True
        Me.lblArrTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblArrTime.Location = New System.Drawing.Point(240, 180)
        Me.lblArrTime.Name = "lblArrTime"
        Me.lblArrTime.Size = New System.Drawing.Size(62, 13)
        Me.lblArrTime.TabIndex = 27
        Me.lblArrTime.Text = "Arrival Time"
        Me.lblArrTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDepTime
        '
        Me.dtpDepTime.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDepTime.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDepTime.CustomFormat = "hh:mm tt"
        Me.dtpDepTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime.Location = New System.Drawing.Point(80, 176)
        Me.dtpDepTime.Name = "dtpDepTime"
        Me.dtpDepTime.ShowUpDown = True
        Me.dtpDepTime.Size = New System.Drawing.Size(80, 20)
        Me.dtpDepTime.TabIndex = 3
        '
        'dtpArrTime
        '
        Me.dtpArrTime.BackColor = System.Drawing.Color.LightYellow
        Me.dtpArrTime.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpArrTime.CustomFormat = "hh:mm tt"
        Me.dtpArrTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime.Location = New System.Drawing.Point(310, 176)
        Me.dtpArrTime.Name = "dtpArrTime"
        Me.dtpArrTime.Size = New System.Drawing.Size(78, 20)
        Me.dtpArrTime.TabIndex = 7
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAmount.Location = New System.Drawing.Point(120, 218)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(78, 13)
        Me.lblAmount.TabIndex = 30
        Me.lblAmount.Text = "Transfers Total"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.LightYellow
        Me.txtAmount.Location = New System.Drawing.Point(221, 215)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(69, 20)
        Me.txtAmount.TabIndex = 8
        '
        'frmTransfers
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(457, 329)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.dtpArrTime)
        Me.Controls.Add(Me.dtpDepTime)
        Me.Controls.Add(Me.lblArrTime)
        Me.Controls.Add(Me.lblDepTime)
        Me.Controls.Add(Me.txtFromShipProv)
        Me.Controls.Add(Me.txt2ShipProv)
        Me.Controls.Add(Me.txtFromShip2)
        Me.Controls.Add(Me.txt2ShipFrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblFromShip2)
        Me.Controls.Add(Me.lbl2ShipFrom)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.gbOutTfrs)
        Me.Controls.Add(Me.gBxInTfrs)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTransfers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cruise Transfers"
        Me.gBxInTfrs.ResumeLayout(False)
        Me.gBxInTfrs.PerformLayout()
        Me.gbOutTfrs.ResumeLayout(False)
        Me.gbOutTfrs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents gBxInTfrs As System.Windows.Forms.GroupBox
    Friend WithEvents rdoFromShipNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFromShipYes As System.Windows.Forms.RadioButton
    Friend WithEvents gbOutTfrs As System.Windows.Forms.GroupBox
    Friend WithEvents rdo2ShipNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdo2ShipYes As System.Windows.Forms.RadioButton
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lbl2ShipFrom As System.Windows.Forms.Label
    Friend WithEvents lblFromShip2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt2ShipFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtFromShip2 As System.Windows.Forms.TextBox
    Friend WithEvents txt2ShipProv As System.Windows.Forms.TextBox
    Friend WithEvents txtFromShipProv As System.Windows.Forms.TextBox
    Friend WithEvents lblDepTime As System.Windows.Forms.Label
    Friend WithEvents lblArrTime As System.Windows.Forms.Label
    Friend WithEvents dtpDepTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
End Class
