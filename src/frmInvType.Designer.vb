<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvType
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
    Friend WithEvents btnDep As System.Windows.Forms.Button
    Friend WithEvents btnAddDep As System.Windows.Forms.Button
    Friend WithEvents btnFull As System.Windows.Forms.Button
    Friend WithEvents btnFinal As System.Windows.Forms.Button
    Friend WithEvents lblMSType As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvType))
        Me.btnDep = New System.Windows.Forms.Button
        Me.btnAddDep = New System.Windows.Forms.Button
        Me.btnFull = New System.Windows.Forms.Button
        Me.btnFinal = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.lblMSType = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnDep
        '
        Me.btnDep.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnDep.Location = New System.Drawing.Point(53, 12)
        Me.btnDep.Name = "btnDep"
        Me.btnDep.Size = New System.Drawing.Size(88, 23)
        Me.btnDep.TabIndex = 1
        Me.btnDep.Text = "&Deposit"
        '
        'btnAddDep
        '
        Me.btnAddDep.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAddDep.Location = New System.Drawing.Point(53, 78)
        Me.btnAddDep.Name = "btnAddDep"
        Me.btnAddDep.Size = New System.Drawing.Size(88, 23)
        Me.btnAddDep.TabIndex = 3
        Me.btnAddDep.Text = "&Addl Deposit"
        '
        'btnFull
        '
        Me.btnFull.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnFull.Location = New System.Drawing.Point(53, 45)
        Me.btnFull.Name = "btnFull"
        Me.btnFull.Size = New System.Drawing.Size(88, 23)
        Me.btnFull.TabIndex = 2
        Me.btnFull.Text = "&Full"
        '
        'btnFinal
        '
        Me.btnFinal.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnFinal.Location = New System.Drawing.Point(53, 111)
        Me.btnFinal.Name = "btnFinal"
        Me.btnFinal.Size = New System.Drawing.Size(88, 23)
        Me.btnFinal.TabIndex = 4
        Me.btnFinal.Text = "F&inal"
        '
        'btnBack
        '
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(53, 144)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(88, 23)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "&Previous"
        '
        'lblMSType
        '
        Me.lblMSType.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.lblMSType.Location = New System.Drawing.Point(65, 170)
        Me.lblMSType.Name = "lblMSType"
        Me.lblMSType.Size = New System.Drawing.Size(65, 22)
        Me.lblMSType.TabIndex = 0
        Me.lblMSType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmInvType
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(195, 209)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblMSType)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnFinal)
        Me.Controls.Add(Me.btnFull)
        Me.Controls.Add(Me.btnAddDep)
        Me.Controls.Add(Me.btnDep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvType"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice Type"
        Me.ResumeLayout(False)

    End Sub

End Class
