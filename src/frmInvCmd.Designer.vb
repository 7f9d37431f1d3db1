<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvCmd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvCmd))
        Me.grpAir = New System.Windows.Forms.GroupBox
        Me.rdoWithAir = New System.Windows.Forms.RadioButton
        Me.rdoNoAir = New System.Windows.Forms.RadioButton
        Me.grpAllPer = New System.Windows.Forms.GroupBox
        Me.rdoPerPax = New System.Windows.Forms.RadioButton
        Me.rdoAllPax = New System.Windows.Forms.RadioButton
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.grpBasExt = New System.Windows.Forms.GroupBox
        Me.rdoExtended = New System.Windows.Forms.RadioButton
        Me.rdoBasic = New System.Windows.Forms.RadioButton
        Me.lblErr = New System.Windows.Forms.Label
        Me.lblCmd = New System.Windows.Forms.Label
        Me.rdoEROnly = New System.Windows.Forms.RadioButton
        Me.rdoJustEnd = New System.Windows.Forms.RadioButton
        Me.rdoLeave = New System.Windows.Forms.RadioButton
        Me.gbxInvOpts = New System.Windows.Forms.GroupBox
        Me.rdoEditInvCmd = New System.Windows.Forms.RadioButton
        Me.rdoSendCmds = New System.Windows.Forms.RadioButton
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.gbxNoFare = New System.Windows.Forms.GroupBox
        Me.cbxCredit = New System.Windows.Forms.CheckBox
        Me.cbxNoFare = New System.Windows.Forms.CheckBox
        Me.Ttip = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpAir.SuspendLayout()
        Me.grpAllPer.SuspendLayout()
        Me.grpBasExt.SuspendLayout()
        Me.gbxInvOpts.SuspendLayout()
        Me.gbxNoFare.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAir
        '
        Me.grpAir.Controls.Add(Me.rdoWithAir)
        Me.grpAir.Controls.Add(Me.rdoNoAir)
        Me.grpAir.Location = New System.Drawing.Point(29, 12)
        Me.grpAir.Name = "grpAir"
        Me.grpAir.Size = New System.Drawing.Size(99, 65)
        Me.grpAir.TabIndex = 0
        Me.grpAir.TabStop = False
        Me.grpAir.Text = "GK Air"
        '
        'rdoWithAir
        '
        Me.rdoWithAir.AutoSize = True
        Me.rdoWithAir.Location = New System.Drawing.Point(6, 42)
        Me.rdoWithAir.Name = "rdoWithAir"
        Me.rdoWithAir.Size = New System.Drawing.Size(62, 17)
        Me.rdoWithAir.TabIndex = 1
        Me.rdoWithAir.TabStop = True
        Me.rdoWithAir.Text = "&With Air"
        Me.Ttip.SetToolTip(Me.rdoWithAir, "/NoFare. Same as No Fare checkbox")
        Me.rdoWithAir.UseVisualStyleBackColor = True
        '
        'rdoNoAir
        '
        Me.rdoNoAir.AutoSize = True
        Me.rdoNoAir.Location = New System.Drawing.Point(6, 19)
        Me.rdoNoAir.Name = "rdoNoAir"
        Me.rdoNoAir.Size = New System.Drawing.Size(54, 17)
        Me.rdoNoAir.TabIndex = 0
        Me.rdoNoAir.TabStop = True
        Me.rdoNoAir.Text = "N&o Air"
        Me.Ttip.SetToolTip(Me.rdoNoAir, "Leaves out ""NoFare"" on INV line")
        Me.rdoNoAir.UseVisualStyleBackColor = True
        '
        'grpAllPer
        '
        Me.grpAllPer.Controls.Add(Me.rdoPerPax)
        Me.grpAllPer.Controls.Add(Me.rdoAllPax)
        Me.grpAllPer.Location = New System.Drawing.Point(136, 16)
        Me.grpAllPer.Name = "grpAllPer"
        Me.grpAllPer.Size = New System.Drawing.Size(92, 60)
        Me.grpAllPer.TabIndex = 1
        Me.grpAllPer.TabStop = False
        Me.grpAllPer.Text = "Per or All"
        '
        'rdoPerPax
        '
        Me.rdoPerPax.AutoSize = True
        Me.rdoPerPax.Location = New System.Drawing.Point(7, 39)
        Me.rdoPerPax.Name = "rdoPerPax"
        Me.rdoPerPax.Size = New System.Drawing.Size(65, 17)
        Me.rdoPerPax.TabIndex = 1
        Me.rdoPerPax.TabStop = True
        Me.rdoPerPax.Text = "Pe&r Psgr"
        Me.Ttip.SetToolTip(Me.rdoPerPax, "Per Passenger")
        Me.rdoPerPax.UseVisualStyleBackColor = True
        '
        'rdoAllPax
        '
        Me.rdoAllPax.AutoSize = True
        Me.rdoAllPax.Location = New System.Drawing.Point(6, 19)
        Me.rdoAllPax.Name = "rdoAllPax"
        Me.rdoAllPax.Size = New System.Drawing.Size(65, 17)
        Me.rdoAllPax.TabIndex = 0
        Me.rdoAllPax.TabStop = True
        Me.rdoAllPax.Text = "&All Psgrs"
        Me.Ttip.SetToolTip(Me.rdoAllPax, "All Passengers  INVJ or INEJ")
        Me.rdoAllPax.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(45, 340)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "&Previous"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(144, 340)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "&Next"
        '
        'grpBasExt
        '
        Me.grpBasExt.Controls.Add(Me.rdoExtended)
        Me.grpBasExt.Controls.Add(Me.rdoBasic)
        Me.grpBasExt.Location = New System.Drawing.Point(29, 84)
        Me.grpBasExt.Name = "grpBasExt"
        Me.grpBasExt.Size = New System.Drawing.Size(99, 65)
        Me.grpBasExt.TabIndex = 2
        Me.grpBasExt.TabStop = False
        Me.grpBasExt.Text = "Basic/Extended"
        '
        'rdoExtended
        '
        Me.rdoExtended.AutoSize = True
        Me.rdoExtended.Location = New System.Drawing.Point(4, 38)
        Me.rdoExtended.Name = "rdoExtended"
        Me.rdoExtended.Size = New System.Drawing.Size(70, 17)
        Me.rdoExtended.TabIndex = 1
        Me.rdoExtended.TabStop = True
        Me.rdoExtended.Text = "E&xtended"
        Me.Ttip.SetToolTip(Me.rdoExtended, "Extended Invoice  INE")
        Me.rdoExtended.UseVisualStyleBackColor = True
        '
        'rdoBasic
        '
        Me.rdoBasic.AutoSize = True
        Me.rdoBasic.Location = New System.Drawing.Point(4, 16)
        Me.rdoBasic.Name = "rdoBasic"
        Me.rdoBasic.Size = New System.Drawing.Size(51, 17)
        Me.rdoBasic.TabIndex = 0
        Me.rdoBasic.TabStop = True
        Me.rdoBasic.Text = "&Basic"
        Me.Ttip.SetToolTip(Me.rdoBasic, "Basic Invoice INV")
        Me.rdoBasic.UseVisualStyleBackColor = True
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(4, 312)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(248, 17)
        Me.lblErr.TabIndex = 39
        '
        'lblCmd
        '
        Me.lblCmd.AutoSize = True
        Me.lblCmd.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblCmd.Location = New System.Drawing.Point(32, 152)
        Me.lblCmd.Name = "lblCmd"
        Me.lblCmd.Size = New System.Drawing.Size(31, 13)
        Me.lblCmd.TabIndex = 0
        Me.lblCmd.Text = "Cmd:"
        Me.Ttip.SetToolTip(Me.lblCmd, "INV Command to Send")
        '
        'rdoEROnly
        '
        Me.rdoEROnly.AutoSize = True
        Me.rdoEROnly.Location = New System.Drawing.Point(4, 39)
        Me.rdoEROnly.Name = "rdoEROnly"
        Me.rdoEROnly.Size = New System.Drawing.Size(122, 17)
        Me.rdoEROnly.TabIndex = 42
        Me.rdoEROnly.TabStop = True
        Me.rdoEROnly.Text = "&ER Only. No Invoice"
        Me.Ttip.SetToolTip(Me.rdoEROnly, "No Inv Command. But does ER")
        Me.rdoEROnly.UseVisualStyleBackColor = True
        '
        'rdoJustEnd
        '
        Me.rdoJustEnd.AutoSize = True
        Me.rdoJustEnd.Location = New System.Drawing.Point(4, 62)
        Me.rdoJustEnd.Name = "rdoJustEnd"
        Me.rdoJustEnd.Size = New System.Drawing.Size(134, 17)
        Me.rdoJustEnd.TabIndex = 43
        Me.rdoJustEnd.TabStop = True
        Me.rdoJustEnd.Text = "&Just End Script. No ER"
        Me.Ttip.SetToolTip(Me.rdoJustEnd, "No Invoice Command")
        Me.rdoJustEnd.UseVisualStyleBackColor = True
        '
        'rdoLeave
        '
        Me.rdoLeave.AutoSize = True
        Me.rdoLeave.Location = New System.Drawing.Point(4, 85)
        Me.rdoLeave.Name = "rdoLeave"
        Me.rdoLeave.Size = New System.Drawing.Size(155, 17)
        Me.rdoLeave.TabIndex = 44
        Me.rdoLeave.TabStop = True
        Me.rdoLeave.Text = "&Leave on Screen. No Enter"
        Me.Ttip.SetToolTip(Me.rdoLeave, "Puts Inv Command on Screen. Doesn't Enter")
        Me.rdoLeave.UseVisualStyleBackColor = True
        '
        'gbxInvOpts
        '
        Me.gbxInvOpts.Controls.Add(Me.rdoEditInvCmd)
        Me.gbxInvOpts.Controls.Add(Me.rdoSendCmds)
        Me.gbxInvOpts.Controls.Add(Me.rdoJustEnd)
        Me.gbxInvOpts.Controls.Add(Me.rdoLeave)
        Me.gbxInvOpts.Controls.Add(Me.Button4)
        Me.gbxInvOpts.Controls.Add(Me.rdoEROnly)
        Me.gbxInvOpts.Controls.Add(Me.Button3)
        Me.gbxInvOpts.Location = New System.Drawing.Point(32, 168)
        Me.gbxInvOpts.Name = "gbxInvOpts"
        Me.gbxInvOpts.Size = New System.Drawing.Size(196, 136)
        Me.gbxInvOpts.TabIndex = 45
        Me.gbxInvOpts.TabStop = False
        Me.gbxInvOpts.Text = "Inv Opts"
        '
        'rdoEditInvCmd
        '
        Me.rdoEditInvCmd.AutoSize = True
        Me.rdoEditInvCmd.Location = New System.Drawing.Point(4, 108)
        Me.rdoEditInvCmd.Name = "rdoEditInvCmd"
        Me.rdoEditInvCmd.Size = New System.Drawing.Size(154, 17)
        Me.rdoEditInvCmd.TabIndex = 46
        Me.rdoEditInvCmd.TabStop = True
        Me.rdoEditInvCmd.Text = "Edit Invoice &Command Line"
        Me.Ttip.SetToolTip(Me.rdoEditInvCmd, "Enter or Edit INV linr")
        Me.rdoEditInvCmd.UseVisualStyleBackColor = True
        '
        'rdoSendCmds
        '
        Me.rdoSendCmds.AutoSize = True
        Me.rdoSendCmds.Location = New System.Drawing.Point(4, 16)
        Me.rdoSendCmds.Name = "rdoSendCmds"
        Me.rdoSendCmds.Size = New System.Drawing.Size(141, 17)
        Me.rdoSendCmds.TabIndex = 45
        Me.rdoSendCmds.TabStop = True
        Me.rdoSendCmds.Text = "&Send Command & Invoice"
        Me.Ttip.SetToolTip(Me.rdoSendCmds, "Sends Invoice Command")
        Me.rdoSendCmds.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.CausesValidation = False
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Button4.Location = New System.Drawing.Point(2, 152)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "&Previous"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(101, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "&Next"
        '
        'gbxNoFare
        '
        Me.gbxNoFare.Controls.Add(Me.cbxCredit)
        Me.gbxNoFare.Controls.Add(Me.cbxNoFare)
        Me.gbxNoFare.Location = New System.Drawing.Point(136, 84)
        Me.gbxNoFare.Name = "gbxNoFare"
        Me.gbxNoFare.Size = New System.Drawing.Size(92, 65)
        Me.gbxNoFare.TabIndex = 2
        Me.gbxNoFare.TabStop = False
        Me.gbxNoFare.Text = "No Fare/Credit"
        '
        'cbxCredit
        '
        Me.cbxCredit.AutoSize = True
        Me.cbxCredit.Location = New System.Drawing.Point(8, 38)
        Me.cbxCredit.Name = "cbxCredit"
        Me.cbxCredit.Size = New System.Drawing.Size(53, 17)
        Me.cbxCredit.TabIndex = 1
        Me.cbxCredit.Text = "Cred&it"
        Me.Ttip.SetToolTip(Me.cbxCredit, "/Credit. Masks FP line if present in pnr")
        Me.cbxCredit.UseVisualStyleBackColor = True
        '
        'cbxNoFare
        '
        Me.cbxNoFare.AutoSize = True
        Me.cbxNoFare.Location = New System.Drawing.Point(8, 16)
        Me.cbxNoFare.Name = "cbxNoFare"
        Me.cbxNoFare.Size = New System.Drawing.Size(64, 17)
        Me.cbxNoFare.TabIndex = 0
        Me.cbxNoFare.Text = "&No Fare"
        Me.Ttip.SetToolTip(Me.cbxNoFare, "NoFare option. Will not try to price air in pnr")
        Me.cbxNoFare.UseVisualStyleBackColor = True
        '
        'frmInvCmd
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(265, 380)
        Me.Controls.Add(Me.gbxNoFare)
        Me.Controls.Add(Me.gbxInvOpts)
        Me.Controls.Add(Me.lblCmd)
        Me.Controls.Add(Me.grpBasExt)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.grpAllPer)
        Me.Controls.Add(Me.grpAir)
        Me.Controls.Add(Me.lblErr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmInvCmd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice Commands"
        Me.grpAir.ResumeLayout(False)
        Me.grpAir.PerformLayout()
        Me.grpAllPer.ResumeLayout(False)
        Me.grpAllPer.PerformLayout()
        Me.grpBasExt.ResumeLayout(False)
        Me.grpBasExt.PerformLayout()
        Me.gbxInvOpts.ResumeLayout(False)
        Me.gbxInvOpts.PerformLayout()
        Me.gbxNoFare.ResumeLayout(False)
        Me.gbxNoFare.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpAir As System.Windows.Forms.GroupBox
    Friend WithEvents grpAllPer As System.Windows.Forms.GroupBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents grpBasExt As System.Windows.Forms.GroupBox
    Friend WithEvents rdoWithAir As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNoAir As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPerPax As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAllPax As System.Windows.Forms.RadioButton
    Friend WithEvents rdoExtended As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBasic As System.Windows.Forms.RadioButton
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents lblCmd As System.Windows.Forms.Label
    Friend WithEvents rdoEROnly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoJustEnd As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLeave As System.Windows.Forms.RadioButton
    Friend WithEvents gbxInvOpts As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSendCmds As System.Windows.Forms.RadioButton
    Friend WithEvents gbxNoFare As System.Windows.Forms.GroupBox
    Friend WithEvents cbxCredit As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoFare As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents rdoEditInvCmd As System.Windows.Forms.RadioButton
    Friend WithEvents Ttip As System.Windows.Forms.ToolTip
End Class
