<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreCruise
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreCruise))
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.dtpRet = New System.Windows.Forms.DateTimePicker()
        Me.dtpDep = New System.Windows.Forms.DateTimePicker()
        Me.lblRet = New System.Windows.Forms.Label()
        Me.lblDep = New System.Windows.Forms.Label()
        Me.rdoBtnAll = New System.Windows.Forms.RadioButton()
        Me.txtAmt = New System.Windows.Forms.TextBox()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.rboBtnPer = New System.Windows.Forms.RadioButton()
        Me.grpBoxPerAll = New System.Windows.Forms.GroupBox()
        Me.lblHotel = New System.Windows.Forms.Label()
        Me.txtBoxPrePkg = New System.Windows.Forms.TextBox()
        Me.gBxInTfrs = New System.Windows.Forms.GroupBox()
        Me.rdoAPHTLNot = New System.Windows.Forms.RadioButton()
        Me.rdoAPHTLIncl = New System.Windows.Forms.RadioButton()
        Me.gbOutTfrs = New System.Windows.Forms.GroupBox()
        Me.rdoHtlShpNot = New System.Windows.Forms.RadioButton()
        Me.rdoHtlShpIncl = New System.Windows.Forms.RadioButton()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.grpBoxPerAll.SuspendLayout()
        Me.gBxInTfrs.SuspendLayout()
        Me.gbOutTfrs.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(142, 217)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(240, 217)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(325, 12)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 1
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(121, 12)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(96, 20)
        Me.dtpDep.TabIndex = 0
        '
        'lblRet
        '
        Me.lblRet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRet.Location = New System.Drawing.Point(247, 9)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(72, 23)
        Me.lblRet.TabIndex = 11
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDep
        '
        Me.lblDep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDep.Location = New System.Drawing.Point(25, 9)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(72, 23)
        Me.lblDep.TabIndex = 8
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdoBtnAll
        '
        Me.rdoBtnAll.AutoSize = True
        Me.rdoBtnAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoBtnAll.Location = New System.Drawing.Point(30, 35)
        Me.rdoBtnAll.Name = "rdoBtnAll"
        Me.rdoBtnAll.Size = New System.Drawing.Size(54, 17)
        Me.rdoBtnAll.TabIndex = 1
        Me.rdoBtnAll.TabStop = True
        Me.rdoBtnAll.Text = "For All"
        Me.rdoBtnAll.UseVisualStyleBackColor = True
        '
        'txtAmt
        '
        Me.txtAmt.Location = New System.Drawing.Point(229, 154)
        Me.txtAmt.MaxLength = 12
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(82, 20)
        Me.txtAmt.TabIndex = 3
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCost.Location = New System.Drawing.Point(224, 136)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(95, 15)
        Me.lblCost.TabIndex = 12
        Me.lblCost.Text = "Cost of Package"
        '
        'rboBtnPer
        '
        Me.rboBtnPer.AutoSize = True
        Me.rboBtnPer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rboBtnPer.Location = New System.Drawing.Point(7, 12)
        Me.rboBtnPer.Name = "rboBtnPer"
        Me.rboBtnPer.Size = New System.Drawing.Size(77, 17)
        Me.rboBtnPer.TabIndex = 0
        Me.rboBtnPer.TabStop = True
        Me.rboBtnPer.Text = "Per Person"
        Me.rboBtnPer.UseVisualStyleBackColor = True
        '
        'grpBoxPerAll
        '
        Me.grpBoxPerAll.Controls.Add(Me.rdoBtnAll)
        Me.grpBoxPerAll.Controls.Add(Me.rboBtnPer)
        Me.grpBoxPerAll.Location = New System.Drawing.Point(101, 136)
        Me.grpBoxPerAll.Name = "grpBoxPerAll"
        Me.grpBoxPerAll.Size = New System.Drawing.Size(94, 58)
        Me.grpBoxPerAll.TabIndex = 13
        Me.grpBoxPerAll.TabStop = False
        '
        'lblHotel
        '
        Me.lblHotel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHotel.Location = New System.Drawing.Point(12, 35)
        Me.lblHotel.Name = "lblHotel"
        Me.lblHotel.Size = New System.Drawing.Size(124, 23)
        Me.lblHotel.TabIndex = 15
        Me.lblHotel.Text = "Hotel or Package Name"
        Me.lblHotel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBoxPrePkg
        '
        Me.txtBoxPrePkg.Location = New System.Drawing.Point(151, 38)
        Me.txtBoxPrePkg.MaxLength = 12
        Me.txtBoxPrePkg.Name = "txtBoxPrePkg"
        Me.txtBoxPrePkg.Size = New System.Drawing.Size(278, 20)
        Me.txtBoxPrePkg.TabIndex = 2
        '
        'gBxInTfrs
        '
        Me.gBxInTfrs.Controls.Add(Me.rdoAPHTLNot)
        Me.gBxInTfrs.Controls.Add(Me.rdoAPHTLIncl)
        Me.gBxInTfrs.Location = New System.Drawing.Point(38, 64)
        Me.gBxInTfrs.Name = "gBxInTfrs"
        Me.gBxInTfrs.Size = New System.Drawing.Size(157, 66)
        Me.gBxInTfrs.TabIndex = 14
        Me.gBxInTfrs.TabStop = False
        Me.gBxInTfrs.Text = "Airport to Hotel Transfers"
        '
        'rdoAPHTLNot
        '
        Me.rdoAPHTLNot.AutoSize = True
        Me.rdoAPHTLNot.Location = New System.Drawing.Point(33, 42)
        Me.rdoAPHTLNot.Name = "rdoAPHTLNot"
        Me.rdoAPHTLNot.Size = New System.Drawing.Size(86, 17)
        Me.rdoAPHTLNot.TabIndex = 1
        Me.rdoAPHTLNot.TabStop = True
        Me.rdoAPHTLNot.Text = "Not Included"
        Me.rdoAPHTLNot.UseVisualStyleBackColor = True
        '
        'rdoAPHTLIncl
        '
        Me.rdoAPHTLIncl.AutoSize = True
        Me.rdoAPHTLIncl.Location = New System.Drawing.Point(33, 19)
        Me.rdoAPHTLIncl.Name = "rdoAPHTLIncl"
        Me.rdoAPHTLIncl.Size = New System.Drawing.Size(66, 17)
        Me.rdoAPHTLIncl.TabIndex = 0
        Me.rdoAPHTLIncl.TabStop = True
        Me.rdoAPHTLIncl.Text = "Included"
        Me.rdoAPHTLIncl.UseVisualStyleBackColor = True
        '
        'gbOutTfrs
        '
        Me.gbOutTfrs.Controls.Add(Me.rdoHtlShpNot)
        Me.gbOutTfrs.Controls.Add(Me.rdoHtlShpIncl)
        Me.gbOutTfrs.Location = New System.Drawing.Point(264, 64)
        Me.gbOutTfrs.Name = "gbOutTfrs"
        Me.gbOutTfrs.Size = New System.Drawing.Size(157, 66)
        Me.gbOutTfrs.TabIndex = 15
        Me.gbOutTfrs.TabStop = False
        Me.gbOutTfrs.Text = "Hotel to Ship Transfers"
        '
        'rdoHtlShpNot
        '
        Me.rdoHtlShpNot.AutoSize = True
        Me.rdoHtlShpNot.Location = New System.Drawing.Point(28, 42)
        Me.rdoHtlShpNot.Name = "rdoHtlShpNot"
        Me.rdoHtlShpNot.Size = New System.Drawing.Size(86, 17)
        Me.rdoHtlShpNot.TabIndex = 1
        Me.rdoHtlShpNot.TabStop = True
        Me.rdoHtlShpNot.Text = "Not Included"
        Me.rdoHtlShpNot.UseVisualStyleBackColor = True
        '
        'rdoHtlShpIncl
        '
        Me.rdoHtlShpIncl.AutoSize = True
        Me.rdoHtlShpIncl.Location = New System.Drawing.Point(28, 19)
        Me.rdoHtlShpIncl.Name = "rdoHtlShpIncl"
        Me.rdoHtlShpIncl.Size = New System.Drawing.Size(66, 17)
        Me.rdoHtlShpIncl.TabIndex = 0
        Me.rdoHtlShpIncl.TabStop = True
        Me.rdoHtlShpIncl.Text = "Included"
        Me.rdoHtlShpIncl.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(37, 243)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(341, 23)
        Me.lblErr.TabIndex = 17
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPreCruise
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(457, 275)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.gbOutTfrs)
        Me.Controls.Add(Me.gBxInTfrs)
        Me.Controls.Add(Me.txtBoxPrePkg)
        Me.Controls.Add(Me.lblHotel)
        Me.Controls.Add(Me.txtAmt)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.grpBoxPerAll)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPreCruise"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pre Cruise Package"
        Me.grpBoxPerAll.ResumeLayout(False)
        Me.grpBoxPerAll.PerformLayout()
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
    Friend WithEvents rdoBtnAll As System.Windows.Forms.RadioButton
    Friend WithEvents txtAmt As System.Windows.Forms.TextBox
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents rboBtnPer As System.Windows.Forms.RadioButton
    Friend WithEvents grpBoxPerAll As System.Windows.Forms.GroupBox
    Friend WithEvents gBxInTfrs As System.Windows.Forms.GroupBox
    Friend WithEvents rdoAPHTLNot As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAPHTLIncl As System.Windows.Forms.RadioButton
    Friend WithEvents lblHotel As System.Windows.Forms.Label
    Friend WithEvents txtBoxPrePkg As System.Windows.Forms.TextBox
    Friend WithEvents gbOutTfrs As System.Windows.Forms.GroupBox
    Friend WithEvents rdoHtlShpNot As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHtlShpIncl As System.Windows.Forms.RadioButton
    Friend WithEvents lblErr As System.Windows.Forms.Label
End Class
