<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaxNames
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaxNames))
        Me.cboTitle1 = New System.Windows.Forms.ComboBox()
        Me.txtLastName1 = New System.Windows.Forms.TextBox()
        Me.txtFirstName1 = New System.Windows.Forms.TextBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.cboAge1 = New System.Windows.Forms.ComboBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboAge2 = New System.Windows.Forms.ComboBox()
        Me.cboTitle2 = New System.Windows.Forms.ComboBox()
        Me.txtLastName2 = New System.Windows.Forms.TextBox()
        Me.txtFirstName2 = New System.Windows.Forms.TextBox()
        Me.cboAge3 = New System.Windows.Forms.ComboBox()
        Me.cboTitle3 = New System.Windows.Forms.ComboBox()
        Me.txtLastName3 = New System.Windows.Forms.TextBox()
        Me.txtFirstName3 = New System.Windows.Forms.TextBox()
        Me.cboAge4 = New System.Windows.Forms.ComboBox()
        Me.cboTitle4 = New System.Windows.Forms.ComboBox()
        Me.txtLastName4 = New System.Windows.Forms.TextBox()
        Me.txtFirstName4 = New System.Windows.Forms.TextBox()
        Me.cboAge5 = New System.Windows.Forms.ComboBox()
        Me.cboTitle5 = New System.Windows.Forms.ComboBox()
        Me.txtLastName5 = New System.Windows.Forms.TextBox()
        Me.txtFirstName5 = New System.Windows.Forms.TextBox()
        Me.cboAge6 = New System.Windows.Forms.ComboBox()
        Me.cboTitle6 = New System.Windows.Forms.ComboBox()
        Me.txtLastName6 = New System.Windows.Forms.TextBox()
        Me.txtFirstName6 = New System.Windows.Forms.TextBox()
        Me.cboAge7 = New System.Windows.Forms.ComboBox()
        Me.cboTitle7 = New System.Windows.Forms.ComboBox()
        Me.txtLastName7 = New System.Windows.Forms.TextBox()
        Me.txtFirstName7 = New System.Windows.Forms.TextBox()
        Me.cboAge8 = New System.Windows.Forms.ComboBox()
        Me.cboTitle8 = New System.Windows.Forms.ComboBox()
        Me.txtLastName8 = New System.Windows.Forms.TextBox()
        Me.txtFirstName8 = New System.Windows.Forms.TextBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cboTitle1
        '
        Me.cboTitle1.FormattingEnabled = True
        Me.cboTitle1.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle1.Location = New System.Drawing.Point(226, 25)
        Me.cboTitle1.MaxLength = 8
        Me.cboTitle1.Name = "cboTitle1"
        Me.cboTitle1.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle1.TabIndex = 2
        '
        'txtLastName1
        '
        Me.txtLastName1.Location = New System.Drawing.Point(15, 25)
        Me.txtLastName1.MaxLength = 30
        Me.txtLastName1.Name = "txtLastName1"
        Me.txtLastName1.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName1.TabIndex = 0
        '
        'txtFirstName1
        '
        Me.txtFirstName1.Location = New System.Drawing.Point(121, 25)
        Me.txtFirstName1.MaxLength = 30
        Me.txtFirstName1.Name = "txtFirstName1"
        Me.txtFirstName1.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName1.TabIndex = 1
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(74, 301)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 33
        Me.btnBack.Text = "&Previous"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(180, 301)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 32
        Me.btnOk.Text = "&Next"
        '
        'cboAge1
        '
        Me.cboAge1.FormattingEnabled = True
        Me.cboAge1.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge1.Location = New System.Drawing.Point(280, 25)
        Me.cboAge1.MaxLength = 8
        Me.cboAge1.Name = "cboAge1"
        Me.cboAge1.Size = New System.Drawing.Size(51, 21)
        Me.cboAge1.TabIndex = 3
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(226, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(27, 13)
        Me.lblTitle.TabIndex = 51
        Me.lblTitle.Text = "Title"
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Location = New System.Drawing.Point(118, 9)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(57, 13)
        Me.lblFirstName.TabIndex = 50
        Me.lblFirstName.Text = "First Name"
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.Location = New System.Drawing.Point(12, 9)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(58, 13)
        Me.lblLastName.TabIndex = 49
        Me.lblLastName.Text = "Last Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(280, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Age"
        '
        'cboAge2
        '
        Me.cboAge2.FormattingEnabled = True
        Me.cboAge2.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge2.Location = New System.Drawing.Point(280, 55)
        Me.cboAge2.MaxLength = 8
        Me.cboAge2.Name = "cboAge2"
        Me.cboAge2.Size = New System.Drawing.Size(51, 21)
        Me.cboAge2.TabIndex = 7
        '
        'cboTitle2
        '
        Me.cboTitle2.FormattingEnabled = True
        Me.cboTitle2.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle2.Location = New System.Drawing.Point(226, 55)
        Me.cboTitle2.MaxLength = 8
        Me.cboTitle2.Name = "cboTitle2"
        Me.cboTitle2.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle2.TabIndex = 6
        '
        'txtLastName2
        '
        Me.txtLastName2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName2.Location = New System.Drawing.Point(15, 55)
        Me.txtLastName2.MaxLength = 30
        Me.txtLastName2.Name = "txtLastName2"
        Me.txtLastName2.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName2.TabIndex = 4
        '
        'txtFirstName2
        '
        Me.txtFirstName2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName2.Location = New System.Drawing.Point(121, 55)
        Me.txtFirstName2.MaxLength = 30
        Me.txtFirstName2.Name = "txtFirstName2"
        Me.txtFirstName2.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName2.TabIndex = 5
        '
        'cboAge3
        '
        Me.cboAge3.FormattingEnabled = True
        Me.cboAge3.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge3.Location = New System.Drawing.Point(280, 85)
        Me.cboAge3.MaxLength = 8
        Me.cboAge3.Name = "cboAge3"
        Me.cboAge3.Size = New System.Drawing.Size(51, 21)
        Me.cboAge3.TabIndex = 11
        '
        'cboTitle3
        '
        Me.cboTitle3.FormattingEnabled = True
        Me.cboTitle3.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle3.Location = New System.Drawing.Point(226, 85)
        Me.cboTitle3.MaxLength = 8
        Me.cboTitle3.Name = "cboTitle3"
        Me.cboTitle3.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle3.TabIndex = 10
        '
        'txtLastName3
        '
        Me.txtLastName3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName3.Location = New System.Drawing.Point(15, 85)
        Me.txtLastName3.MaxLength = 30
        Me.txtLastName3.Name = "txtLastName3"
        Me.txtLastName3.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName3.TabIndex = 8
        '
        'txtFirstName3
        '
        Me.txtFirstName3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName3.Location = New System.Drawing.Point(121, 85)
        Me.txtFirstName3.MaxLength = 30
        Me.txtFirstName3.Name = "txtFirstName3"
        Me.txtFirstName3.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName3.TabIndex = 9
        '
        'cboAge4
        '
        Me.cboAge4.FormattingEnabled = True
        Me.cboAge4.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge4.Location = New System.Drawing.Point(280, 115)
        Me.cboAge4.MaxLength = 8
        Me.cboAge4.Name = "cboAge4"
        Me.cboAge4.Size = New System.Drawing.Size(51, 21)
        Me.cboAge4.TabIndex = 15
        '
        'cboTitle4
        '
        Me.cboTitle4.FormattingEnabled = True
        Me.cboTitle4.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle4.Location = New System.Drawing.Point(226, 115)
        Me.cboTitle4.MaxLength = 8
        Me.cboTitle4.Name = "cboTitle4"
        Me.cboTitle4.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle4.TabIndex = 14
        '
        'txtLastName4
        '
        Me.txtLastName4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName4.Location = New System.Drawing.Point(15, 115)
        Me.txtLastName4.MaxLength = 30
        Me.txtLastName4.Name = "txtLastName4"
        Me.txtLastName4.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName4.TabIndex = 12
        '
        'txtFirstName4
        '
        Me.txtFirstName4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName4.Location = New System.Drawing.Point(121, 115)
        Me.txtFirstName4.MaxLength = 30
        Me.txtFirstName4.Name = "txtFirstName4"
        Me.txtFirstName4.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName4.TabIndex = 13
        '
        'cboAge5
        '
        Me.cboAge5.FormattingEnabled = True
        Me.cboAge5.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge5.Location = New System.Drawing.Point(280, 145)
        Me.cboAge5.MaxLength = 8
        Me.cboAge5.Name = "cboAge5"
        Me.cboAge5.Size = New System.Drawing.Size(51, 21)
        Me.cboAge5.TabIndex = 19
        '
        'cboTitle5
        '
        Me.cboTitle5.FormattingEnabled = True
        Me.cboTitle5.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle5.Location = New System.Drawing.Point(226, 145)
        Me.cboTitle5.MaxLength = 8
        Me.cboTitle5.Name = "cboTitle5"
        Me.cboTitle5.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle5.TabIndex = 18
        '
        'txtLastName5
        '
        Me.txtLastName5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName5.Location = New System.Drawing.Point(15, 145)
        Me.txtLastName5.MaxLength = 30
        Me.txtLastName5.Name = "txtLastName5"
        Me.txtLastName5.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName5.TabIndex = 16
        '
        'txtFirstName5
        '
        Me.txtFirstName5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName5.Location = New System.Drawing.Point(121, 145)
        Me.txtFirstName5.MaxLength = 30
        Me.txtFirstName5.Name = "txtFirstName5"
        Me.txtFirstName5.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName5.TabIndex = 17
        '
        'cboAge6
        '
        Me.cboAge6.FormattingEnabled = True
        Me.cboAge6.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge6.Location = New System.Drawing.Point(280, 175)
        Me.cboAge6.MaxLength = 8
        Me.cboAge6.Name = "cboAge6"
        Me.cboAge6.Size = New System.Drawing.Size(51, 21)
        Me.cboAge6.TabIndex = 23
        '
        'cboTitle6
        '
        Me.cboTitle6.FormattingEnabled = True
        Me.cboTitle6.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle6.Location = New System.Drawing.Point(226, 175)
        Me.cboTitle6.MaxLength = 8
        Me.cboTitle6.Name = "cboTitle6"
        Me.cboTitle6.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle6.TabIndex = 22
        '
        'txtLastName6
        '
        Me.txtLastName6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName6.Location = New System.Drawing.Point(15, 175)
        Me.txtLastName6.MaxLength = 30
        Me.txtLastName6.Name = "txtLastName6"
        Me.txtLastName6.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName6.TabIndex = 20
        '
        'txtFirstName6
        '
        Me.txtFirstName6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName6.Location = New System.Drawing.Point(121, 175)
        Me.txtFirstName6.MaxLength = 30
        Me.txtFirstName6.Name = "txtFirstName6"
        Me.txtFirstName6.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName6.TabIndex = 21
        '
        'cboAge7
        '
        Me.cboAge7.FormattingEnabled = True
        Me.cboAge7.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge7.Location = New System.Drawing.Point(280, 205)
        Me.cboAge7.MaxLength = 8
        Me.cboAge7.Name = "cboAge7"
        Me.cboAge7.Size = New System.Drawing.Size(51, 21)
        Me.cboAge7.TabIndex = 27
        '
        'cboTitle7
        '
        Me.cboTitle7.FormattingEnabled = True
        Me.cboTitle7.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle7.Location = New System.Drawing.Point(226, 205)
        Me.cboTitle7.MaxLength = 8
        Me.cboTitle7.Name = "cboTitle7"
        Me.cboTitle7.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle7.TabIndex = 26
        '
        'txtLastName7
        '
        Me.txtLastName7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName7.Location = New System.Drawing.Point(15, 205)
        Me.txtLastName7.MaxLength = 30
        Me.txtLastName7.Name = "txtLastName7"
        Me.txtLastName7.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName7.TabIndex = 24
        '
        'txtFirstName7
        '
        Me.txtFirstName7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName7.Location = New System.Drawing.Point(121, 205)
        Me.txtFirstName7.MaxLength = 30
        Me.txtFirstName7.Name = "txtFirstName7"
        Me.txtFirstName7.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName7.TabIndex = 25
        '
        'cboAge8
        '
        Me.cboAge8.FormattingEnabled = True
        Me.cboAge8.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge8.Location = New System.Drawing.Point(280, 235)
        Me.cboAge8.MaxLength = 8
        Me.cboAge8.Name = "cboAge8"
        Me.cboAge8.Size = New System.Drawing.Size(51, 21)
        Me.cboAge8.TabIndex = 31
        '
        'cboTitle8
        '
        Me.cboTitle8.FormattingEnabled = True
        Me.cboTitle8.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle8.Location = New System.Drawing.Point(226, 235)
        Me.cboTitle8.MaxLength = 8
        Me.cboTitle8.Name = "cboTitle8"
        Me.cboTitle8.Size = New System.Drawing.Size(48, 21)
        Me.cboTitle8.TabIndex = 30
        '
        'txtLastName8
        '
        Me.txtLastName8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName8.Location = New System.Drawing.Point(15, 235)
        Me.txtLastName8.MaxLength = 30
        Me.txtLastName8.Name = "txtLastName8"
        Me.txtLastName8.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName8.TabIndex = 28
        '
        'txtFirstName8
        '
        Me.txtFirstName8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName8.Location = New System.Drawing.Point(121, 235)
        Me.txtFirstName8.MaxLength = 30
        Me.txtFirstName8.Name = "txtFirstName8"
        Me.txtFirstName8.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName8.TabIndex = 29
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(61, 275)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(222, 23)
        Me.lblErr.TabIndex = 34
        '
        'frmPaxNames
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(348, 335)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboAge8)
        Me.Controls.Add(Me.cboTitle8)
        Me.Controls.Add(Me.txtLastName8)
        Me.Controls.Add(Me.txtFirstName8)
        Me.Controls.Add(Me.cboAge7)
        Me.Controls.Add(Me.cboTitle7)
        Me.Controls.Add(Me.txtLastName7)
        Me.Controls.Add(Me.txtFirstName7)
        Me.Controls.Add(Me.cboAge6)
        Me.Controls.Add(Me.cboTitle6)
        Me.Controls.Add(Me.txtLastName6)
        Me.Controls.Add(Me.txtFirstName6)
        Me.Controls.Add(Me.cboAge5)
        Me.Controls.Add(Me.cboTitle5)
        Me.Controls.Add(Me.txtLastName5)
        Me.Controls.Add(Me.txtFirstName5)
        Me.Controls.Add(Me.cboAge4)
        Me.Controls.Add(Me.cboTitle4)
        Me.Controls.Add(Me.txtLastName4)
        Me.Controls.Add(Me.txtFirstName4)
        Me.Controls.Add(Me.cboAge3)
        Me.Controls.Add(Me.cboTitle3)
        Me.Controls.Add(Me.txtLastName3)
        Me.Controls.Add(Me.txtFirstName3)
        Me.Controls.Add(Me.cboAge2)
        Me.Controls.Add(Me.cboTitle2)
        Me.Controls.Add(Me.txtLastName2)
        Me.Controls.Add(Me.txtFirstName2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.cboAge1)
        Me.Controls.Add(Me.cboTitle1)
        Me.Controls.Add(Me.txtLastName1)
        Me.Controls.Add(Me.txtFirstName1)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPaxNames"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Passenger Names"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboTitle1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName1 As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents cboAge1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboAge2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName2 As System.Windows.Forms.TextBox
    Friend WithEvents cboAge3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName3 As System.Windows.Forms.TextBox
    Friend WithEvents cboAge4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName4 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName4 As System.Windows.Forms.TextBox
    Friend WithEvents cboAge5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle5 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName5 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName5 As System.Windows.Forms.TextBox
    Friend WithEvents cboAge6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle6 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName6 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName6 As System.Windows.Forms.TextBox
    Friend WithEvents cboAge7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle7 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName7 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName7 As System.Windows.Forms.TextBox
    Friend WithEvents cboAge8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboTitle8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtLastName8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName8 As System.Windows.Forms.TextBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
End Class
