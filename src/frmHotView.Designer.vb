<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHotView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHotView))
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.btnMvTop = New System.Windows.Forms.Button()
        Me.btnMvUp = New System.Windows.Forms.Button()
        Me.btnMvDown = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnMvBottom = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.CausesValidation = False
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrev.Location = New System.Drawing.Point(104, 376)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 4
        Me.btnPrev.Text = "&Previous"
        Me.ToolTip1.SetToolTip(Me.btnPrev, "Back to hotel list")
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(85, 356)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(204, 13)
        Me.lblErr.TabIndex = 11
        '
        'btnMvTop
        '
        Me.btnMvTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMvTop.ForeColor = System.Drawing.Color.Red
        Me.btnMvTop.Location = New System.Drawing.Point(30, 324)
        Me.btnMvTop.Name = "btnMvTop"
        Me.btnMvTop.Size = New System.Drawing.Size(75, 23)
        Me.btnMvTop.TabIndex = 14
        Me.btnMvTop.Text = "M&T <<"
        Me.ToolTip1.SetToolTip(Me.btnMvTop, "Move to the Top")
        Me.btnMvTop.UseVisualStyleBackColor = True
        '
        'btnMvUp
        '
        Me.btnMvUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMvUp.ForeColor = System.Drawing.Color.Red
        Me.btnMvUp.Location = New System.Drawing.Point(110, 324)
        Me.btnMvUp.Name = "btnMvUp"
        Me.btnMvUp.Size = New System.Drawing.Size(75, 23)
        Me.btnMvUp.TabIndex = 15
        Me.btnMvUp.Text = "M&U  <"
        Me.ToolTip1.SetToolTip(Me.btnMvUp, "Move Up")
        Me.btnMvUp.UseVisualStyleBackColor = True
        '
        'btnMvDown
        '
        Me.btnMvDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMvDown.ForeColor = System.Drawing.Color.Red
        Me.btnMvDown.Location = New System.Drawing.Point(190, 324)
        Me.btnMvDown.Name = "btnMvDown"
        Me.btnMvDown.Size = New System.Drawing.Size(75, 23)
        Me.btnMvDown.TabIndex = 16
        Me.btnMvDown.Text = "M&D  >"
        Me.ToolTip1.SetToolTip(Me.btnMvDown, "Move Down")
        Me.btnMvDown.UseVisualStyleBackColor = True
        '
        'btnMvBottom
        '
        Me.btnMvBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMvBottom.ForeColor = System.Drawing.Color.Red
        Me.btnMvBottom.Location = New System.Drawing.Point(270, 323)
        Me.btnMvBottom.Name = "btnMvBottom"
        Me.btnMvBottom.Size = New System.Drawing.Size(75, 23)
        Me.btnMvBottom.TabIndex = 18
        Me.btnMvBottom.Text = "M&B >>"
        Me.ToolTip1.SetToolTip(Me.btnMvBottom, "Move to the Bottom")
        Me.btnMvBottom.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.CausesValidation = False
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSelect.Location = New System.Drawing.Point(196, 376)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 19
        Me.btnSelect.Text = "&Select"
        Me.ToolTip1.SetToolTip(Me.btnSelect, "Select this hotel and continue")
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(15, 12)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(344, 300)
        Me.txtDetails.TabIndex = 17
        '
        'frmHotView
        '
        Me.AcceptButton = Me.btnPrev
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnPrev
        Me.ClientSize = New System.Drawing.Size(374, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnMvBottom)
        Me.Controls.Add(Me.txtDetails)
        Me.Controls.Add(Me.btnMvDown)
        Me.Controls.Add(Me.btnMvUp)
        Me.Controls.Add(Me.btnMvTop)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.btnPrev)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHotView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hotel - View Details"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents btnMvTop As System.Windows.Forms.Button
    Friend WithEvents btnMvUp As System.Windows.Forms.Button
    Friend WithEvents btnMvDown As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents btnMvBottom As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
End Class
