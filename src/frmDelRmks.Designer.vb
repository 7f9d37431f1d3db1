<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDelRmks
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
  Friend WithEvents btnOK As System.Windows.Forms.Button
  Friend WithEvents btnBack As System.Windows.Forms.Button
  Friend WithEvents clbRmks As System.Windows.Forms.CheckedListBox
  Friend WithEvents ctMenu1 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ClearAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents InvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CancelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents lblMnu As System.Windows.Forms.Label
  Friend WithEvents lblPrevRmks As System.Windows.Forms.Label
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDelRmks))
    Me.btnOK = New System.Windows.Forms.Button()
    Me.btnBack = New System.Windows.Forms.Button()
    Me.clbRmks = New System.Windows.Forms.CheckedListBox()
    Me.ctMenu1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ClearAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.InvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CancelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.lblMnu = New System.Windows.Forms.Label()
    Me.lblPrevRmks = New System.Windows.Forms.Label()
    Me.ctMenu1.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnOK
    '
    Me.btnOK.Location = New System.Drawing.Point(270, 333)
    Me.btnOK.Name = "btnOK"
    Me.btnOK.Size = New System.Drawing.Size(75, 23)
    Me.btnOK.TabIndex = 1
    Me.btnOK.Text = "&Next"
    '
    'btnBack
    '
    Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnBack.Location = New System.Drawing.Point(164, 333)
    Me.btnBack.Name = "btnBack"
    Me.btnBack.Size = New System.Drawing.Size(75, 23)
    Me.btnBack.TabIndex = 2
    Me.btnBack.Text = "&Previous"
    '
    'clbRmks
    '
    Me.clbRmks.CheckOnClick = True
    Me.clbRmks.FormattingEnabled = True
    Me.clbRmks.HorizontalScrollbar = True
    Me.clbRmks.Location = New System.Drawing.Point(12, 0)
    Me.clbRmks.Name = "clbRmks"
    Me.clbRmks.Size = New System.Drawing.Size(526, 259)
    Me.clbRmks.TabIndex = 0
    Me.ToolTip1.SetToolTip(Me.clbRmks, "Right Click for Menu")
    '
    'ctMenu1
    '
    Me.ctMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.ClearAllToolStripMenuItem, Me.InvertToolStripMenuItem, Me.CancelToolStripMenuItem})
    Me.ctMenu1.Name = "ctMenu1"
    Me.ctMenu1.ShowItemToolTips = False
    Me.ctMenu1.Size = New System.Drawing.Size(147, 92)
    '
    'SelectAllToolStripMenuItem
    '
    Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
    Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
    Me.SelectAllToolStripMenuItem.Text = "Select All"
    '
    'ClearAllToolStripMenuItem
    '
    Me.ClearAllToolStripMenuItem.Name = "ClearAllToolStripMenuItem"
    Me.ClearAllToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
    Me.ClearAllToolStripMenuItem.Text = "Clear All"
    '
    'InvertToolStripMenuItem
    '
    Me.InvertToolStripMenuItem.Name = "InvertToolStripMenuItem"
    Me.InvertToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
    Me.InvertToolStripMenuItem.Text = "Invert"
    '
    'CancelToolStripMenuItem
    '
    Me.CancelToolStripMenuItem.Name = "CancelToolStripMenuItem"
    Me.CancelToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
    Me.CancelToolStripMenuItem.Text = "Cancel Menu"
    '
    'lblMnu
    '
    Me.lblMnu.AutoSize = True
    Me.lblMnu.BackColor = System.Drawing.SystemColors.Window
    Me.lblMnu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMnu.ForeColor = System.Drawing.Color.Blue
    Me.lblMnu.Location = New System.Drawing.Point(388, 221)
    Me.lblMnu.Name = "lblMnu"
    Me.lblMnu.Size = New System.Drawing.Size(136, 13)
    Me.lblMnu.TabIndex = 5
    Me.lblMnu.Text = "Right Click for more options"
    '
    'lblPrevRmks
    '
    Me.lblPrevRmks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPrevRmks.ForeColor = System.Drawing.Color.Red
    Me.lblPrevRmks.Location = New System.Drawing.Point(144, 274)
    Me.lblPrevRmks.Name = "lblPrevRmks"
    Me.lblPrevRmks.Size = New System.Drawing.Size(262, 39)
    Me.lblPrevRmks.TabIndex = 6
    Me.lblPrevRmks.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'frmDelRmks
    '
    Me.AcceptButton = Me.btnOK
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.CancelButton = Me.btnBack
    Me.ClientSize = New System.Drawing.Size(550, 368)
    Me.ContextMenuStrip = Me.ctMenu1
    Me.Controls.Add(Me.lblPrevRmks)
    Me.Controls.Add(Me.btnOK)
    Me.Controls.Add(Me.btnBack)
    Me.Controls.Add(Me.lblMnu)
    Me.Controls.Add(Me.clbRmks)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "frmDelRmks"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Delete Remarks"
    Me.ctMenu1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
