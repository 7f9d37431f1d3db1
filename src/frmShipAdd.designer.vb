<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShipAdd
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
    Friend WithEvents lblCruiseLine As System.Windows.Forms.Label
    Friend WithEvents lblShipName As System.Windows.Forms.Label
    Friend WithEvents txtShipName As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnFinish As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShipAdd))
        Me.lblCruiseLine = New System.Windows.Forms.Label()
        Me.lblShipName = New System.Windows.Forms.Label()
        Me.txtShipName = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnFinish = New System.Windows.Forms.Button()
        Me.cboCruiseLine = New System.Windows.Forms.ComboBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New LorneZo.DataSet1()
        Me.btnCvt = New System.Windows.Forms.Button()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCruiseLine
        '
        resources.ApplyResources(Me.lblCruiseLine, "lblCruiseLine")
        Me.lblCruiseLine.Name = "lblCruiseLine"
        '
        'lblShipName
        '
        resources.ApplyResources(Me.lblShipName, "lblShipName")
        Me.lblShipName.Name = "lblShipName"
        '
        'txtShipName
        '
        Me.txtShipName.BackColor = System.Drawing.Color.LightYellow
        resources.ApplyResources(Me.txtShipName, "txtShipName")
        Me.txtShipName.Name = "txtShipName"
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
        'cboCruiseLine
        '
        Me.cboCruiseLine.DataSource = Me.BindingSource1
        Me.cboCruiseLine.DisplayMember = "Line"
        Me.cboCruiseLine.FormattingEnabled = True
        resources.ApplyResources(Me.cboCruiseLine, "cboCruiseLine")
        Me.cboCruiseLine.Name = "cboCruiseLine"
        Me.cboCruiseLine.ValueMember = "IID"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "CVendor"
        Me.BindingSource1.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCvt
        '
        resources.ApplyResources(Me.btnCvt, "btnCvt")
        Me.btnCvt.Name = "btnCvt"
        Me.btnCvt.UseVisualStyleBackColor = True
        '
        'frmShipAdd
        '
        Me.AcceptButton = Me.btnAdd
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnCancel
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCvt)
        Me.Controls.Add(Me.cboCruiseLine)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtShipName)
        Me.Controls.Add(Me.lblShipName)
        Me.Controls.Add(Me.lblCruiseLine)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Name = "frmShipAdd"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet11 As LorneZo.DataSet1
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnCvt As System.Windows.Forms.Button
    Friend WithEvents cboCruiseLine As System.Windows.Forms.ComboBox
End Class
