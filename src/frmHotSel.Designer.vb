<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHotSel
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHotSel))
        Me.btnPrev = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.lblErr = New System.Windows.Forms.Label
        Me.btnMvTop = New System.Windows.Forms.Button
        Me.btnMvUp = New System.Windows.Forms.Button
        Me.btnMvDown = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lstChoice = New System.Windows.Forms.ListBox
        Me.btnDetails = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Me.btnPrev.CausesValidation = False
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrev.Location = New System.Drawing.Point(144, 400)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 4
        Me.btnPrev.Text = "&Previous"
        Me.ToolTip1.SetToolTip(Me.btnPrev, "Change Search Criteria")
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(253, 400)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "&Next"
        Me.ToolTip1.SetToolTip(Me.btnNext, "Continue with Selection")
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(144, 372)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(204, 13)
        Me.lblErr.TabIndex = 11
        '
        'btnMvTop
        '
        Me.btnMvTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMvTop.ForeColor = System.Drawing.Color.Red
        Me.btnMvTop.Location = New System.Drawing.Point(92, 332)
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
        Me.btnMvUp.Location = New System.Drawing.Point(180, 332)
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
        Me.btnMvDown.Location = New System.Drawing.Point(268, 332)
        Me.btnMvDown.Name = "btnMvDown"
        Me.btnMvDown.Size = New System.Drawing.Size(75, 23)
        Me.btnMvDown.TabIndex = 16
        Me.btnMvDown.Text = "M&D  >"
        Me.ToolTip1.SetToolTip(Me.btnMvDown, "Move Down")
        Me.btnMvDown.UseVisualStyleBackColor = True
        '
        'lstChoice
        '
        Me.lstChoice.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstChoice.FormattingEnabled = True
        Me.lstChoice.ItemHeight = 14
        Me.lstChoice.Location = New System.Drawing.Point(12, 12)
        Me.lstChoice.Name = "lstChoice"
        Me.lstChoice.Size = New System.Drawing.Size(484, 312)
        Me.lstChoice.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.lstChoice, "Select a hotel")
        '
        'btnDetails
        '
        Me.btnDetails.Location = New System.Drawing.Point(356, 332)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(75, 23)
        Me.btnDetails.TabIndex = 18
        Me.btnDetails.Text = "&View Details"
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'frmHotSel
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnPrev
        Me.ClientSize = New System.Drawing.Size(504, 429)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.lstChoice)
        Me.Controls.Add(Me.btnMvDown)
        Me.Controls.Add(Me.btnMvUp)
        Me.Controls.Add(Me.btnMvTop)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHotSel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Hotel"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents btnMvTop As System.Windows.Forms.Button
    Friend WithEvents btnMvUp As System.Windows.Forms.Button
    Friend WithEvents btnMvDown As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lstChoice As System.Windows.Forms.ListBox
    Friend WithEvents btnDetails As System.Windows.Forms.Button
End Class
