<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCapSave
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCapSave))
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtScrCap = New System.Windows.Forms.TextBox()
        Me.cts1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Email = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopytoClipboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.pd = New System.Drawing.Printing.PrintDocument()
        Me.lblMnu = New System.Windows.Forms.Label()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.pdoc1 = New System.Drawing.Printing.PrintDocument()
        Me.cts1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(103, 236)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(60, 23)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Text = "&Print"
        Me.tt.SetToolTip(Me.btnPrint, "Print text")
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(187, 236)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(60, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "&Save"
        Me.tt.SetToolTip(Me.btnSave, "Save to File")
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(271, 236)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(60, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.tt.SetToolTip(Me.btnCancel, "Quit")
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtScrCap
        '
        Me.txtScrCap.ContextMenuStrip = Me.cts1
        Me.txtScrCap.Location = New System.Drawing.Point(0, 4)
        Me.txtScrCap.Multiline = True
        Me.txtScrCap.Name = "txtScrCap"
        Me.txtScrCap.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtScrCap.Size = New System.Drawing.Size(432, 208)
        Me.txtScrCap.TabIndex = 3
        Me.tt.SetToolTip(Me.txtScrCap, "Right Click for more options")
        '
        'cts1
        '
        Me.cts1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Print, Me.Save, Me.Email, Me.CopytoClipboard, Me.CancelMenu})
        Me.cts1.Name = "cts1"
        Me.cts1.Size = New System.Drawing.Size(172, 114)
        '
        'Print
        '
        Me.Print.Name = "Print"
        Me.Print.Size = New System.Drawing.Size(171, 22)
        Me.Print.Text = "Print"
        Me.Print.ToolTipText = "Print text"
        '
        'Save
        '
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(171, 22)
        Me.Save.Text = "Save"
        Me.Save.ToolTipText = "Save to file"
        '
        'Email
        '
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(171, 22)
        Me.Email.Text = "Email"
        Me.Email.ToolTipText = "Create email"
        '
        'CopytoClipboard
        '
        Me.CopytoClipboard.Name = "CopytoClipboard"
        Me.CopytoClipboard.Size = New System.Drawing.Size(171, 22)
        Me.CopytoClipboard.Text = "Copy to Clipboard"
        Me.CopytoClipboard.ToolTipText = "Copy text to clipboard"
        '
        'CancelMenu
        '
        Me.CancelMenu.Name = "CancelMenu"
        Me.CancelMenu.Size = New System.Drawing.Size(171, 22)
        Me.CancelMenu.Text = "Close"
        Me.CancelMenu.ToolTipText = "Close Me"
        '
        'lblMnu
        '
        Me.lblMnu.AutoSize = True
        Me.lblMnu.BackColor = System.Drawing.SystemColors.Window
        Me.lblMnu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMnu.ForeColor = System.Drawing.Color.Blue
        Me.lblMnu.Location = New System.Drawing.Point(272, 188)
        Me.lblMnu.Name = "lblMnu"
        Me.lblMnu.Size = New System.Drawing.Size(136, 13)
        Me.lblMnu.TabIndex = 6
        Me.lblMnu.Text = "Right Click for more options"
        '
        'frmCapSave
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(434, 280)
        Me.ContextMenuStrip = Me.cts1
        Me.Controls.Add(Me.lblMnu)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.txtScrCap)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCapSave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Screen Capture"
        Me.tt.SetToolTip(Me, "Right Click for more options")
        Me.cts1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtScrCap As System.Windows.Forms.TextBox
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument
    Friend WithEvents cts1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Email As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopytoClipboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMnu As System.Windows.Forms.Label
    Friend WithEvents tt As System.Windows.Forms.ToolTip
    Friend WithEvents pdoc1 As System.Drawing.Printing.PrintDocument
End Class
