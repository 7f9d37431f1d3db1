<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientInfo))
        Me.lblAdressee = New System.Windows.Forms.Label()
        Me.lbladdr1 = New System.Windows.Forms.Label()
        Me.lbladdr2 = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.lblCtry = New System.Windows.Forms.Label()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.lblAltPh = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblAIAN = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.txtAddressee = New System.Windows.Forms.TextBox()
        Me.txtAddr1 = New System.Windows.Forms.TextBox()
        Me.txtAddr2 = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtAIAN = New System.Windows.Forms.TextBox()
        Me.txtPhArea = New System.Windows.Forms.TextBox()
        Me.txtAltPhArea = New System.Windows.Forms.TextBox()
        Me.txtFaxArea = New System.Windows.Forms.TextBox()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cboTitle = New System.Windows.Forms.ComboBox()
        Me.cbAddPax = New System.Windows.Forms.CheckBox()
        Me.lblAge = New System.Windows.Forms.Label()
        Me.cboAge = New System.Windows.Forms.ComboBox()
        Me.cboPhDesc = New System.Windows.Forms.ComboBox()
        Me.cboAltPhDesc = New System.Windows.Forms.ComboBox()
        Me.cboFaxDesc = New System.Windows.Forms.ComboBox()
        Me.lblErr = New System.Windows.Forms.Label()
        Me.txtPhNum = New System.Windows.Forms.TextBox()
        Me.txtAltPhNum = New System.Windows.Forms.TextBox()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblAdressee
        '
        Me.lblAdressee.AutoSize = True
        Me.lblAdressee.ForeColor = System.Drawing.Color.Red
        Me.lblAdressee.Location = New System.Drawing.Point(11, 49)
        Me.lblAdressee.Name = "lblAdressee"
        Me.lblAdressee.Size = New System.Drawing.Size(57, 13)
        Me.lblAdressee.TabIndex = 29
        Me.lblAdressee.Text = "Addressee"
        '
        'lbladdr1
        '
        Me.lbladdr1.AutoSize = True
        Me.lbladdr1.ForeColor = System.Drawing.Color.Red
        Me.lbladdr1.Location = New System.Drawing.Point(11, 87)
        Me.lbladdr1.Name = "lbladdr1"
        Me.lbladdr1.Size = New System.Drawing.Size(54, 13)
        Me.lbladdr1.TabIndex = 31
        Me.lbladdr1.Text = "Address 1"
        '
        'lbladdr2
        '
        Me.lbladdr2.AutoSize = True
        Me.lbladdr2.Location = New System.Drawing.Point(222, 87)
        Me.lbladdr2.Name = "lbladdr2"
        Me.lbladdr2.Size = New System.Drawing.Size(54, 13)
        Me.lbladdr2.TabIndex = 32
        Me.lbladdr2.Text = "Address 2"
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.ForeColor = System.Drawing.Color.Red
        Me.lblCity.Location = New System.Drawing.Point(11, 126)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(24, 13)
        Me.lblCity.TabIndex = 33
        Me.lblCity.Text = "City"
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.ForeColor = System.Drawing.Color.Red
        Me.lblState.Location = New System.Drawing.Point(164, 126)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 34
        Me.lblState.Text = "State"
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.ForeColor = System.Drawing.Color.Red
        Me.lblZip.Location = New System.Drawing.Point(200, 126)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(84, 13)
        Me.lblZip.TabIndex = 35
        Me.lblZip.Text = "Zip/Postal Code"
        '
        'lblCtry
        '
        Me.lblCtry.AutoSize = True
        Me.lblCtry.Location = New System.Drawing.Point(290, 126)
        Me.lblCtry.Name = "lblCtry"
        Me.lblCtry.Size = New System.Drawing.Size(43, 13)
        Me.lblCtry.TabIndex = 36
        Me.lblCtry.Text = "Country"
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.ForeColor = System.Drawing.Color.Red
        Me.lblPhone.Location = New System.Drawing.Point(11, 175)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(38, 13)
        Me.lblPhone.TabIndex = 37
        Me.lblPhone.Text = "Phone"
        '
        'lblAltPh
        '
        Me.lblAltPh.AutoSize = True
        Me.lblAltPh.Location = New System.Drawing.Point(153, 173)
        Me.lblAltPh.Name = "lblAltPh"
        Me.lblAltPh.Size = New System.Drawing.Size(53, 13)
        Me.lblAltPh.TabIndex = 38
        Me.lblAltPh.Text = "Alt Phone"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(292, 173)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(46, 13)
        Me.lblFax.TabIndex = 39
        Me.lblFax.Text = "Fax/Oth"
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmail.Location = New System.Drawing.Point(11, 222)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(32, 13)
        Me.lblEmail.TabIndex = 40
        Me.lblEmail.Text = "Email"
        '
        'lblAIAN
        '
        Me.lblAIAN.AutoSize = True
        Me.lblAIAN.ForeColor = System.Drawing.Color.Red
        Me.lblAIAN.Location = New System.Drawing.Point(260, 222)
        Me.lblAIAN.Name = "lblAIAN"
        Me.lblAIAN.Size = New System.Drawing.Size(92, 13)
        Me.lblAIAN.TabIndex = 41
        Me.lblAIAN.Text = "Client Interface ID"
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnBack.Location = New System.Drawing.Point(123, 295)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 24
        Me.btnBack.Text = "&Previous"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(232, 295)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 23
        Me.btnOk.Text = "&Next"
        '
        'txtAddressee
        '
        Me.txtAddressee.BackColor = System.Drawing.Color.LightYellow
        Me.txtAddressee.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddressee.Location = New System.Drawing.Point(11, 64)
        Me.txtAddressee.MaxLength = 30
        Me.txtAddressee.Name = "txtAddressee"
        Me.txtAddressee.Size = New System.Drawing.Size(204, 20)
        Me.txtAddressee.TabIndex = 4
        '
        'txtAddr1
        '
        Me.txtAddr1.BackColor = System.Drawing.Color.LightYellow
        Me.txtAddr1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddr1.Location = New System.Drawing.Point(11, 103)
        Me.txtAddr1.MaxLength = 30
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(204, 20)
        Me.txtAddr1.TabIndex = 5
        '
        'txtAddr2
        '
        Me.txtAddr2.CausesValidation = False
        Me.txtAddr2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddr2.Location = New System.Drawing.Point(224, 103)
        Me.txtAddr2.MaxLength = 30
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Size = New System.Drawing.Size(97, 20)
        Me.txtAddr2.TabIndex = 6
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.Color.LightYellow
        Me.txtCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCity.Location = New System.Drawing.Point(11, 141)
        Me.txtCity.MaxLength = 30
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(147, 20)
        Me.txtCity.TabIndex = 7
        '
        'txtState
        '
        Me.txtState.BackColor = System.Drawing.Color.LightYellow
        Me.txtState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState.Location = New System.Drawing.Point(164, 142)
        Me.txtState.MaxLength = 2
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(26, 20)
        Me.txtState.TabIndex = 8
        '
        'txtZip
        '
        Me.txtZip.BackColor = System.Drawing.Color.LightYellow
        Me.txtZip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZip.Location = New System.Drawing.Point(200, 142)
        Me.txtZip.MaxLength = 15
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(80, 20)
        Me.txtZip.TabIndex = 9
        '
        'txtCountry
        '
        Me.txtCountry.CausesValidation = False
        Me.txtCountry.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCountry.Location = New System.Drawing.Point(290, 142)
        Me.txtCountry.MaxLength = 30
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(105, 20)
        Me.txtCountry.TabIndex = 10
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmail.CausesValidation = False
        Me.txtEmail.Location = New System.Drawing.Point(11, 238)
        Me.txtEmail.MaxLength = 35
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(241, 20)
        Me.txtEmail.TabIndex = 20
        '
        'txtAIAN
        '
        Me.txtAIAN.BackColor = System.Drawing.Color.LightYellow
        Me.txtAIAN.CausesValidation = False
        Me.txtAIAN.Location = New System.Drawing.Point(263, 238)
        Me.txtAIAN.MaxLength = 10
        Me.txtAIAN.Name = "txtAIAN"
        Me.txtAIAN.Size = New System.Drawing.Size(74, 20)
        Me.txtAIAN.TabIndex = 21
        '
        'txtPhArea
        '
        Me.txtPhArea.BackColor = System.Drawing.Color.LightYellow
        Me.txtPhArea.Location = New System.Drawing.Point(11, 189)
        Me.txtPhArea.MaxLength = 3
        Me.txtPhArea.Name = "txtPhArea"
        Me.txtPhArea.Size = New System.Drawing.Size(25, 20)
        Me.txtPhArea.TabIndex = 11
        '
        'txtAltPhArea
        '
        Me.txtAltPhArea.CausesValidation = False
        Me.txtAltPhArea.Location = New System.Drawing.Point(152, 189)
        Me.txtAltPhArea.MaxLength = 3
        Me.txtAltPhArea.Name = "txtAltPhArea"
        Me.txtAltPhArea.Size = New System.Drawing.Size(25, 20)
        Me.txtAltPhArea.TabIndex = 14
        '
        'txtFaxArea
        '
        Me.txtFaxArea.CausesValidation = False
        Me.txtFaxArea.Location = New System.Drawing.Point(295, 189)
        Me.txtFaxArea.MaxLength = 3
        Me.txtFaxArea.Name = "txtFaxArea"
        Me.txtFaxArea.Size = New System.Drawing.Size(25, 20)
        Me.txtFaxArea.TabIndex = 17
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.ForeColor = System.Drawing.Color.Red
        Me.lblLastName.Location = New System.Drawing.Point(11, 6)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(58, 13)
        Me.lblLastName.TabIndex = 27
        Me.lblLastName.Text = "Last Name"
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.ForeColor = System.Drawing.Color.Red
        Me.lblFirstName.Location = New System.Drawing.Point(111, 6)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(57, 13)
        Me.lblFirstName.TabIndex = 26
        Me.lblFirstName.Text = "First Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.Color.LightYellow
        Me.txtFirstName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFirstName.Location = New System.Drawing.Point(115, 22)
        Me.txtFirstName.MaxLength = 30
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(98, 20)
        Me.txtFirstName.TabIndex = 1
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.Color.LightYellow
        Me.txtLastName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastName.Location = New System.Drawing.Point(11, 22)
        Me.txtLastName.MaxLength = 30
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(98, 20)
        Me.txtLastName.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(219, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(27, 13)
        Me.lblTitle.TabIndex = 25
        Me.lblTitle.Text = "Title"
        '
        'cboTitle
        '
        Me.cboTitle.CausesValidation = False
        Me.cboTitle.FormattingEnabled = True
        Me.cboTitle.Items.AddRange(New Object() {"", "MR", "MS", "MRS", "DR", "REV"})
        Me.cboTitle.Location = New System.Drawing.Point(219, 22)
        Me.cboTitle.MaxLength = 8
        Me.cboTitle.Name = "cboTitle"
        Me.cboTitle.Size = New System.Drawing.Size(41, 21)
        Me.cboTitle.TabIndex = 2
        '
        'cbAddPax
        '
        Me.cbAddPax.AutoSize = True
        Me.cbAddPax.Location = New System.Drawing.Point(11, 264)
        Me.cbAddPax.Name = "cbAddPax"
        Me.cbAddPax.Size = New System.Drawing.Size(103, 17)
        Me.cbAddPax.TabIndex = 22
        Me.cbAddPax.Text = "Add &Passengers"
        Me.cbAddPax.UseVisualStyleBackColor = True
        '
        'lblAge
        '
        Me.lblAge.AutoSize = True
        Me.lblAge.Location = New System.Drawing.Point(266, 6)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(26, 13)
        Me.lblAge.TabIndex = 28
        Me.lblAge.Text = "Age"
        '
        'cboAge
        '
        Me.cboAge.CausesValidation = False
        Me.cboAge.FormattingEnabled = True
        Me.cboAge.Items.AddRange(New Object() {"", "ADT", "CHD", "INF"})
        Me.cboAge.Location = New System.Drawing.Point(266, 22)
        Me.cboAge.MaxLength = 8
        Me.cboAge.Name = "cboAge"
        Me.cboAge.Size = New System.Drawing.Size(48, 21)
        Me.cboAge.TabIndex = 3
        '
        'cboPhDesc
        '
        Me.cboPhDesc.BackColor = System.Drawing.SystemColors.Window
        Me.cboPhDesc.FormattingEnabled = True
        Me.cboPhDesc.Items.AddRange(New Object() {"", "H", "B", "R", "C", "EXT"})
        Me.cboPhDesc.Location = New System.Drawing.Point(98, 189)
        Me.cboPhDesc.MaxLength = 10
        Me.cboPhDesc.Name = "cboPhDesc"
        Me.cboPhDesc.Size = New System.Drawing.Size(41, 21)
        Me.cboPhDesc.TabIndex = 13
        '
        'cboAltPhDesc
        '
        Me.cboAltPhDesc.CausesValidation = False
        Me.cboAltPhDesc.FormattingEnabled = True
        Me.cboAltPhDesc.Items.AddRange(New Object() {"", "C", "B", "R", "H", "EXT"})
        Me.cboAltPhDesc.Location = New System.Drawing.Point(243, 189)
        Me.cboAltPhDesc.MaxLength = 10
        Me.cboAltPhDesc.Name = "cboAltPhDesc"
        Me.cboAltPhDesc.Size = New System.Drawing.Size(41, 21)
        Me.cboAltPhDesc.TabIndex = 16
        '
        'cboFaxDesc
        '
        Me.cboFaxDesc.CausesValidation = False
        Me.cboFaxDesc.FormattingEnabled = True
        Me.cboFaxDesc.Items.AddRange(New Object() {"", "F", "B", "R", "C", "EXT"})
        Me.cboFaxDesc.Location = New System.Drawing.Point(384, 188)
        Me.cboFaxDesc.MaxLength = 10
        Me.cboFaxDesc.Name = "cboFaxDesc"
        Me.cboFaxDesc.Size = New System.Drawing.Size(41, 21)
        Me.cboFaxDesc.TabIndex = 19
        '
        'lblErr
        '
        Me.lblErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(136, 264)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(259, 20)
        Me.lblErr.TabIndex = 30
        '
        'txtPhNum
        '
        Me.txtPhNum.BackColor = System.Drawing.Color.LightYellow
        Me.txtPhNum.Location = New System.Drawing.Point(41, 190)
        Me.txtPhNum.MaxLength = 8
        Me.txtPhNum.Name = "txtPhNum"
        Me.txtPhNum.Size = New System.Drawing.Size(52, 20)
        Me.txtPhNum.TabIndex = 12
        '
        'txtAltPhNum
        '
        Me.txtAltPhNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltPhNum.Location = New System.Drawing.Point(184, 190)
        Me.txtAltPhNum.MaxLength = 8
        Me.txtAltPhNum.Name = "txtAltPhNum"
        Me.txtAltPhNum.Size = New System.Drawing.Size(52, 20)
        Me.txtAltPhNum.TabIndex = 15
        '
        'txtFaxNum
        '
        Me.txtFaxNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtFaxNum.Location = New System.Drawing.Point(326, 190)
        Me.txtFaxNum.MaxLength = 8
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.Size = New System.Drawing.Size(52, 20)
        Me.txtFaxNum.TabIndex = 18
        '
        'frmClientInfo
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(453, 342)
        Me.Controls.Add(Me.txtFaxNum)
        Me.Controls.Add(Me.txtAltPhNum)
        Me.Controls.Add(Me.txtPhNum)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.cboFaxDesc)
        Me.Controls.Add(Me.cboAltPhDesc)
        Me.Controls.Add(Me.cboPhDesc)
        Me.Controls.Add(Me.lblAge)
        Me.Controls.Add(Me.cboAge)
        Me.Controls.Add(Me.cbAddPax)
        Me.Controls.Add(Me.cboTitle)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.txtFaxArea)
        Me.Controls.Add(Me.txtAltPhArea)
        Me.Controls.Add(Me.txtPhArea)
        Me.Controls.Add(Me.txtAIAN)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.txtAddr2)
        Me.Controls.Add(Me.txtAddr1)
        Me.Controls.Add(Me.txtAddressee)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblAIAN)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.lblAltPh)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.lblCtry)
        Me.Controls.Add(Me.lblZip)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.lbladdr2)
        Me.Controls.Add(Me.lbladdr1)
        Me.Controls.Add(Me.lblAdressee)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmClientInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub

    Friend WithEvents lblAdressee As System.Windows.Forms.Label
    Friend WithEvents lbladdr1 As System.Windows.Forms.Label
    Friend WithEvents lbladdr2 As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents lblCtry As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblAltPh As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblAIAN As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents txtAddressee As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtAIAN As System.Windows.Forms.TextBox
    Friend WithEvents txtPhArea As System.Windows.Forms.TextBox
    Friend WithEvents txtAltPhArea As System.Windows.Forms.TextBox
    Friend WithEvents txtFaxArea As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cboTitle As System.Windows.Forms.ComboBox
    Friend WithEvents cbAddPax As System.Windows.Forms.CheckBox
    Friend WithEvents lblAge As System.Windows.Forms.Label
    Friend WithEvents cboAge As System.Windows.Forms.ComboBox
    Friend WithEvents cboPhDesc As System.Windows.Forms.ComboBox
    Friend WithEvents cboAltPhDesc As System.Windows.Forms.ComboBox
    Friend WithEvents cboFaxDesc As System.Windows.Forms.ComboBox
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents txtPhNum As System.Windows.Forms.TextBox
    Friend WithEvents txtAltPhNum As System.Windows.Forms.TextBox
    Friend WithEvents txtFaxNum As System.Windows.Forms.TextBox
End Class
