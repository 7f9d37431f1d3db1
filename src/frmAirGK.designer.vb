<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAirGK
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAirGK))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpDepDate1 = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboNumPax = New System.Windows.Forms.ComboBox
        Me.txtAL1 = New System.Windows.Forms.TextBox
        Me.txtFlt1 = New System.Windows.Forms.TextBox
        Me.txtDepCity1 = New System.Windows.Forms.TextBox
        Me.txtArrCity1 = New System.Windows.Forms.TextBox
        Me.cboClass1 = New System.Windows.Forms.ComboBox
        Me.dtpDepTime1 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime1 = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtRecLoc = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.dtpArrTime2 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime2 = New System.Windows.Forms.DateTimePicker
        Me.cboClass2 = New System.Windows.Forms.ComboBox
        Me.txtArrCity2 = New System.Windows.Forms.TextBox
        Me.txtDepCity2 = New System.Windows.Forms.TextBox
        Me.txtFlt2 = New System.Windows.Forms.TextBox
        Me.txtAL2 = New System.Windows.Forms.TextBox
        Me.dtpDepDate2 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime4 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime4 = New System.Windows.Forms.DateTimePicker
        Me.cboClass4 = New System.Windows.Forms.ComboBox
        Me.txtArrCity4 = New System.Windows.Forms.TextBox
        Me.txtDepCity4 = New System.Windows.Forms.TextBox
        Me.txtFlt4 = New System.Windows.Forms.TextBox
        Me.txtAL4 = New System.Windows.Forms.TextBox
        Me.dtpDepDate4 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime3 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime3 = New System.Windows.Forms.DateTimePicker
        Me.cboClass3 = New System.Windows.Forms.ComboBox
        Me.txtArrCity3 = New System.Windows.Forms.TextBox
        Me.txtDepCity3 = New System.Windows.Forms.TextBox
        Me.txtFlt3 = New System.Windows.Forms.TextBox
        Me.txtAL3 = New System.Windows.Forms.TextBox
        Me.dtpDepDate3 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime8 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime8 = New System.Windows.Forms.DateTimePicker
        Me.cboClass8 = New System.Windows.Forms.ComboBox
        Me.txtArrCity8 = New System.Windows.Forms.TextBox
        Me.txtDepCity8 = New System.Windows.Forms.TextBox
        Me.txtFlt8 = New System.Windows.Forms.TextBox
        Me.txtAL8 = New System.Windows.Forms.TextBox
        Me.dtpDepDate8 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime7 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime7 = New System.Windows.Forms.DateTimePicker
        Me.cboClass7 = New System.Windows.Forms.ComboBox
        Me.txtArrCity7 = New System.Windows.Forms.TextBox
        Me.txtDepCity7 = New System.Windows.Forms.TextBox
        Me.txtFlt7 = New System.Windows.Forms.TextBox
        Me.txtAL7 = New System.Windows.Forms.TextBox
        Me.dtpDepDate7 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime6 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime6 = New System.Windows.Forms.DateTimePicker
        Me.cboClass6 = New System.Windows.Forms.ComboBox
        Me.txtArrCity6 = New System.Windows.Forms.TextBox
        Me.txtDepCity6 = New System.Windows.Forms.TextBox
        Me.txtFlt6 = New System.Windows.Forms.TextBox
        Me.txtAL6 = New System.Windows.Forms.TextBox
        Me.dtpDepDate6 = New System.Windows.Forms.DateTimePicker
        Me.dtpArrTime5 = New System.Windows.Forms.DateTimePicker
        Me.dtpDepTime5 = New System.Windows.Forms.DateTimePicker
        Me.cboClass5 = New System.Windows.Forms.ComboBox
        Me.txtArrCity5 = New System.Windows.Forms.TextBox
        Me.txtDepCity5 = New System.Windows.Forms.TextBox
        Me.txtFlt5 = New System.Windows.Forms.TextBox
        Me.txtAL5 = New System.Windows.Forms.TextBox
        Me.dtpDepDate5 = New System.Windows.Forms.DateTimePicker
        Me.lblSeg1 = New System.Windows.Forms.Label
        Me.lblSeg2 = New System.Windows.Forms.Label
        Me.lblSeg3 = New System.Windows.Forms.Label
        Me.lblSeg4 = New System.Windows.Forms.Label
        Me.lblSeg5 = New System.Windows.Forms.Label
        Me.lblSeg6 = New System.Windows.Forms.Label
        Me.lblSeg7 = New System.Windows.Forms.Label
        Me.lblSeg8 = New System.Windows.Forms.Label
        Me.lblErr = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.cbxAcctng = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(249, 313)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 66
        Me.btnOk.Text = "&Next"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.CausesValidation = False
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Location = New System.Drawing.Point(154, 313)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 67
        Me.btnBack.Text = "&Previous"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Airline"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Flight #"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(140, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Class"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(270, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Dep City"
        '
        'dtpDepDate1
        '
        Me.dtpDepDate1.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate1.Location = New System.Drawing.Point(184, 67)
        Me.dtpDepDate1.Name = "dtpDepDate1"
        Me.dtpDepDate1.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate1.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(184, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Depart Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(323, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Arr City"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(376, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Dep Time"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(452, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Arr Time"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(12, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Number Passengers"
        '
        'cboNumPax
        '
        Me.cboNumPax.BackColor = System.Drawing.Color.LightYellow
        Me.cboNumPax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumPax.FormattingEnabled = True
        Me.cboNumPax.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cboNumPax.Location = New System.Drawing.Point(121, 5)
        Me.cboNumPax.Name = "cboNumPax"
        Me.cboNumPax.Size = New System.Drawing.Size(48, 21)
        Me.cboNumPax.TabIndex = 0
        '
        'txtAL1
        '
        Me.txtAL1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL1.Location = New System.Drawing.Point(37, 67)
        Me.txtAL1.MaxLength = 2
        Me.txtAL1.Name = "txtAL1"
        Me.txtAL1.Size = New System.Drawing.Size(50, 20)
        Me.txtAL1.TabIndex = 2
        Me.txtAL1.WordWrap = False
        '
        'txtFlt1
        '
        Me.txtFlt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt1.Location = New System.Drawing.Point(96, 67)
        Me.txtFlt1.MaxLength = 5
        Me.txtFlt1.Name = "txtFlt1"
        Me.txtFlt1.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt1.TabIndex = 3
        '
        'txtDepCity1
        '
        Me.txtDepCity1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity1.Location = New System.Drawing.Point(270, 67)
        Me.txtDepCity1.MaxLength = 3
        Me.txtDepCity1.Name = "txtDepCity1"
        Me.txtDepCity1.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity1.TabIndex = 6
        '
        'txtArrCity1
        '
        Me.txtArrCity1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity1.Location = New System.Drawing.Point(323, 67)
        Me.txtArrCity1.MaxLength = 3
        Me.txtArrCity1.Name = "txtArrCity1"
        Me.txtArrCity1.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity1.TabIndex = 7
        '
        'cboClass1
        '
        Me.cboClass1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass1.FormattingEnabled = True
        Me.cboClass1.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass1.Location = New System.Drawing.Point(140, 67)
        Me.cboClass1.Name = "cboClass1"
        Me.cboClass1.Size = New System.Drawing.Size(35, 21)
        Me.cboClass1.TabIndex = 4
        '
        'dtpDepTime1
        '
        Me.dtpDepTime1.CustomFormat = "hh:mm t"
        Me.dtpDepTime1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime1.Location = New System.Drawing.Point(376, 66)
        Me.dtpDepTime1.Name = "dtpDepTime1"
        Me.dtpDepTime1.ShowUpDown = True
        Me.dtpDepTime1.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime1.TabIndex = 8
        '
        'dtpArrTime1
        '
        Me.dtpArrTime1.CustomFormat = "hh:mm t"
        Me.dtpArrTime1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime1.Location = New System.Drawing.Point(452, 67)
        Me.dtpArrTime1.Name = "dtpArrTime1"
        Me.dtpArrTime1.ShowUpDown = True
        Me.dtpArrTime1.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime1.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(255, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Record Locator"
        '
        'txtRecLoc
        '
        Me.txtRecLoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRecLoc.Location = New System.Drawing.Point(342, 6)
        Me.txtRecLoc.MaxLength = 6
        Me.txtRecLoc.Name = "txtRecLoc"
        Me.txtRecLoc.Size = New System.Drawing.Size(57, 20)
        Me.txtRecLoc.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(405, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "(Optional)"
        '
        'dtpArrTime2
        '
        Me.dtpArrTime2.CustomFormat = "hh:mm t"
        Me.dtpArrTime2.Enabled = False
        Me.dtpArrTime2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime2.Location = New System.Drawing.Point(452, 95)
        Me.dtpArrTime2.Name = "dtpArrTime2"
        Me.dtpArrTime2.ShowUpDown = True
        Me.dtpArrTime2.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime2.TabIndex = 17
        '
        'dtpDepTime2
        '
        Me.dtpDepTime2.CustomFormat = "hh:mm t"
        Me.dtpDepTime2.Enabled = False
        Me.dtpDepTime2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime2.Location = New System.Drawing.Point(376, 95)
        Me.dtpDepTime2.Name = "dtpDepTime2"
        Me.dtpDepTime2.ShowUpDown = True
        Me.dtpDepTime2.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime2.TabIndex = 16
        '
        'cboClass2
        '
        Me.cboClass2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass2.Enabled = False
        Me.cboClass2.FormattingEnabled = True
        Me.cboClass2.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass2.Location = New System.Drawing.Point(140, 95)
        Me.cboClass2.Name = "cboClass2"
        Me.cboClass2.Size = New System.Drawing.Size(35, 21)
        Me.cboClass2.TabIndex = 12
        '
        'txtArrCity2
        '
        Me.txtArrCity2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity2.Enabled = False
        Me.txtArrCity2.Location = New System.Drawing.Point(323, 95)
        Me.txtArrCity2.MaxLength = 3
        Me.txtArrCity2.Name = "txtArrCity2"
        Me.txtArrCity2.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity2.TabIndex = 15
        '
        'txtDepCity2
        '
        Me.txtDepCity2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity2.Enabled = False
        Me.txtDepCity2.Location = New System.Drawing.Point(270, 95)
        Me.txtDepCity2.MaxLength = 3
        Me.txtDepCity2.Name = "txtDepCity2"
        Me.txtDepCity2.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity2.TabIndex = 14
        '
        'txtFlt2
        '
        Me.txtFlt2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt2.Enabled = False
        Me.txtFlt2.Location = New System.Drawing.Point(96, 95)
        Me.txtFlt2.MaxLength = 5
        Me.txtFlt2.Name = "txtFlt2"
        Me.txtFlt2.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt2.TabIndex = 11
        '
        'txtAL2
        '
        Me.txtAL2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL2.Enabled = False
        Me.txtAL2.Location = New System.Drawing.Point(37, 95)
        Me.txtAL2.MaxLength = 2
        Me.txtAL2.Name = "txtAL2"
        Me.txtAL2.Size = New System.Drawing.Size(50, 20)
        Me.txtAL2.TabIndex = 10
        Me.txtAL2.WordWrap = False
        '
        'dtpDepDate2
        '
        Me.dtpDepDate2.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate2.Enabled = False
        Me.dtpDepDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate2.Location = New System.Drawing.Point(184, 95)
        Me.dtpDepDate2.Name = "dtpDepDate2"
        Me.dtpDepDate2.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate2.TabIndex = 13
        '
        'dtpArrTime4
        '
        Me.dtpArrTime4.CustomFormat = "hh:mm t"
        Me.dtpArrTime4.Enabled = False
        Me.dtpArrTime4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime4.Location = New System.Drawing.Point(452, 151)
        Me.dtpArrTime4.Name = "dtpArrTime4"
        Me.dtpArrTime4.ShowUpDown = True
        Me.dtpArrTime4.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime4.TabIndex = 33
        '
        'dtpDepTime4
        '
        Me.dtpDepTime4.CustomFormat = "hh:mm t"
        Me.dtpDepTime4.Enabled = False
        Me.dtpDepTime4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime4.Location = New System.Drawing.Point(376, 151)
        Me.dtpDepTime4.Name = "dtpDepTime4"
        Me.dtpDepTime4.ShowUpDown = True
        Me.dtpDepTime4.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime4.TabIndex = 32
        '
        'cboClass4
        '
        Me.cboClass4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass4.Enabled = False
        Me.cboClass4.FormattingEnabled = True
        Me.cboClass4.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass4.Location = New System.Drawing.Point(140, 151)
        Me.cboClass4.Name = "cboClass4"
        Me.cboClass4.Size = New System.Drawing.Size(35, 21)
        Me.cboClass4.TabIndex = 28
        '
        'txtArrCity4
        '
        Me.txtArrCity4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity4.Enabled = False
        Me.txtArrCity4.Location = New System.Drawing.Point(323, 151)
        Me.txtArrCity4.MaxLength = 3
        Me.txtArrCity4.Name = "txtArrCity4"
        Me.txtArrCity4.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity4.TabIndex = 31
        '
        'txtDepCity4
        '
        Me.txtDepCity4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity4.Enabled = False
        Me.txtDepCity4.Location = New System.Drawing.Point(270, 151)
        Me.txtDepCity4.MaxLength = 3
        Me.txtDepCity4.Name = "txtDepCity4"
        Me.txtDepCity4.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity4.TabIndex = 30
        '
        'txtFlt4
        '
        Me.txtFlt4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt4.Enabled = False
        Me.txtFlt4.Location = New System.Drawing.Point(96, 151)
        Me.txtFlt4.MaxLength = 5
        Me.txtFlt4.Name = "txtFlt4"
        Me.txtFlt4.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt4.TabIndex = 27
        '
        'txtAL4
        '
        Me.txtAL4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL4.Enabled = False
        Me.txtAL4.Location = New System.Drawing.Point(37, 151)
        Me.txtAL4.MaxLength = 2
        Me.txtAL4.Name = "txtAL4"
        Me.txtAL4.Size = New System.Drawing.Size(50, 20)
        Me.txtAL4.TabIndex = 26
        Me.txtAL4.WordWrap = False
        '
        'dtpDepDate4
        '
        Me.dtpDepDate4.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate4.Enabled = False
        Me.dtpDepDate4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate4.Location = New System.Drawing.Point(184, 151)
        Me.dtpDepDate4.Name = "dtpDepDate4"
        Me.dtpDepDate4.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate4.TabIndex = 29
        '
        'dtpArrTime3
        '
        Me.dtpArrTime3.CustomFormat = "hh:mm t"
        Me.dtpArrTime3.Enabled = False
        Me.dtpArrTime3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime3.Location = New System.Drawing.Point(452, 123)
        Me.dtpArrTime3.Name = "dtpArrTime3"
        Me.dtpArrTime3.ShowUpDown = True
        Me.dtpArrTime3.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime3.TabIndex = 25
        '
        'dtpDepTime3
        '
        Me.dtpDepTime3.CustomFormat = "hh:mm t"
        Me.dtpDepTime3.Enabled = False
        Me.dtpDepTime3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime3.Location = New System.Drawing.Point(376, 123)
        Me.dtpDepTime3.Name = "dtpDepTime3"
        Me.dtpDepTime3.ShowUpDown = True
        Me.dtpDepTime3.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime3.TabIndex = 24
        '
        'cboClass3
        '
        Me.cboClass3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass3.Enabled = False
        Me.cboClass3.FormattingEnabled = True
        Me.cboClass3.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass3.Location = New System.Drawing.Point(140, 123)
        Me.cboClass3.Name = "cboClass3"
        Me.cboClass3.Size = New System.Drawing.Size(35, 21)
        Me.cboClass3.TabIndex = 20
        '
        'txtArrCity3
        '
        Me.txtArrCity3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity3.Enabled = False
        Me.txtArrCity3.Location = New System.Drawing.Point(323, 123)
        Me.txtArrCity3.MaxLength = 3
        Me.txtArrCity3.Name = "txtArrCity3"
        Me.txtArrCity3.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity3.TabIndex = 23
        '
        'txtDepCity3
        '
        Me.txtDepCity3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity3.Enabled = False
        Me.txtDepCity3.Location = New System.Drawing.Point(270, 123)
        Me.txtDepCity3.MaxLength = 3
        Me.txtDepCity3.Name = "txtDepCity3"
        Me.txtDepCity3.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity3.TabIndex = 22
        '
        'txtFlt3
        '
        Me.txtFlt3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt3.Enabled = False
        Me.txtFlt3.Location = New System.Drawing.Point(96, 123)
        Me.txtFlt3.MaxLength = 5
        Me.txtFlt3.Name = "txtFlt3"
        Me.txtFlt3.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt3.TabIndex = 19
        '
        'txtAL3
        '
        Me.txtAL3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL3.Enabled = False
        Me.txtAL3.Location = New System.Drawing.Point(37, 123)
        Me.txtAL3.MaxLength = 2
        Me.txtAL3.Name = "txtAL3"
        Me.txtAL3.Size = New System.Drawing.Size(50, 20)
        Me.txtAL3.TabIndex = 18
        Me.txtAL3.WordWrap = False
        '
        'dtpDepDate3
        '
        Me.dtpDepDate3.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate3.Enabled = False
        Me.dtpDepDate3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate3.Location = New System.Drawing.Point(184, 123)
        Me.dtpDepDate3.Name = "dtpDepDate3"
        Me.dtpDepDate3.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate3.TabIndex = 21
        '
        'dtpArrTime8
        '
        Me.dtpArrTime8.CustomFormat = "hh:mm t"
        Me.dtpArrTime8.Enabled = False
        Me.dtpArrTime8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime8.Location = New System.Drawing.Point(452, 263)
        Me.dtpArrTime8.Name = "dtpArrTime8"
        Me.dtpArrTime8.ShowUpDown = True
        Me.dtpArrTime8.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime8.TabIndex = 65
        '
        'dtpDepTime8
        '
        Me.dtpDepTime8.CustomFormat = "hh:mm t"
        Me.dtpDepTime8.Enabled = False
        Me.dtpDepTime8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime8.Location = New System.Drawing.Point(376, 263)
        Me.dtpDepTime8.Name = "dtpDepTime8"
        Me.dtpDepTime8.ShowUpDown = True
        Me.dtpDepTime8.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime8.TabIndex = 64
        '
        'cboClass8
        '
        Me.cboClass8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass8.Enabled = False
        Me.cboClass8.FormattingEnabled = True
        Me.cboClass8.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass8.Location = New System.Drawing.Point(140, 263)
        Me.cboClass8.Name = "cboClass8"
        Me.cboClass8.Size = New System.Drawing.Size(35, 21)
        Me.cboClass8.TabIndex = 60
        '
        'txtArrCity8
        '
        Me.txtArrCity8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity8.Enabled = False
        Me.txtArrCity8.Location = New System.Drawing.Point(323, 263)
        Me.txtArrCity8.MaxLength = 3
        Me.txtArrCity8.Name = "txtArrCity8"
        Me.txtArrCity8.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity8.TabIndex = 63
        '
        'txtDepCity8
        '
        Me.txtDepCity8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity8.Enabled = False
        Me.txtDepCity8.Location = New System.Drawing.Point(270, 263)
        Me.txtDepCity8.MaxLength = 3
        Me.txtDepCity8.Name = "txtDepCity8"
        Me.txtDepCity8.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity8.TabIndex = 62
        '
        'txtFlt8
        '
        Me.txtFlt8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt8.Enabled = False
        Me.txtFlt8.Location = New System.Drawing.Point(96, 263)
        Me.txtFlt8.MaxLength = 5
        Me.txtFlt8.Name = "txtFlt8"
        Me.txtFlt8.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt8.TabIndex = 59
        '
        'txtAL8
        '
        Me.txtAL8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL8.Enabled = False
        Me.txtAL8.Location = New System.Drawing.Point(37, 263)
        Me.txtAL8.MaxLength = 2
        Me.txtAL8.Name = "txtAL8"
        Me.txtAL8.Size = New System.Drawing.Size(50, 20)
        Me.txtAL8.TabIndex = 58
        Me.txtAL8.WordWrap = False
        '
        'dtpDepDate8
        '
        Me.dtpDepDate8.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate8.Enabled = False
        Me.dtpDepDate8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate8.Location = New System.Drawing.Point(184, 263)
        Me.dtpDepDate8.Name = "dtpDepDate8"
        Me.dtpDepDate8.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate8.TabIndex = 61
        '
        'dtpArrTime7
        '
        Me.dtpArrTime7.CustomFormat = "hh:mm t"
        Me.dtpArrTime7.Enabled = False
        Me.dtpArrTime7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime7.Location = New System.Drawing.Point(452, 235)
        Me.dtpArrTime7.Name = "dtpArrTime7"
        Me.dtpArrTime7.ShowUpDown = True
        Me.dtpArrTime7.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime7.TabIndex = 57
        '
        'dtpDepTime7
        '
        Me.dtpDepTime7.CustomFormat = "hh:mm t"
        Me.dtpDepTime7.Enabled = False
        Me.dtpDepTime7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime7.Location = New System.Drawing.Point(376, 235)
        Me.dtpDepTime7.Name = "dtpDepTime7"
        Me.dtpDepTime7.ShowUpDown = True
        Me.dtpDepTime7.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime7.TabIndex = 56
        '
        'cboClass7
        '
        Me.cboClass7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass7.Enabled = False
        Me.cboClass7.FormattingEnabled = True
        Me.cboClass7.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass7.Location = New System.Drawing.Point(140, 235)
        Me.cboClass7.Name = "cboClass7"
        Me.cboClass7.Size = New System.Drawing.Size(35, 21)
        Me.cboClass7.TabIndex = 52
        '
        'txtArrCity7
        '
        Me.txtArrCity7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity7.Enabled = False
        Me.txtArrCity7.Location = New System.Drawing.Point(323, 235)
        Me.txtArrCity7.MaxLength = 3
        Me.txtArrCity7.Name = "txtArrCity7"
        Me.txtArrCity7.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity7.TabIndex = 55
        '
        'txtDepCity7
        '
        Me.txtDepCity7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity7.Enabled = False
        Me.txtDepCity7.Location = New System.Drawing.Point(270, 235)
        Me.txtDepCity7.MaxLength = 3
        Me.txtDepCity7.Name = "txtDepCity7"
        Me.txtDepCity7.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity7.TabIndex = 54
        '
        'txtFlt7
        '
        Me.txtFlt7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt7.Enabled = False
        Me.txtFlt7.Location = New System.Drawing.Point(96, 235)
        Me.txtFlt7.MaxLength = 5
        Me.txtFlt7.Name = "txtFlt7"
        Me.txtFlt7.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt7.TabIndex = 51
        '
        'txtAL7
        '
        Me.txtAL7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL7.Enabled = False
        Me.txtAL7.Location = New System.Drawing.Point(37, 235)
        Me.txtAL7.MaxLength = 2
        Me.txtAL7.Name = "txtAL7"
        Me.txtAL7.Size = New System.Drawing.Size(50, 20)
        Me.txtAL7.TabIndex = 50
        Me.txtAL7.WordWrap = False
        '
        'dtpDepDate7
        '
        Me.dtpDepDate7.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate7.Enabled = False
        Me.dtpDepDate7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate7.Location = New System.Drawing.Point(184, 235)
        Me.dtpDepDate7.Name = "dtpDepDate7"
        Me.dtpDepDate7.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate7.TabIndex = 53
        '
        'dtpArrTime6
        '
        Me.dtpArrTime6.CustomFormat = "hh:mm t"
        Me.dtpArrTime6.Enabled = False
        Me.dtpArrTime6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime6.Location = New System.Drawing.Point(452, 207)
        Me.dtpArrTime6.Name = "dtpArrTime6"
        Me.dtpArrTime6.ShowUpDown = True
        Me.dtpArrTime6.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime6.TabIndex = 49
        '
        'dtpDepTime6
        '
        Me.dtpDepTime6.CustomFormat = "hh:mm t"
        Me.dtpDepTime6.Enabled = False
        Me.dtpDepTime6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime6.Location = New System.Drawing.Point(376, 207)
        Me.dtpDepTime6.Name = "dtpDepTime6"
        Me.dtpDepTime6.ShowUpDown = True
        Me.dtpDepTime6.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime6.TabIndex = 48
        '
        'cboClass6
        '
        Me.cboClass6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass6.Enabled = False
        Me.cboClass6.FormattingEnabled = True
        Me.cboClass6.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass6.Location = New System.Drawing.Point(140, 207)
        Me.cboClass6.Name = "cboClass6"
        Me.cboClass6.Size = New System.Drawing.Size(35, 21)
        Me.cboClass6.TabIndex = 44
        '
        'txtArrCity6
        '
        Me.txtArrCity6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity6.Enabled = False
        Me.txtArrCity6.Location = New System.Drawing.Point(323, 207)
        Me.txtArrCity6.MaxLength = 3
        Me.txtArrCity6.Name = "txtArrCity6"
        Me.txtArrCity6.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity6.TabIndex = 47
        '
        'txtDepCity6
        '
        Me.txtDepCity6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity6.Enabled = False
        Me.txtDepCity6.Location = New System.Drawing.Point(270, 207)
        Me.txtDepCity6.MaxLength = 3
        Me.txtDepCity6.Name = "txtDepCity6"
        Me.txtDepCity6.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity6.TabIndex = 46
        '
        'txtFlt6
        '
        Me.txtFlt6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt6.Enabled = False
        Me.txtFlt6.Location = New System.Drawing.Point(96, 207)
        Me.txtFlt6.MaxLength = 5
        Me.txtFlt6.Name = "txtFlt6"
        Me.txtFlt6.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt6.TabIndex = 43
        '
        'txtAL6
        '
        Me.txtAL6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL6.Enabled = False
        Me.txtAL6.Location = New System.Drawing.Point(37, 207)
        Me.txtAL6.MaxLength = 2
        Me.txtAL6.Name = "txtAL6"
        Me.txtAL6.Size = New System.Drawing.Size(50, 20)
        Me.txtAL6.TabIndex = 42
        Me.txtAL6.WordWrap = False
        '
        'dtpDepDate6
        '
        Me.dtpDepDate6.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate6.Enabled = False
        Me.dtpDepDate6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate6.Location = New System.Drawing.Point(184, 207)
        Me.dtpDepDate6.Name = "dtpDepDate6"
        Me.dtpDepDate6.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate6.TabIndex = 45
        '
        'dtpArrTime5
        '
        Me.dtpArrTime5.CustomFormat = "hh:mm t"
        Me.dtpArrTime5.Enabled = False
        Me.dtpArrTime5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpArrTime5.Location = New System.Drawing.Point(452, 179)
        Me.dtpArrTime5.Name = "dtpArrTime5"
        Me.dtpArrTime5.ShowUpDown = True
        Me.dtpArrTime5.Size = New System.Drawing.Size(67, 20)
        Me.dtpArrTime5.TabIndex = 41
        '
        'dtpDepTime5
        '
        Me.dtpDepTime5.CustomFormat = "hh:mm t"
        Me.dtpDepTime5.Enabled = False
        Me.dtpDepTime5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepTime5.Location = New System.Drawing.Point(376, 179)
        Me.dtpDepTime5.Name = "dtpDepTime5"
        Me.dtpDepTime5.ShowUpDown = True
        Me.dtpDepTime5.Size = New System.Drawing.Size(67, 20)
        Me.dtpDepTime5.TabIndex = 40
        '
        'cboClass5
        '
        Me.cboClass5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClass5.Enabled = False
        Me.cboClass5.FormattingEnabled = True
        Me.cboClass5.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboClass5.Location = New System.Drawing.Point(140, 179)
        Me.cboClass5.Name = "cboClass5"
        Me.cboClass5.Size = New System.Drawing.Size(35, 21)
        Me.cboClass5.TabIndex = 36
        '
        'txtArrCity5
        '
        Me.txtArrCity5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArrCity5.Enabled = False
        Me.txtArrCity5.Location = New System.Drawing.Point(323, 179)
        Me.txtArrCity5.MaxLength = 3
        Me.txtArrCity5.Name = "txtArrCity5"
        Me.txtArrCity5.Size = New System.Drawing.Size(44, 20)
        Me.txtArrCity5.TabIndex = 39
        '
        'txtDepCity5
        '
        Me.txtDepCity5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDepCity5.Enabled = False
        Me.txtDepCity5.Location = New System.Drawing.Point(270, 179)
        Me.txtDepCity5.MaxLength = 3
        Me.txtDepCity5.Name = "txtDepCity5"
        Me.txtDepCity5.Size = New System.Drawing.Size(44, 20)
        Me.txtDepCity5.TabIndex = 38
        '
        'txtFlt5
        '
        Me.txtFlt5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFlt5.Enabled = False
        Me.txtFlt5.Location = New System.Drawing.Point(96, 179)
        Me.txtFlt5.MaxLength = 5
        Me.txtFlt5.Name = "txtFlt5"
        Me.txtFlt5.Size = New System.Drawing.Size(35, 20)
        Me.txtFlt5.TabIndex = 35
        '
        'txtAL5
        '
        Me.txtAL5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAL5.Enabled = False
        Me.txtAL5.Location = New System.Drawing.Point(37, 179)
        Me.txtAL5.MaxLength = 2
        Me.txtAL5.Name = "txtAL5"
        Me.txtAL5.Size = New System.Drawing.Size(50, 20)
        Me.txtAL5.TabIndex = 34
        Me.txtAL5.WordWrap = False
        '
        'dtpDepDate5
        '
        Me.dtpDepDate5.CustomFormat = "MM/dd/yy"
        Me.dtpDepDate5.Enabled = False
        Me.dtpDepDate5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepDate5.Location = New System.Drawing.Point(184, 179)
        Me.dtpDepDate5.Name = "dtpDepDate5"
        Me.dtpDepDate5.Size = New System.Drawing.Size(77, 20)
        Me.dtpDepDate5.TabIndex = 37
        '
        'lblSeg1
        '
        Me.lblSeg1.AutoSize = True
        Me.lblSeg1.Location = New System.Drawing.Point(12, 71)
        Me.lblSeg1.Name = "lblSeg1"
        Me.lblSeg1.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg1.TabIndex = 94
        Me.lblSeg1.Text = "1. "
        '
        'lblSeg2
        '
        Me.lblSeg2.AutoSize = True
        Me.lblSeg2.Location = New System.Drawing.Point(12, 99)
        Me.lblSeg2.Name = "lblSeg2"
        Me.lblSeg2.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg2.TabIndex = 95
        Me.lblSeg2.Text = "2. "
        '
        'lblSeg3
        '
        Me.lblSeg3.AutoSize = True
        Me.lblSeg3.Location = New System.Drawing.Point(12, 127)
        Me.lblSeg3.Name = "lblSeg3"
        Me.lblSeg3.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg3.TabIndex = 96
        Me.lblSeg3.Text = "3. "
        '
        'lblSeg4
        '
        Me.lblSeg4.AutoSize = True
        Me.lblSeg4.Location = New System.Drawing.Point(12, 155)
        Me.lblSeg4.Name = "lblSeg4"
        Me.lblSeg4.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg4.TabIndex = 97
        Me.lblSeg4.Text = "4. "
        '
        'lblSeg5
        '
        Me.lblSeg5.AutoSize = True
        Me.lblSeg5.Location = New System.Drawing.Point(12, 183)
        Me.lblSeg5.Name = "lblSeg5"
        Me.lblSeg5.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg5.TabIndex = 98
        Me.lblSeg5.Text = "5. "
        '
        'lblSeg6
        '
        Me.lblSeg6.AutoSize = True
        Me.lblSeg6.Location = New System.Drawing.Point(12, 211)
        Me.lblSeg6.Name = "lblSeg6"
        Me.lblSeg6.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg6.TabIndex = 99
        Me.lblSeg6.Text = "6. "
        '
        'lblSeg7
        '
        Me.lblSeg7.AutoSize = True
        Me.lblSeg7.Location = New System.Drawing.Point(12, 239)
        Me.lblSeg7.Name = "lblSeg7"
        Me.lblSeg7.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg7.TabIndex = 100
        Me.lblSeg7.Text = "7. "
        '
        'lblSeg8
        '
        Me.lblSeg8.AutoSize = True
        Me.lblSeg8.Location = New System.Drawing.Point(12, 267)
        Me.lblSeg8.Name = "lblSeg8"
        Me.lblSeg8.Size = New System.Drawing.Size(19, 13)
        Me.lblSeg8.TabIndex = 101
        Me.lblSeg8.Text = "8. "
        '
        'lblErr
        '
        Me.lblErr.BackColor = System.Drawing.SystemColors.Control
        Me.lblErr.ForeColor = System.Drawing.Color.Red
        Me.lblErr.Location = New System.Drawing.Point(88, 29)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(360, 14)
        Me.lblErr.TabIndex = 102
        Me.lblErr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClear
        '
        Me.btnClear.CausesValidation = False
        Me.btnClear.Location = New System.Drawing.Point(417, 313)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 68
        Me.btnClear.Text = "C&lear Form"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'cbxAcctng
        '
        Me.cbxAcctng.AutoSize = True
        Me.cbxAcctng.Location = New System.Drawing.Point(15, 290)
        Me.cbxAcctng.Name = "cbxAcctng"
        Me.cbxAcctng.Size = New System.Drawing.Size(163, 17)
        Me.cbxAcctng.TabIndex = 103
        Me.cbxAcctng.Text = "&Add Accounting  when Done"
        Me.cbxAcctng.UseVisualStyleBackColor = True
        '
        'frmAirGK
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(540, 361)
        Me.Controls.Add(Me.cbxAcctng)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblErr)
        Me.Controls.Add(Me.lblSeg8)
        Me.Controls.Add(Me.lblSeg7)
        Me.Controls.Add(Me.lblSeg6)
        Me.Controls.Add(Me.lblSeg5)
        Me.Controls.Add(Me.lblSeg4)
        Me.Controls.Add(Me.lblSeg3)
        Me.Controls.Add(Me.lblSeg2)
        Me.Controls.Add(Me.lblSeg1)
        Me.Controls.Add(Me.dtpArrTime8)
        Me.Controls.Add(Me.dtpDepTime8)
        Me.Controls.Add(Me.cboClass8)
        Me.Controls.Add(Me.txtArrCity8)
        Me.Controls.Add(Me.txtDepCity8)
        Me.Controls.Add(Me.txtFlt8)
        Me.Controls.Add(Me.txtAL8)
        Me.Controls.Add(Me.dtpDepDate8)
        Me.Controls.Add(Me.dtpArrTime7)
        Me.Controls.Add(Me.dtpDepTime7)
        Me.Controls.Add(Me.cboClass7)
        Me.Controls.Add(Me.txtArrCity7)
        Me.Controls.Add(Me.txtDepCity7)
        Me.Controls.Add(Me.txtFlt7)
        Me.Controls.Add(Me.txtAL7)
        Me.Controls.Add(Me.dtpDepDate7)
        Me.Controls.Add(Me.dtpArrTime6)
        Me.Controls.Add(Me.dtpDepTime6)
        Me.Controls.Add(Me.cboClass6)
        Me.Controls.Add(Me.txtArrCity6)
        Me.Controls.Add(Me.txtDepCity6)
        Me.Controls.Add(Me.txtFlt6)
        Me.Controls.Add(Me.txtAL6)
        Me.Controls.Add(Me.dtpDepDate6)
        Me.Controls.Add(Me.dtpArrTime5)
        Me.Controls.Add(Me.dtpDepTime5)
        Me.Controls.Add(Me.cboClass5)
        Me.Controls.Add(Me.txtArrCity5)
        Me.Controls.Add(Me.txtDepCity5)
        Me.Controls.Add(Me.txtFlt5)
        Me.Controls.Add(Me.txtAL5)
        Me.Controls.Add(Me.dtpDepDate5)
        Me.Controls.Add(Me.dtpArrTime4)
        Me.Controls.Add(Me.dtpDepTime4)
        Me.Controls.Add(Me.cboClass4)
        Me.Controls.Add(Me.txtArrCity4)
        Me.Controls.Add(Me.txtDepCity4)
        Me.Controls.Add(Me.txtFlt4)
        Me.Controls.Add(Me.txtAL4)
        Me.Controls.Add(Me.dtpDepDate4)
        Me.Controls.Add(Me.dtpArrTime3)
        Me.Controls.Add(Me.dtpDepTime3)
        Me.Controls.Add(Me.cboClass3)
        Me.Controls.Add(Me.txtArrCity3)
        Me.Controls.Add(Me.txtDepCity3)
        Me.Controls.Add(Me.txtFlt3)
        Me.Controls.Add(Me.txtAL3)
        Me.Controls.Add(Me.dtpDepDate3)
        Me.Controls.Add(Me.dtpArrTime2)
        Me.Controls.Add(Me.dtpDepTime2)
        Me.Controls.Add(Me.cboClass2)
        Me.Controls.Add(Me.txtArrCity2)
        Me.Controls.Add(Me.txtDepCity2)
        Me.Controls.Add(Me.txtFlt2)
        Me.Controls.Add(Me.txtAL2)
        Me.Controls.Add(Me.dtpDepDate2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtRecLoc)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.dtpArrTime1)
        Me.Controls.Add(Me.dtpDepTime1)
        Me.Controls.Add(Me.cboClass1)
        Me.Controls.Add(Me.txtArrCity1)
        Me.Controls.Add(Me.txtDepCity1)
        Me.Controls.Add(Me.txtFlt1)
        Me.Controls.Add(Me.txtAL1)
        Me.Controls.Add(Me.cboNumPax)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtpDepDate1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnBack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAirGK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GK Air Segments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpDepDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboNumPax As System.Windows.Forms.ComboBox
    Friend WithEvents txtAL1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity1 As System.Windows.Forms.TextBox
    Friend WithEvents txtArrCity1 As System.Windows.Forms.TextBox
    Friend WithEvents cboClass1 As System.Windows.Forms.ComboBox
    Friend WithEvents dtpDepTime1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtRecLoc As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dtpArrTime2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL2 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity4 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL4 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL3 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity8 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL8 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass7 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity7 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity7 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL7 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass6 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity6 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity6 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt6 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL6 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpArrTime5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDepTime5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboClass5 As System.Windows.Forms.ComboBox
    Friend WithEvents txtArrCity5 As System.Windows.Forms.TextBox
    Friend WithEvents txtDepCity5 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtAL5 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDepDate5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSeg1 As System.Windows.Forms.Label
    Friend WithEvents lblSeg2 As System.Windows.Forms.Label
    Friend WithEvents lblSeg3 As System.Windows.Forms.Label
    Friend WithEvents lblSeg4 As System.Windows.Forms.Label
    Friend WithEvents lblSeg5 As System.Windows.Forms.Label
    Friend WithEvents lblSeg6 As System.Windows.Forms.Label
    Friend WithEvents lblSeg7 As System.Windows.Forms.Label
    Friend WithEvents lblSeg8 As System.Windows.Forms.Label
    Friend WithEvents lblErr As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents cbxAcctng As System.Windows.Forms.CheckBox
End Class
