<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTest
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

    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lstElements As System.Windows.Forms.ListBox
    Friend WithEvents btnGetItin As System.Windows.Forms.Button
    Friend WithEvents toolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblVC As System.Windows.Forms.Label
    Friend WithEvents txtValCar As System.Windows.Forms.TextBox
    Friend WithEvents btnValCar As System.Windows.Forms.Button
    Friend WithEvents btnGetSeg As System.Windows.Forms.Button
    Friend WithEvents txtElement As System.Windows.Forms.TextBox
    Friend WithEvents lblDest As System.Windows.Forms.Label
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents btnDest As System.Windows.Forms.Button
    Friend WithEvents btnGetPnr As System.Windows.Forms.Button
    Friend WithEvents btnDecode As System.Windows.Forms.Button
    Friend WithEvents btGetProf As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.toolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnGetItin = New System.Windows.Forms.Button
        Me.btnGetPnr = New System.Windows.Forms.Button
        Me.lstElements = New System.Windows.Forms.ListBox
        Me.btGetProf = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.lblVC = New System.Windows.Forms.Label
        Me.txtValCar = New System.Windows.Forms.TextBox
        Me.btnValCar = New System.Windows.Forms.Button
        Me.btnGetSeg = New System.Windows.Forms.Button
        Me.txtElement = New System.Windows.Forms.TextBox
        Me.lblDest = New System.Windows.Forms.Label
        Me.txtDest = New System.Windows.Forms.TextBox
        Me.btnDest = New System.Windows.Forms.Button
        Me.btnDecode = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'toolTip1
        '
        Me.toolTip1.AutoPopDelay = 5000
        Me.toolTip1.InitialDelay = 1000
        Me.toolTip1.ReshowDelay = 500
        Me.toolTip1.ShowAlways = True
        '
        'btnGetItin
        '
        Me.btnGetItin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGetItin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGetItin.Location = New System.Drawing.Point(104, 16)
        Me.btnGetItin.Name = "btnGetItin"
        Me.btnGetItin.Size = New System.Drawing.Size(80, 32)
        Me.btnGetItin.TabIndex = 4
        Me.btnGetItin.Tag = ""
        Me.btnGetItin.Text = "&Get Itin"
        Me.toolTip1.SetToolTip(Me.btnGetItin, "Get Itin Info")
        '
        'btnGetPnr
        '
        Me.btnGetPnr.Location = New System.Drawing.Point(8, 16)
        Me.btnGetPnr.Name = "btnGetPnr"
        Me.btnGetPnr.Size = New System.Drawing.Size(80, 32)
        Me.btnGetPnr.TabIndex = 1
        Me.btnGetPnr.Text = "Get &PNR"
        Me.toolTip1.SetToolTip(Me.btnGetPnr, "Get Remark Info")
        '
        'lstElements
        '
        Me.lstElements.HorizontalScrollbar = True
        Me.lstElements.Location = New System.Drawing.Point(8, 64)
        Me.lstElements.Name = "lstElements"
        Me.lstElements.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstElements.Size = New System.Drawing.Size(683, 277)
        Me.lstElements.TabIndex = 5
        Me.toolTip1.SetToolTip(Me.lstElements, "Items")
        '
        'btGetProf
        '
        Me.btGetProf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btGetProf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btGetProf.Location = New System.Drawing.Point(480, 12)
        Me.btGetProf.Name = "btGetProf"
        Me.btGetProf.Size = New System.Drawing.Size(80, 32)
        Me.btGetProf.TabIndex = 16
        Me.btGetProf.Tag = ""
        Me.btGetProf.Text = "&Get Prof"
        Me.toolTip1.SetToolTip(Me.btGetProf, "Get Itin Info")
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(352, 368)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 32)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(200, 16)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(88, 32)
        Me.btnClear.TabIndex = 6
        Me.btnClear.Text = "&Clear Form"
        '
        'lblVC
        '
        Me.lblVC.Location = New System.Drawing.Point(16, 360)
        Me.lblVC.Name = "lblVC"
        Me.lblVC.Size = New System.Drawing.Size(100, 16)
        Me.lblVC.TabIndex = 7
        Me.lblVC.Text = "Validating Carrier"
        Me.lblVC.Visible = False
        '
        'txtValCar
        '
        Me.txtValCar.Location = New System.Drawing.Point(128, 360)
        Me.txtValCar.Name = "txtValCar"
        Me.txtValCar.Size = New System.Drawing.Size(32, 20)
        Me.txtValCar.TabIndex = 8
        Me.txtValCar.Visible = False
        '
        'btnValCar
        '
        Me.btnValCar.Location = New System.Drawing.Point(176, 360)
        Me.btnValCar.Name = "btnValCar"
        Me.btnValCar.Size = New System.Drawing.Size(75, 23)
        Me.btnValCar.TabIndex = 9
        Me.btnValCar.Text = "&Continue"
        Me.btnValCar.Visible = False
        '
        'btnGetSeg
        '
        Me.btnGetSeg.Location = New System.Drawing.Point(312, 16)
        Me.btnGetSeg.Name = "btnGetSeg"
        Me.btnGetSeg.Size = New System.Drawing.Size(88, 32)
        Me.btnGetSeg.TabIndex = 10
        Me.btnGetSeg.Text = "Get &Seg"
        '
        'txtElement
        '
        Me.txtElement.Location = New System.Drawing.Point(408, 24)
        Me.txtElement.Name = "txtElement"
        Me.txtElement.Size = New System.Drawing.Size(48, 20)
        Me.txtElement.TabIndex = 11
        '
        'lblDest
        '
        Me.lblDest.Location = New System.Drawing.Point(16, 360)
        Me.lblDest.Name = "lblDest"
        Me.lblDest.Size = New System.Drawing.Size(100, 16)
        Me.lblDest.TabIndex = 12
        Me.lblDest.Text = "Destination"
        Me.lblDest.Visible = False
        '
        'txtDest
        '
        Me.txtDest.Location = New System.Drawing.Point(128, 360)
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(32, 20)
        Me.txtDest.TabIndex = 13
        Me.txtDest.Visible = False
        '
        'btnDest
        '
        Me.btnDest.Location = New System.Drawing.Point(176, 360)
        Me.btnDest.Name = "btnDest"
        Me.btnDest.Size = New System.Drawing.Size(75, 23)
        Me.btnDest.TabIndex = 14
        Me.btnDest.Text = "&Continue"
        Me.btnDest.Visible = False
        '
        'btnDecode
        '
        Me.btnDecode.Location = New System.Drawing.Point(530, 368)
        Me.btnDecode.Name = "btnDecode"
        Me.btnDecode.Size = New System.Drawing.Size(75, 23)
        Me.btnDecode.TabIndex = 15
        Me.btnDecode.Text = "Decode"
        Me.btnDecode.UseVisualStyleBackColor = True
        '
        'frmTest
        '
        Me.ClientSize = New System.Drawing.Size(703, 465)
        Me.Controls.Add(Me.btGetProf)
        Me.Controls.Add(Me.btnDecode)
        Me.Controls.Add(Me.btnDest)
        Me.Controls.Add(Me.txtDest)
        Me.Controls.Add(Me.txtElement)
        Me.Controls.Add(Me.txtValCar)
        Me.Controls.Add(Me.lblDest)
        Me.Controls.Add(Me.btnGetSeg)
        Me.Controls.Add(Me.btnValCar)
        Me.Controls.Add(Me.lblVC)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnGetItin)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnGetPnr)
        Me.Controls.Add(Me.lstElements)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTest"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Test Screen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
