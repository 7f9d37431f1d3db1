<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorMod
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendorMod))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.btnMu = New System.Windows.Forms.Button()
        Me.btnMd = New System.Windows.Forms.Button()
        Me.btnMT = New System.Windows.Forms.Button()
        Me.btnMB = New System.Windows.Forms.Button()
        Me.btnGoLine = New System.Windows.Forms.Button()
        Me.txtGoLine = New System.Windows.Forms.TextBox()
        Me.btnRedisplay = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lbLines = New System.Windows.Forms.ListBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.txtVenName = New System.Windows.Forms.TextBox()
        Me.txtVenCode = New System.Windows.Forms.TextBox()
        Me.lblVenName = New System.Windows.Forms.Label()
        Me.lblVenCode = New System.Windows.Forms.Label()
        Me.btnFixSpace = New System.Windows.Forms.Button()
        Me.txtFixFrom = New System.Windows.Forms.TextBox()
        Me.txtFixto = New System.Windows.Forms.TextBox()
        Me.lbTo = New System.Windows.Forms.Label()
        Me.grpFix = New System.Windows.Forms.GroupBox()
        Me.grpFix.SuspendLayout()
        Me.SuspendLayout()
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
        'btnMu
        '
        resources.ApplyResources(Me.btnMu, "btnMu")
        Me.btnMu.Name = "btnMu"
        '
        'btnMd
        '
        resources.ApplyResources(Me.btnMd, "btnMd")
        Me.btnMd.Name = "btnMd"
        '
        'btnMT
        '
        resources.ApplyResources(Me.btnMT, "btnMT")
        Me.btnMT.Name = "btnMT"
        '
        'btnMB
        '
        resources.ApplyResources(Me.btnMB, "btnMB")
        Me.btnMB.Name = "btnMB"
        '
        'btnGoLine
        '
        resources.ApplyResources(Me.btnGoLine, "btnGoLine")
        Me.btnGoLine.Name = "btnGoLine"
        '
        'txtGoLine
        '
        resources.ApplyResources(Me.txtGoLine, "txtGoLine")
        Me.txtGoLine.Name = "txtGoLine"
        '
        'btnRedisplay
        '
        resources.ApplyResources(Me.btnRedisplay, "btnRedisplay")
        Me.btnRedisplay.Name = "btnRedisplay"
        '
        'btnModify
        '
        resources.ApplyResources(Me.btnModify, "btnModify")
        Me.btnModify.Name = "btnModify"
        '
        'lblType
        '
        resources.ApplyResources(Me.lblType, "lblType")
        Me.lblType.Name = "lblType"
        '
        'lbLines
        '
        Me.lbLines.BackColor = System.Drawing.Color.Lavender
        resources.ApplyResources(Me.lbLines, "lbLines")
        Me.lbLines.ForeColor = System.Drawing.Color.DarkBlue
        Me.lbLines.FormattingEnabled = True
        Me.lbLines.Name = "lbLines"
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblErr, "lblErr")
        Me.lblErr.Name = "lblErr"
        '
        'txtVenName
        '
        Me.txtVenName.BackColor = System.Drawing.SystemColors.Window
        Me.txtVenName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtVenName, "txtVenName")
        Me.txtVenName.Name = "txtVenName"
        '
        'txtVenCode
        '
        Me.txtVenCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtVenCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtVenCode, "txtVenCode")
        Me.txtVenCode.Name = "txtVenCode"
        Me.txtVenCode.Tag = "`"
        '
        'lblVenName
        '
        resources.ApplyResources(Me.lblVenName, "lblVenName")
        Me.lblVenName.Name = "lblVenName"
        '
        'lblVenCode
        '
        resources.ApplyResources(Me.lblVenCode, "lblVenCode")
        Me.lblVenCode.Name = "lblVenCode"
        '
        'btnFixSpace
        '
        resources.ApplyResources(Me.btnFixSpace, "btnFixSpace")
        Me.btnFixSpace.Name = "btnFixSpace"
        '
        'txtFixFrom
        '
        resources.ApplyResources(Me.txtFixFrom, "txtFixFrom")
        Me.txtFixFrom.Name = "txtFixFrom"
        '
        'txtFixto
        '
        resources.ApplyResources(Me.txtFixto, "txtFixto")
        Me.txtFixto.Name = "txtFixto"
        '
        'lbTo
        '
        resources.ApplyResources(Me.lbTo, "lbTo")
        Me.lbTo.Name = "lbTo"
        '
        'grpFix
        '
        Me.grpFix.Controls.Add(Me.btnFixSpace)
        Me.grpFix.Controls.Add(Me.lbTo)
        Me.grpFix.Controls.Add(Me.txtFixFrom)
        Me.grpFix.Controls.Add(Me.txtFixto)
        resources.ApplyResources(Me.grpFix, "grpFix")
        Me.grpFix.Name = "grpFix"
        Me.grpFix.TabStop = False
        '
        'frmVendorMod
        '
        Me.AcceptButton = Me.btnGoLine
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.grpFix)
        Me.Controls.Add(Me.txtVenName)
        Me.Controls.Add(Me.txtVenCode)
        Me.Controls.Add(Me.lblVenName)
        Me.Controls.Add(Me.lblVenCode)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lbLines)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.btnModify)
        Me.Controls.Add(Me.btnRedisplay)
        Me.Controls.Add(Me.txtGoLine)
        Me.Controls.Add(Me.btnGoLine)
        Me.Controls.Add(Me.btnMB)
        Me.Controls.Add(Me.btnMT)
        Me.Controls.Add(Me.btnMd)
        Me.Controls.Add(Me.btnMu)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnCancel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Name = "frmVendorMod"
        Me.grpFix.ResumeLayout(False)
        Me.grpFix.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnMu As System.Windows.Forms.Button
    Friend WithEvents btnMd As System.Windows.Forms.Button
    Friend WithEvents btnMT As System.Windows.Forms.Button
    Friend WithEvents btnMB As System.Windows.Forms.Button
    Friend WithEvents btnGoLine As System.Windows.Forms.Button
    Friend WithEvents txtGoLine As System.Windows.Forms.TextBox
    Friend WithEvents btnRedisplay As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lbLines As System.Windows.Forms.ListBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtVenName As System.Windows.Forms.TextBox
    Friend WithEvents txtVenCode As System.Windows.Forms.TextBox
    Friend WithEvents lblVenName As System.Windows.Forms.Label
    Friend WithEvents lblVenCode As System.Windows.Forms.Label
    Friend WithEvents btnFixSpace As System.Windows.Forms.Button
    Friend WithEvents txtFixFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtFixto As System.Windows.Forms.TextBox
    Friend WithEvents lbTo As System.Windows.Forms.Label
    Friend WithEvents grpFix As System.Windows.Forms.GroupBox
End Class
