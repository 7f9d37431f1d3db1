<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConvertXML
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
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnTour As System.Windows.Forms.Button
    Friend WithEvents btnCruise As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnShip As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblInfo1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConvertXML))
        Me.lblInfo1 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.btnTour = New System.Windows.Forms.Button()
        Me.btnCruise = New System.Windows.Forms.Button()
        Me.btnShip = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblInfo1
        '
        Me.lblInfo1.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.lblInfo1, "lblInfo1")
        Me.lblInfo1.Name = "lblInfo1"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        '
        'btnFinish
        '
        resources.ApplyResources(Me.btnFinish, "btnFinish")
        Me.btnFinish.Name = "btnFinish"
        '
        'btnTour
        '
        resources.ApplyResources(Me.btnTour, "btnTour")
        Me.btnTour.Name = "btnTour"
        Me.btnTour.UseVisualStyleBackColor = True
        '
        'btnCruise
        '
        resources.ApplyResources(Me.btnCruise, "btnCruise")
        Me.btnCruise.Name = "btnCruise"
        Me.btnCruise.UseVisualStyleBackColor = True
        '
        'btnShip
        '
        resources.ApplyResources(Me.btnShip, "btnShip")
        Me.btnShip.Name = "btnShip"
        Me.btnShip.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        resources.ApplyResources(Me.btnExit, "btnExit")
        Me.btnExit.Name = "btnExit"
        '
        'frmConvertXML
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnShip)
        Me.Controls.Add(Me.btnCruise)
        Me.Controls.Add(Me.btnTour)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblInfo1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Name = "frmConvertXML"
        Me.ResumeLayout(False)

    End Sub

End Class
