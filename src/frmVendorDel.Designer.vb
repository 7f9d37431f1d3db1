Partial Class frmVendorDel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVendorDel))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnFinish = New System.Windows.Forms.Button
        Me.btnMu = New System.Windows.Forms.Button
        Me.btnMd = New System.Windows.Forms.Button
        Me.btnMT = New System.Windows.Forms.Button
        Me.btnMB = New System.Windows.Forms.Button
        Me.btnGoLine = New System.Windows.Forms.Button
        Me.txtGoLine = New System.Windows.Forms.TextBox
        Me.btnRedisplay = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.lblType = New System.Windows.Forms.Label
        Me.lbLines = New System.Windows.Forms.ListBox
        Me.lblErr = New System.Windows.Forms.Label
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
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Name = "btnDelete"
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
        resources.ApplyResources(Me.lblErr, "lblErr")
        Me.lblErr.Name = "lblErr"
        '
        'frmVendorDel
        '
        Me.AcceptButton = Me.btnGoLine
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lbLines)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.btnDelete)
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
        Me.Name = "frmVendorDel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnMu As System.Windows.Forms.Button
    Friend WithEvents btnMd As System.Windows.Forms.Button
    Friend WithEvents btnMT As System.Windows.Forms.Button
    Friend WithEvents btnMB As System.Windows.Forms.Button
    Friend WithEvents btnGoLine As System.Windows.Forms.Button
    Friend WithEvents txtGoLine As System.Windows.Forms.TextBox
    Friend WithEvents btnRedisplay As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lbLines As System.Windows.Forms.ListBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
End Class
