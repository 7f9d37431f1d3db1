<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorAdd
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblVenCode As System.Windows.Forms.Label
    Friend WithEvents lblVenName As System.Windows.Forms.Label
    Friend WithEvents txtVenCode As System.Windows.Forms.TextBox
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendorAdd))
        Me.lblVenCode = New System.Windows.Forms.Label()
        Me.lblVenName = New System.Windows.Forms.Label()
        Me.txtVenCode = New System.Windows.Forms.TextBox()
        Me.txtVenName = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.lblInsert = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblVenCode
        '
        resources.ApplyResources(Me.lblVenCode, "lblVenCode")
        Me.lblVenCode.Name = "lblVenCode"
        '
        'lblVenName
        '
        resources.ApplyResources(Me.lblVenName, "lblVenName")
        Me.lblVenName.Name = "lblVenName"
        '
        'txtVenCode
        '
        Me.txtVenCode.BackColor = System.Drawing.Color.LightYellow
        Me.txtVenCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtVenCode, "txtVenCode")
        Me.txtVenCode.Name = "txtVenCode"
        Me.txtVenCode.Tag = "`"
        '
        'txtVenName
        '
        Me.txtVenName.BackColor = System.Drawing.Color.LightYellow
        Me.txtVenName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtVenName, "txtVenName")
        Me.txtVenName.Name = "txtVenName"
        '
        'btnAdd
        '
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.Name = "btnAdd"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        '
        'btnFinish
        '
        resources.ApplyResources(Me.btnFinish, "btnFinish")
        Me.btnFinish.Name = "btnFinish"
        '
        'btnConvert
        '
        resources.ApplyResources(Me.btnConvert, "btnConvert")
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'btnSettings
        '
        resources.ApplyResources(Me.btnSettings, "btnSettings")
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'lblInsert
        '
        resources.ApplyResources(Me.lblInsert, "lblInsert")
        Me.lblInsert.Name = "lblInsert"
        '
        'frmVendorAdd
        '
        Me.AcceptButton = Me.btnAdd
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.lblInsert)
        Me.Controls.Add(Me.btnSettings)
        Me.Controls.Add(Me.btnConvert)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtVenName)
        Me.Controls.Add(Me.txtVenCode)
        Me.Controls.Add(Me.lblVenName)
        Me.Controls.Add(Me.lblVenCode)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Name = "frmVendorAdd"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents lblInsert As System.Windows.Forms.Label
    Friend WithEvents btnSettings As System.Windows.Forms.Button
End Class
