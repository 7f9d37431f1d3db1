<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrevInvInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDep As System.Windows.Forms.Label
    Friend WithEvents lblRet As System.Windows.Forms.Label
    Friend WithEvents lblNumPax As System.Windows.Forms.Label
    Friend WithEvents lblVencode As System.Windows.Forms.Label
    Friend WithEvents lblCfm As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents dtpDep As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpRet As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtNumPax As System.Windows.Forms.TextBox
    Friend WithEvents txtConf As System.Windows.Forms.TextBox
    Friend WithEvents lblInvType As System.Windows.Forms.Label
    Friend WithEvents lblITVar As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtVenCode As System.Windows.Forms.TextBox
    Friend WithEvents lblSegCity As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrevInvInfo))
        Me.lblDep = New System.Windows.Forms.Label
        Me.lblRet = New System.Windows.Forms.Label
        Me.lblNumPax = New System.Windows.Forms.Label
        Me.lblVencode = New System.Windows.Forms.Label
        Me.lblCfm = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.dtpDep = New System.Windows.Forms.DateTimePicker
        Me.dtpRet = New System.Windows.Forms.DateTimePicker
        Me.txtNumPax = New System.Windows.Forms.TextBox
        Me.txtConf = New System.Windows.Forms.TextBox
        Me.lblInvType = New System.Windows.Forms.Label
        Me.lblITVar = New System.Windows.Forms.Label
        Me.lblErr = New System.Windows.Forms.Label
        Me.txtVenCode = New System.Windows.Forms.TextBox
        Me.lblSegCity = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblDep
        '
        Me.lblDep.AutoSize = True
        Me.lblDep.CausesValidation = False
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(12, 31)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(65, 13)
        Me.lblDep.TabIndex = 10
        Me.lblDep.Text = "Depart Date"
        Me.lblDep.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRet
        '
        Me.lblRet.AutoSize = True
        Me.lblRet.CausesValidation = False
        Me.lblRet.ForeColor = System.Drawing.Color.Red
        Me.lblRet.Location = New System.Drawing.Point(212, 32)
        Me.lblRet.Name = "lblRet"
        Me.lblRet.Size = New System.Drawing.Size(65, 13)
        Me.lblRet.TabIndex = 11
        Me.lblRet.Text = "Return Date"
        Me.lblRet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumPax
        '
        Me.lblNumPax.AutoSize = True
        Me.lblNumPax.CausesValidation = False
        Me.lblNumPax.ForeColor = System.Drawing.Color.Red
        Me.lblNumPax.Location = New System.Drawing.Point(234, 58)
        Me.lblNumPax.Name = "lblNumPax"
        Me.lblNumPax.Size = New System.Drawing.Size(43, 13)
        Me.lblNumPax.TabIndex = 13
        Me.lblNumPax.Text = "# Psgrs"
        Me.lblNumPax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVencode
        '
        Me.lblVencode.AutoSize = True
        Me.lblVencode.CausesValidation = False
        Me.lblVencode.ForeColor = System.Drawing.Color.Red
        Me.lblVencode.Location = New System.Drawing.Point(8, 58)
        Me.lblVencode.Name = "lblVencode"
        Me.lblVencode.Size = New System.Drawing.Size(69, 13)
        Me.lblVencode.TabIndex = 12
        Me.lblVencode.Text = "Vendor Code"
        Me.lblVencode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCfm
        '
        Me.lblCfm.AutoSize = True
        Me.lblCfm.CausesValidation = False
        Me.lblCfm.ForeColor = System.Drawing.Color.Red
        Me.lblCfm.Location = New System.Drawing.Point(38, 93)
        Me.lblCfm.Name = "lblCfm"
        Me.lblCfm.Size = New System.Drawing.Size(39, 13)
        Me.lblCfm.TabIndex = 14
        Me.lblCfm.Tag = "v"
        Me.lblCfm.Text = "Conf #"
        Me.lblCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(210, 144)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "&Next"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(114, 144)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 7
        Me.btnBack.Text = "&Previous"
        '
        'dtpDep
        '
        Me.dtpDep.BackColor = System.Drawing.Color.LightYellow
        Me.dtpDep.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpDep.CustomFormat = "MM/dd/yy"
        Me.dtpDep.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDep.Location = New System.Drawing.Point(93, 27)
        Me.dtpDep.Name = "dtpDep"
        Me.dtpDep.Size = New System.Drawing.Size(96, 20)
        Me.dtpDep.TabIndex = 0
        '
        'dtpRet
        '
        Me.dtpRet.BackColor = System.Drawing.Color.LightYellow
        Me.dtpRet.CalendarMonthBackground = System.Drawing.Color.LightYellow
        Me.dtpRet.CustomFormat = "MM/dd/yy"
        Me.dtpRet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRet.Location = New System.Drawing.Point(283, 27)
        Me.dtpRet.Name = "dtpRet"
        Me.dtpRet.Size = New System.Drawing.Size(96, 20)
        Me.dtpRet.TabIndex = 1
        '
        'txtNumPax
        '
        Me.txtNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.txtNumPax.Location = New System.Drawing.Point(283, 57)
        Me.txtNumPax.MaxLength = 2
        Me.txtNumPax.Name = "txtNumPax"
        Me.txtNumPax.Size = New System.Drawing.Size(24, 20)
        Me.txtNumPax.TabIndex = 3
        '
        'txtConf
        '
        Me.txtConf.BackColor = System.Drawing.Color.LightYellow
        Me.txtConf.Location = New System.Drawing.Point(93, 89)
        Me.txtConf.MaxLength = 30
        Me.txtConf.Name = "txtConf"
        Me.txtConf.Size = New System.Drawing.Size(98, 20)
        Me.txtConf.TabIndex = 4
        '
        'lblInvType
        '
        Me.lblInvType.CausesValidation = False
        Me.lblInvType.Location = New System.Drawing.Point(12, 8)
        Me.lblInvType.Name = "lblInvType"
        Me.lblInvType.Size = New System.Drawing.Size(72, 23)
        Me.lblInvType.TabIndex = 7
        Me.lblInvType.Text = "Invoice Type"
        '
        'lblITVar
        '
        Me.lblITVar.CausesValidation = False
        Me.lblITVar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblITVar.Location = New System.Drawing.Point(92, 9)
        Me.lblITVar.Name = "lblITVar"
        Me.lblITVar.Size = New System.Drawing.Size(120, 20)
        Me.lblITVar.TabIndex = 8
        '
        'lblErr
        '
        Me.lblErr.CausesValidation = False
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(69, 124)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(259, 17)
        Me.lblErr.TabIndex = 9
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVenCode
        '
        Me.txtVenCode.BackColor = System.Drawing.Color.LightYellow
        Me.txtVenCode.Location = New System.Drawing.Point(93, 56)
        Me.txtVenCode.MaxLength = 10
        Me.txtVenCode.Name = "txtVenCode"
        Me.txtVenCode.Size = New System.Drawing.Size(119, 20)
        Me.txtVenCode.TabIndex = 2
        '
        'lblSegCity
        '
        Me.lblSegCity.AutoSize = True
        Me.lblSegCity.CausesValidation = False
        Me.lblSegCity.ForeColor = System.Drawing.Color.Red
        Me.lblSegCity.Location = New System.Drawing.Point(225, 90)
        Me.lblSegCity.Name = "lblSegCity"
        Me.lblSegCity.Size = New System.Drawing.Size(52, 13)
        Me.lblSegCity.TabIndex = 15
        Me.lblSegCity.Tag = ""
        Me.lblSegCity.Text = "City Code"
        Me.lblSegCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtCity.Location = New System.Drawing.Point(283, 88)
        Me.txtCity.MaxLength = 3
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(45, 20)
        Me.txtCity.TabIndex = 5
        '
        'frmPrevInvInfo
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(403, 185)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblSegCity)
        Me.Controls.Add(Me.txtVenCode)
        Me.Controls.Add(Me.dtpDep)
        Me.Controls.Add(Me.dtpRet)
        Me.Controls.Add(Me.txtNumPax)
        Me.Controls.Add(Me.txtConf)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblITVar)
        Me.Controls.Add(Me.lblInvType)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblCfm)
        Me.Controls.Add(Me.lblVencode)
        Me.Controls.Add(Me.lblNumPax)
        Me.Controls.Add(Me.lblRet)
        Me.Controls.Add(Me.lblDep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPrevInvInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Previously Invoiced Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
