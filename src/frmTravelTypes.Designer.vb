<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTravelTypes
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
        Me.btnTTReset = New System.Windows.Forms.Button()
        Me.btnLoadDefs = New System.Windows.Forms.Button()
        Me.tbTT50 = New System.Windows.Forms.TextBox()
        Me.tbTT49 = New System.Windows.Forms.TextBox()
        Me.tbTT48 = New System.Windows.Forms.TextBox()
        Me.tbTT47 = New System.Windows.Forms.TextBox()
        Me.tbTT46 = New System.Windows.Forms.TextBox()
        Me.tbTT45 = New System.Windows.Forms.TextBox()
        Me.tbTT44 = New System.Windows.Forms.TextBox()
        Me.tbTT43 = New System.Windows.Forms.TextBox()
        Me.tbTT42 = New System.Windows.Forms.TextBox()
        Me.tbTT41 = New System.Windows.Forms.TextBox()
        Me.tbTT40 = New System.Windows.Forms.TextBox()
        Me.tbTT39 = New System.Windows.Forms.TextBox()
        Me.tbTT38 = New System.Windows.Forms.TextBox()
        Me.tbTT37 = New System.Windows.Forms.TextBox()
        Me.tbTT36 = New System.Windows.Forms.TextBox()
        Me.tbTT35 = New System.Windows.Forms.TextBox()
        Me.tbTT34 = New System.Windows.Forms.TextBox()
        Me.tbTT33 = New System.Windows.Forms.TextBox()
        Me.tbTT32 = New System.Windows.Forms.TextBox()
        Me.tbTT31 = New System.Windows.Forms.TextBox()
        Me.tbTT30 = New System.Windows.Forms.TextBox()
        Me.tbTT29 = New System.Windows.Forms.TextBox()
        Me.tbTT28 = New System.Windows.Forms.TextBox()
        Me.tbTT27 = New System.Windows.Forms.TextBox()
        Me.tbTT26 = New System.Windows.Forms.TextBox()
        Me.tbTT25 = New System.Windows.Forms.TextBox()
        Me.tbTT24 = New System.Windows.Forms.TextBox()
        Me.tbTT23 = New System.Windows.Forms.TextBox()
        Me.tbTT22 = New System.Windows.Forms.TextBox()
        Me.TbTT21 = New System.Windows.Forms.TextBox()
        Me.tbTT20 = New System.Windows.Forms.TextBox()
        Me.tbTT19 = New System.Windows.Forms.TextBox()
        Me.tbTT18 = New System.Windows.Forms.TextBox()
        Me.tbTT17 = New System.Windows.Forms.TextBox()
        Me.tbTT16 = New System.Windows.Forms.TextBox()
        Me.tbTT15 = New System.Windows.Forms.TextBox()
        Me.tbTT14 = New System.Windows.Forms.TextBox()
        Me.tbTT13 = New System.Windows.Forms.TextBox()
        Me.tbTT12 = New System.Windows.Forms.TextBox()
        Me.tbTT11 = New System.Windows.Forms.TextBox()
        Me.tbTT10 = New System.Windows.Forms.TextBox()
        Me.tbTT9 = New System.Windows.Forms.TextBox()
        Me.tbTT8 = New System.Windows.Forms.TextBox()
        Me.tbTT7 = New System.Windows.Forms.TextBox()
        Me.tbTT6 = New System.Windows.Forms.TextBox()
        Me.tbTT5 = New System.Windows.Forms.TextBox()
        Me.tbTT4 = New System.Windows.Forms.TextBox()
        Me.tbTT3 = New System.Windows.Forms.TextBox()
        Me.tbTT2 = New System.Windows.Forms.TextBox()
        Me.tbTT1 = New System.Windows.Forms.TextBox()
        Me.tt49 = New System.Windows.Forms.Label()
        Me.tt48 = New System.Windows.Forms.Label()
        Me.tt47 = New System.Windows.Forms.Label()
        Me.tt46 = New System.Windows.Forms.Label()
        Me.tt50 = New System.Windows.Forms.Label()
        Me.tt44 = New System.Windows.Forms.Label()
        Me.tt43 = New System.Windows.Forms.Label()
        Me.tt42 = New System.Windows.Forms.Label()
        Me.tt40 = New System.Windows.Forms.Label()
        Me.tt41 = New System.Windows.Forms.Label()
        Me.tt39 = New System.Windows.Forms.Label()
        Me.tt38 = New System.Windows.Forms.Label()
        Me.tt37 = New System.Windows.Forms.Label()
        Me.tt45 = New System.Windows.Forms.Label()
        Me.tt36 = New System.Windows.Forms.Label()
        Me.tt33 = New System.Windows.Forms.Label()
        Me.tt31 = New System.Windows.Forms.Label()
        Me.tt34 = New System.Windows.Forms.Label()
        Me.tt35 = New System.Windows.Forms.Label()
        Me.tt32 = New System.Windows.Forms.Label()
        Me.tt29 = New System.Windows.Forms.Label()
        Me.tt28 = New System.Windows.Forms.Label()
        Me.tt27 = New System.Windows.Forms.Label()
        Me.tt26 = New System.Windows.Forms.Label()
        Me.tt30 = New System.Windows.Forms.Label()
        Me.tt24 = New System.Windows.Forms.Label()
        Me.tt23 = New System.Windows.Forms.Label()
        Me.tt22 = New System.Windows.Forms.Label()
        Me.tt20 = New System.Windows.Forms.Label()
        Me.tt21 = New System.Windows.Forms.Label()
        Me.tt19 = New System.Windows.Forms.Label()
        Me.tt18 = New System.Windows.Forms.Label()
        Me.tt17 = New System.Windows.Forms.Label()
        Me.tt25 = New System.Windows.Forms.Label()
        Me.tt16 = New System.Windows.Forms.Label()
        Me.tt13 = New System.Windows.Forms.Label()
        Me.tt11 = New System.Windows.Forms.Label()
        Me.tt9 = New System.Windows.Forms.Label()
        Me.tt7 = New System.Windows.Forms.Label()
        Me.tt14 = New System.Windows.Forms.Label()
        Me.tt15 = New System.Windows.Forms.Label()
        Me.tt6 = New System.Windows.Forms.Label()
        Me.tt12 = New System.Windows.Forms.Label()
        Me.tt5 = New System.Windows.Forms.Label()
        Me.tt8 = New System.Windows.Forms.Label()
        Me.tt10 = New System.Windows.Forms.Label()
        Me.tt3 = New System.Windows.Forms.Label()
        Me.tt4 = New System.Windows.Forms.Label()
        Me.tt2 = New System.Windows.Forms.Label()
        Me.tt1 = New System.Windows.Forms.Label()
        Me.DataSet1 = New LorneZo.DataSet1()
        Me.TravelTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TravelTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTTReset
        '
        Me.btnTTReset.Location = New System.Drawing.Point(16, 268)
        Me.btnTTReset.Name = "btnTTReset"
        Me.btnTTReset.Size = New System.Drawing.Size(96, 23)
        Me.btnTTReset.TabIndex = 103
        Me.btnTTReset.Text = "Reset TTypes"
        '
        'btnLoadDefs
        '
        Me.btnLoadDefs.Location = New System.Drawing.Point(420, 272)
        Me.btnLoadDefs.Name = "btnLoadDefs"
        Me.btnLoadDefs.Size = New System.Drawing.Size(96, 23)
        Me.btnLoadDefs.TabIndex = 102
        Me.btnLoadDefs.Text = "Load Defaults"
        '
        'tbTT50
        '
        Me.tbTT50.Location = New System.Drawing.Point(436, 246)
        Me.tbTT50.Name = "tbTT50"
        Me.tbTT50.Size = New System.Drawing.Size(76, 20)
        Me.tbTT50.TabIndex = 49
        Me.tbTT50.Tag = "50"
        '
        'tbTT49
        '
        Me.tbTT49.Location = New System.Drawing.Point(436, 220)
        Me.tbTT49.Name = "tbTT49"
        Me.tbTT49.Size = New System.Drawing.Size(76, 20)
        Me.tbTT49.TabIndex = 48
        Me.tbTT49.Tag = "49"
        '
        'tbTT48
        '
        Me.tbTT48.Location = New System.Drawing.Point(436, 194)
        Me.tbTT48.Name = "tbTT48"
        Me.tbTT48.Size = New System.Drawing.Size(76, 20)
        Me.tbTT48.TabIndex = 47
        Me.tbTT48.Tag = "48"
        '
        'tbTT47
        '
        Me.tbTT47.Location = New System.Drawing.Point(436, 168)
        Me.tbTT47.Name = "tbTT47"
        Me.tbTT47.Size = New System.Drawing.Size(76, 20)
        Me.tbTT47.TabIndex = 46
        Me.tbTT47.Tag = "47"
        '
        'tbTT46
        '
        Me.tbTT46.Location = New System.Drawing.Point(436, 142)
        Me.tbTT46.Name = "tbTT46"
        Me.tbTT46.Size = New System.Drawing.Size(76, 20)
        Me.tbTT46.TabIndex = 45
        Me.tbTT46.Tag = "46"
        '
        'tbTT45
        '
        Me.tbTT45.Location = New System.Drawing.Point(436, 116)
        Me.tbTT45.Name = "tbTT45"
        Me.tbTT45.Size = New System.Drawing.Size(76, 20)
        Me.tbTT45.TabIndex = 44
        Me.tbTT45.Tag = "45"
        '
        'tbTT44
        '
        Me.tbTT44.Location = New System.Drawing.Point(436, 90)
        Me.tbTT44.Name = "tbTT44"
        Me.tbTT44.Size = New System.Drawing.Size(76, 20)
        Me.tbTT44.TabIndex = 43
        Me.tbTT44.Tag = "44"
        '
        'tbTT43
        '
        Me.tbTT43.Location = New System.Drawing.Point(436, 64)
        Me.tbTT43.Name = "tbTT43"
        Me.tbTT43.Size = New System.Drawing.Size(76, 20)
        Me.tbTT43.TabIndex = 42
        Me.tbTT43.Tag = "43"
        '
        'tbTT42
        '
        Me.tbTT42.Location = New System.Drawing.Point(436, 38)
        Me.tbTT42.Name = "tbTT42"
        Me.tbTT42.Size = New System.Drawing.Size(76, 20)
        Me.tbTT42.TabIndex = 41
        Me.tbTT42.Tag = "42"
        '
        'tbTT41
        '
        Me.tbTT41.Location = New System.Drawing.Point(436, 12)
        Me.tbTT41.Name = "tbTT41"
        Me.tbTT41.Size = New System.Drawing.Size(76, 20)
        Me.tbTT41.TabIndex = 40
        Me.tbTT41.Tag = "41"
        '
        'tbTT40
        '
        Me.tbTT40.Location = New System.Drawing.Point(336, 246)
        Me.tbTT40.Name = "tbTT40"
        Me.tbTT40.Size = New System.Drawing.Size(76, 20)
        Me.tbTT40.TabIndex = 39
        Me.tbTT40.Tag = "40"
        '
        'tbTT39
        '
        Me.tbTT39.Location = New System.Drawing.Point(336, 220)
        Me.tbTT39.Name = "tbTT39"
        Me.tbTT39.Size = New System.Drawing.Size(76, 20)
        Me.tbTT39.TabIndex = 38
        Me.tbTT39.Tag = "39"
        '
        'tbTT38
        '
        Me.tbTT38.Location = New System.Drawing.Point(336, 194)
        Me.tbTT38.Name = "tbTT38"
        Me.tbTT38.Size = New System.Drawing.Size(76, 20)
        Me.tbTT38.TabIndex = 37
        Me.tbTT38.Tag = "38"
        '
        'tbTT37
        '
        Me.tbTT37.Location = New System.Drawing.Point(336, 168)
        Me.tbTT37.Name = "tbTT37"
        Me.tbTT37.Size = New System.Drawing.Size(76, 20)
        Me.tbTT37.TabIndex = 36
        Me.tbTT37.Tag = "37"
        '
        'tbTT36
        '
        Me.tbTT36.Location = New System.Drawing.Point(336, 142)
        Me.tbTT36.Name = "tbTT36"
        Me.tbTT36.Size = New System.Drawing.Size(76, 20)
        Me.tbTT36.TabIndex = 35
        Me.tbTT36.Tag = "36"
        '
        'tbTT35
        '
        Me.tbTT35.Location = New System.Drawing.Point(336, 116)
        Me.tbTT35.Name = "tbTT35"
        Me.tbTT35.Size = New System.Drawing.Size(76, 20)
        Me.tbTT35.TabIndex = 34
        Me.tbTT35.Tag = "35"
        '
        'tbTT34
        '
        Me.tbTT34.Location = New System.Drawing.Point(336, 90)
        Me.tbTT34.Name = "tbTT34"
        Me.tbTT34.Size = New System.Drawing.Size(76, 20)
        Me.tbTT34.TabIndex = 33
        Me.tbTT34.Tag = "34"
        '
        'tbTT33
        '
        Me.tbTT33.Location = New System.Drawing.Point(336, 64)
        Me.tbTT33.Name = "tbTT33"
        Me.tbTT33.Size = New System.Drawing.Size(76, 20)
        Me.tbTT33.TabIndex = 32
        Me.tbTT33.Tag = "33"
        '
        'tbTT32
        '
        Me.tbTT32.Location = New System.Drawing.Point(336, 38)
        Me.tbTT32.Name = "tbTT32"
        Me.tbTT32.Size = New System.Drawing.Size(76, 20)
        Me.tbTT32.TabIndex = 31
        Me.tbTT32.Tag = "32"
        '
        'tbTT31
        '
        Me.tbTT31.Location = New System.Drawing.Point(336, 12)
        Me.tbTT31.Name = "tbTT31"
        Me.tbTT31.Size = New System.Drawing.Size(76, 20)
        Me.tbTT31.TabIndex = 30
        Me.tbTT31.Tag = "31"
        '
        'tbTT30
        '
        Me.tbTT30.Location = New System.Drawing.Point(240, 246)
        Me.tbTT30.Name = "tbTT30"
        Me.tbTT30.Size = New System.Drawing.Size(76, 20)
        Me.tbTT30.TabIndex = 29
        Me.tbTT30.Tag = "30"
        '
        'tbTT29
        '
        Me.tbTT29.Location = New System.Drawing.Point(240, 220)
        Me.tbTT29.Name = "tbTT29"
        Me.tbTT29.Size = New System.Drawing.Size(76, 20)
        Me.tbTT29.TabIndex = 28
        Me.tbTT29.Tag = "29"
        '
        'tbTT28
        '
        Me.tbTT28.Location = New System.Drawing.Point(240, 194)
        Me.tbTT28.Name = "tbTT28"
        Me.tbTT28.Size = New System.Drawing.Size(76, 20)
        Me.tbTT28.TabIndex = 27
        Me.tbTT28.Tag = "28"
        '
        'tbTT27
        '
        Me.tbTT27.Location = New System.Drawing.Point(240, 168)
        Me.tbTT27.Name = "tbTT27"
        Me.tbTT27.Size = New System.Drawing.Size(76, 20)
        Me.tbTT27.TabIndex = 26
        Me.tbTT27.Tag = "27"
        '
        'tbTT26
        '
        Me.tbTT26.Location = New System.Drawing.Point(240, 142)
        Me.tbTT26.Name = "tbTT26"
        Me.tbTT26.Size = New System.Drawing.Size(76, 20)
        Me.tbTT26.TabIndex = 25
        Me.tbTT26.Tag = "26"
        '
        'tbTT25
        '
        Me.tbTT25.Location = New System.Drawing.Point(240, 116)
        Me.tbTT25.Name = "tbTT25"
        Me.tbTT25.Size = New System.Drawing.Size(76, 20)
        Me.tbTT25.TabIndex = 24
        Me.tbTT25.Tag = "25"
        '
        'tbTT24
        '
        Me.tbTT24.Location = New System.Drawing.Point(240, 90)
        Me.tbTT24.Name = "tbTT24"
        Me.tbTT24.Size = New System.Drawing.Size(76, 20)
        Me.tbTT24.TabIndex = 23
        Me.tbTT24.Tag = "24"
        '
        'tbTT23
        '
        Me.tbTT23.Location = New System.Drawing.Point(240, 64)
        Me.tbTT23.Name = "tbTT23"
        Me.tbTT23.Size = New System.Drawing.Size(76, 20)
        Me.tbTT23.TabIndex = 22
        Me.tbTT23.Tag = "23"
        '
        'tbTT22
        '
        Me.tbTT22.Location = New System.Drawing.Point(240, 38)
        Me.tbTT22.Name = "tbTT22"
        Me.tbTT22.Size = New System.Drawing.Size(76, 20)
        Me.tbTT22.TabIndex = 21
        Me.tbTT22.Tag = "22"
        '
        'TbTT21
        '
        Me.TbTT21.Location = New System.Drawing.Point(240, 12)
        Me.TbTT21.Name = "TbTT21"
        Me.TbTT21.Size = New System.Drawing.Size(76, 20)
        Me.TbTT21.TabIndex = 20
        Me.TbTT21.Tag = "21"
        '
        'tbTT20
        '
        Me.tbTT20.Location = New System.Drawing.Point(140, 246)
        Me.tbTT20.Name = "tbTT20"
        Me.tbTT20.Size = New System.Drawing.Size(76, 20)
        Me.tbTT20.TabIndex = 19
        Me.tbTT20.Tag = "20"
        '
        'tbTT19
        '
        Me.tbTT19.Location = New System.Drawing.Point(140, 220)
        Me.tbTT19.Name = "tbTT19"
        Me.tbTT19.Size = New System.Drawing.Size(76, 20)
        Me.tbTT19.TabIndex = 18
        Me.tbTT19.Tag = "19"
        '
        'tbTT18
        '
        Me.tbTT18.Location = New System.Drawing.Point(140, 194)
        Me.tbTT18.Name = "tbTT18"
        Me.tbTT18.Size = New System.Drawing.Size(76, 20)
        Me.tbTT18.TabIndex = 17
        Me.tbTT18.Tag = "18"
        '
        'tbTT17
        '
        Me.tbTT17.Location = New System.Drawing.Point(140, 168)
        Me.tbTT17.Name = "tbTT17"
        Me.tbTT17.Size = New System.Drawing.Size(76, 20)
        Me.tbTT17.TabIndex = 16
        Me.tbTT17.Tag = "17"
        '
        'tbTT16
        '
        Me.tbTT16.Location = New System.Drawing.Point(140, 142)
        Me.tbTT16.Name = "tbTT16"
        Me.tbTT16.Size = New System.Drawing.Size(76, 20)
        Me.tbTT16.TabIndex = 15
        Me.tbTT16.Tag = "16"
        '
        'tbTT15
        '
        Me.tbTT15.Location = New System.Drawing.Point(140, 116)
        Me.tbTT15.Name = "tbTT15"
        Me.tbTT15.Size = New System.Drawing.Size(76, 20)
        Me.tbTT15.TabIndex = 14
        Me.tbTT15.Tag = "15"
        '
        'tbTT14
        '
        Me.tbTT14.Location = New System.Drawing.Point(140, 90)
        Me.tbTT14.Name = "tbTT14"
        Me.tbTT14.Size = New System.Drawing.Size(76, 20)
        Me.tbTT14.TabIndex = 13
        Me.tbTT14.Tag = "14"
        '
        'tbTT13
        '
        Me.tbTT13.Location = New System.Drawing.Point(140, 64)
        Me.tbTT13.Name = "tbTT13"
        Me.tbTT13.Size = New System.Drawing.Size(76, 20)
        Me.tbTT13.TabIndex = 12
        Me.tbTT13.Tag = "13"
        '
        'tbTT12
        '
        Me.tbTT12.Location = New System.Drawing.Point(140, 38)
        Me.tbTT12.Name = "tbTT12"
        Me.tbTT12.Size = New System.Drawing.Size(76, 20)
        Me.tbTT12.TabIndex = 11
        Me.tbTT12.Tag = "12"
        '
        'tbTT11
        '
        Me.tbTT11.Location = New System.Drawing.Point(140, 12)
        Me.tbTT11.Name = "tbTT11"
        Me.tbTT11.Size = New System.Drawing.Size(76, 20)
        Me.tbTT11.TabIndex = 10
        Me.tbTT11.Tag = "11"
        '
        'tbTT10
        '
        Me.tbTT10.Location = New System.Drawing.Point(36, 246)
        Me.tbTT10.Name = "tbTT10"
        Me.tbTT10.Size = New System.Drawing.Size(76, 20)
        Me.tbTT10.TabIndex = 9
        Me.tbTT10.Tag = "10"
        '
        'tbTT9
        '
        Me.tbTT9.Location = New System.Drawing.Point(36, 220)
        Me.tbTT9.Name = "tbTT9"
        Me.tbTT9.Size = New System.Drawing.Size(76, 20)
        Me.tbTT9.TabIndex = 8
        Me.tbTT9.Tag = "9"
        '
        'tbTT8
        '
        Me.tbTT8.Location = New System.Drawing.Point(36, 194)
        Me.tbTT8.Name = "tbTT8"
        Me.tbTT8.Size = New System.Drawing.Size(76, 20)
        Me.tbTT8.TabIndex = 7
        Me.tbTT8.Tag = "8"
        '
        'tbTT7
        '
        Me.tbTT7.Location = New System.Drawing.Point(36, 168)
        Me.tbTT7.Name = "tbTT7"
        Me.tbTT7.Size = New System.Drawing.Size(76, 20)
        Me.tbTT7.TabIndex = 6
        Me.tbTT7.Tag = "7"
        '
        'tbTT6
        '
        Me.tbTT6.Location = New System.Drawing.Point(36, 142)
        Me.tbTT6.Name = "tbTT6"
        Me.tbTT6.Size = New System.Drawing.Size(76, 20)
        Me.tbTT6.TabIndex = 5
        Me.tbTT6.Tag = "6"
        '
        'tbTT5
        '
        Me.tbTT5.Location = New System.Drawing.Point(36, 116)
        Me.tbTT5.Name = "tbTT5"
        Me.tbTT5.Size = New System.Drawing.Size(76, 20)
        Me.tbTT5.TabIndex = 4
        Me.tbTT5.Tag = "5"
        '
        'tbTT4
        '
        Me.tbTT4.Location = New System.Drawing.Point(36, 90)
        Me.tbTT4.Name = "tbTT4"
        Me.tbTT4.Size = New System.Drawing.Size(76, 20)
        Me.tbTT4.TabIndex = 3
        Me.tbTT4.Tag = "4"
        '
        'tbTT3
        '
        Me.tbTT3.Location = New System.Drawing.Point(36, 64)
        Me.tbTT3.Name = "tbTT3"
        Me.tbTT3.Size = New System.Drawing.Size(76, 20)
        Me.tbTT3.TabIndex = 2
        Me.tbTT3.Tag = "3"
        '
        'tbTT2
        '
        Me.tbTT2.Location = New System.Drawing.Point(36, 38)
        Me.tbTT2.Name = "tbTT2"
        Me.tbTT2.Size = New System.Drawing.Size(76, 20)
        Me.tbTT2.TabIndex = 1
        Me.tbTT2.Tag = "2"
        '
        'tbTT1
        '
        Me.tbTT1.Location = New System.Drawing.Point(36, 12)
        Me.tbTT1.Name = "tbTT1"
        Me.tbTT1.Size = New System.Drawing.Size(76, 20)
        Me.tbTT1.TabIndex = 0
        Me.tbTT1.Tag = "1"
        '
        'tt49
        '
        Me.tt49.AutoSize = True
        Me.tt49.Location = New System.Drawing.Point(416, 224)
        Me.tt49.Name = "tt49"
        Me.tt49.Size = New System.Drawing.Size(22, 13)
        Me.tt49.TabIndex = 100
        Me.tt49.Text = "49."
        '
        'tt48
        '
        Me.tt48.AutoSize = True
        Me.tt48.Location = New System.Drawing.Point(416, 198)
        Me.tt48.Name = "tt48"
        Me.tt48.Size = New System.Drawing.Size(22, 13)
        Me.tt48.TabIndex = 99
        Me.tt48.Text = "48."
        '
        'tt47
        '
        Me.tt47.AutoSize = True
        Me.tt47.Location = New System.Drawing.Point(416, 172)
        Me.tt47.Name = "tt47"
        Me.tt47.Size = New System.Drawing.Size(22, 13)
        Me.tt47.TabIndex = 98
        Me.tt47.Text = "47."
        '
        'tt46
        '
        Me.tt46.AutoSize = True
        Me.tt46.Location = New System.Drawing.Point(416, 146)
        Me.tt46.Name = "tt46"
        Me.tt46.Size = New System.Drawing.Size(22, 13)
        Me.tt46.TabIndex = 97
        Me.tt46.Text = "46."
        '
        'tt50
        '
        Me.tt50.AutoSize = True
        Me.tt50.Location = New System.Drawing.Point(416, 250)
        Me.tt50.Name = "tt50"
        Me.tt50.Size = New System.Drawing.Size(22, 13)
        Me.tt50.TabIndex = 101
        Me.tt50.Text = "50."
        '
        'tt44
        '
        Me.tt44.AutoSize = True
        Me.tt44.Location = New System.Drawing.Point(416, 94)
        Me.tt44.Name = "tt44"
        Me.tt44.Size = New System.Drawing.Size(22, 13)
        Me.tt44.TabIndex = 95
        Me.tt44.Text = "44."
        '
        'tt43
        '
        Me.tt43.AutoSize = True
        Me.tt43.Location = New System.Drawing.Point(416, 68)
        Me.tt43.Name = "tt43"
        Me.tt43.Size = New System.Drawing.Size(22, 13)
        Me.tt43.TabIndex = 94
        Me.tt43.Text = "43."
        '
        'tt42
        '
        Me.tt42.AutoSize = True
        Me.tt42.Location = New System.Drawing.Point(416, 42)
        Me.tt42.Name = "tt42"
        Me.tt42.Size = New System.Drawing.Size(22, 13)
        Me.tt42.TabIndex = 93
        Me.tt42.Text = "42."
        '
        'tt40
        '
        Me.tt40.AutoSize = True
        Me.tt40.Location = New System.Drawing.Point(316, 250)
        Me.tt40.Name = "tt40"
        Me.tt40.Size = New System.Drawing.Size(22, 13)
        Me.tt40.TabIndex = 91
        Me.tt40.Text = "40."
        '
        'tt41
        '
        Me.tt41.AutoSize = True
        Me.tt41.Location = New System.Drawing.Point(416, 16)
        Me.tt41.Name = "tt41"
        Me.tt41.Size = New System.Drawing.Size(22, 13)
        Me.tt41.TabIndex = 92
        Me.tt41.Text = "41."
        '
        'tt39
        '
        Me.tt39.AutoSize = True
        Me.tt39.Location = New System.Drawing.Point(316, 224)
        Me.tt39.Name = "tt39"
        Me.tt39.Size = New System.Drawing.Size(22, 13)
        Me.tt39.TabIndex = 90
        Me.tt39.Text = "39."
        '
        'tt38
        '
        Me.tt38.AutoSize = True
        Me.tt38.Location = New System.Drawing.Point(316, 198)
        Me.tt38.Name = "tt38"
        Me.tt38.Size = New System.Drawing.Size(22, 13)
        Me.tt38.TabIndex = 89
        Me.tt38.Text = "38."
        '
        'tt37
        '
        Me.tt37.AutoSize = True
        Me.tt37.Location = New System.Drawing.Point(316, 172)
        Me.tt37.Name = "tt37"
        Me.tt37.Size = New System.Drawing.Size(22, 13)
        Me.tt37.TabIndex = 88
        Me.tt37.Text = "37."
        '
        'tt45
        '
        Me.tt45.AutoSize = True
        Me.tt45.Location = New System.Drawing.Point(416, 120)
        Me.tt45.Name = "tt45"
        Me.tt45.Size = New System.Drawing.Size(22, 13)
        Me.tt45.TabIndex = 96
        Me.tt45.Text = "45."
        '
        'tt36
        '
        Me.tt36.AutoSize = True
        Me.tt36.Location = New System.Drawing.Point(316, 146)
        Me.tt36.Name = "tt36"
        Me.tt36.Size = New System.Drawing.Size(22, 13)
        Me.tt36.TabIndex = 87
        Me.tt36.Text = "36."
        '
        'tt33
        '
        Me.tt33.AutoSize = True
        Me.tt33.Location = New System.Drawing.Point(316, 68)
        Me.tt33.Name = "tt33"
        Me.tt33.Size = New System.Drawing.Size(22, 13)
        Me.tt33.TabIndex = 84
        Me.tt33.Text = "33."
        '
        'tt31
        '
        Me.tt31.AutoSize = True
        Me.tt31.Location = New System.Drawing.Point(316, 16)
        Me.tt31.Name = "tt31"
        Me.tt31.Size = New System.Drawing.Size(22, 13)
        Me.tt31.TabIndex = 82
        Me.tt31.Text = "31."
        '
        'tt34
        '
        Me.tt34.AutoSize = True
        Me.tt34.Location = New System.Drawing.Point(316, 94)
        Me.tt34.Name = "tt34"
        Me.tt34.Size = New System.Drawing.Size(22, 13)
        Me.tt34.TabIndex = 85
        Me.tt34.Text = "34."
        '
        'tt35
        '
        Me.tt35.AutoSize = True
        Me.tt35.Location = New System.Drawing.Point(316, 120)
        Me.tt35.Name = "tt35"
        Me.tt35.Size = New System.Drawing.Size(22, 13)
        Me.tt35.TabIndex = 86
        Me.tt35.Text = "35."
        '
        'tt32
        '
        Me.tt32.AutoSize = True
        Me.tt32.Location = New System.Drawing.Point(316, 42)
        Me.tt32.Name = "tt32"
        Me.tt32.Size = New System.Drawing.Size(22, 13)
        Me.tt32.TabIndex = 83
        Me.tt32.Text = "32."
        '
        'tt29
        '
        Me.tt29.AutoSize = True
        Me.tt29.Location = New System.Drawing.Point(220, 224)
        Me.tt29.Name = "tt29"
        Me.tt29.Size = New System.Drawing.Size(22, 13)
        Me.tt29.TabIndex = 80
        Me.tt29.Text = "29."
        '
        'tt28
        '
        Me.tt28.AutoSize = True
        Me.tt28.Location = New System.Drawing.Point(220, 198)
        Me.tt28.Name = "tt28"
        Me.tt28.Size = New System.Drawing.Size(22, 13)
        Me.tt28.TabIndex = 79
        Me.tt28.Text = "28."
        '
        'tt27
        '
        Me.tt27.AutoSize = True
        Me.tt27.Location = New System.Drawing.Point(220, 172)
        Me.tt27.Name = "tt27"
        Me.tt27.Size = New System.Drawing.Size(22, 13)
        Me.tt27.TabIndex = 78
        Me.tt27.Text = "27."
        '
        'tt26
        '
        Me.tt26.AutoSize = True
        Me.tt26.Location = New System.Drawing.Point(220, 146)
        Me.tt26.Name = "tt26"
        Me.tt26.Size = New System.Drawing.Size(22, 13)
        Me.tt26.TabIndex = 77
        Me.tt26.Text = "26."
        '
        'tt30
        '
        Me.tt30.AutoSize = True
        Me.tt30.Location = New System.Drawing.Point(220, 250)
        Me.tt30.Name = "tt30"
        Me.tt30.Size = New System.Drawing.Size(22, 13)
        Me.tt30.TabIndex = 81
        Me.tt30.Text = "30."
        '
        'tt24
        '
        Me.tt24.AutoSize = True
        Me.tt24.Location = New System.Drawing.Point(220, 93)
        Me.tt24.Name = "tt24"
        Me.tt24.Size = New System.Drawing.Size(22, 13)
        Me.tt24.TabIndex = 75
        Me.tt24.Text = "24."
        '
        'tt23
        '
        Me.tt23.AutoSize = True
        Me.tt23.Location = New System.Drawing.Point(220, 68)
        Me.tt23.Name = "tt23"
        Me.tt23.Size = New System.Drawing.Size(22, 13)
        Me.tt23.TabIndex = 74
        Me.tt23.Text = "23."
        '
        'tt22
        '
        Me.tt22.AutoSize = True
        Me.tt22.Location = New System.Drawing.Point(220, 42)
        Me.tt22.Name = "tt22"
        Me.tt22.Size = New System.Drawing.Size(22, 13)
        Me.tt22.TabIndex = 73
        Me.tt22.Text = "22."
        '
        'tt20
        '
        Me.tt20.AutoSize = True
        Me.tt20.Location = New System.Drawing.Point(116, 250)
        Me.tt20.Name = "tt20"
        Me.tt20.Size = New System.Drawing.Size(22, 13)
        Me.tt20.TabIndex = 71
        Me.tt20.Text = "20."
        '
        'tt21
        '
        Me.tt21.AutoSize = True
        Me.tt21.Location = New System.Drawing.Point(220, 16)
        Me.tt21.Name = "tt21"
        Me.tt21.Size = New System.Drawing.Size(22, 13)
        Me.tt21.TabIndex = 72
        Me.tt21.Text = "21."
        '
        'tt19
        '
        Me.tt19.AutoSize = True
        Me.tt19.Location = New System.Drawing.Point(116, 224)
        Me.tt19.Name = "tt19"
        Me.tt19.Size = New System.Drawing.Size(22, 13)
        Me.tt19.TabIndex = 70
        Me.tt19.Text = "19."
        '
        'tt18
        '
        Me.tt18.AutoSize = True
        Me.tt18.Location = New System.Drawing.Point(116, 198)
        Me.tt18.Name = "tt18"
        Me.tt18.Size = New System.Drawing.Size(22, 13)
        Me.tt18.TabIndex = 69
        Me.tt18.Text = "18."
        '
        'tt17
        '
        Me.tt17.AutoSize = True
        Me.tt17.Location = New System.Drawing.Point(116, 172)
        Me.tt17.Name = "tt17"
        Me.tt17.Size = New System.Drawing.Size(22, 13)
        Me.tt17.TabIndex = 68
        Me.tt17.Text = "17."
        '
        'tt25
        '
        Me.tt25.AutoSize = True
        Me.tt25.Location = New System.Drawing.Point(220, 120)
        Me.tt25.Name = "tt25"
        Me.tt25.Size = New System.Drawing.Size(19, 13)
        Me.tt25.TabIndex = 76
        Me.tt25.Text = "25"
        '
        'tt16
        '
        Me.tt16.AutoSize = True
        Me.tt16.Location = New System.Drawing.Point(116, 146)
        Me.tt16.Name = "tt16"
        Me.tt16.Size = New System.Drawing.Size(22, 13)
        Me.tt16.TabIndex = 67
        Me.tt16.Text = "16."
        '
        'tt13
        '
        Me.tt13.AutoSize = True
        Me.tt13.Location = New System.Drawing.Point(116, 68)
        Me.tt13.Name = "tt13"
        Me.tt13.Size = New System.Drawing.Size(22, 13)
        Me.tt13.TabIndex = 64
        Me.tt13.Text = "13."
        '
        'tt11
        '
        Me.tt11.AutoSize = True
        Me.tt11.Location = New System.Drawing.Point(116, 16)
        Me.tt11.Name = "tt11"
        Me.tt11.Size = New System.Drawing.Size(22, 13)
        Me.tt11.TabIndex = 62
        Me.tt11.Text = "11."
        '
        'tt9
        '
        Me.tt9.AutoSize = True
        Me.tt9.Location = New System.Drawing.Point(16, 224)
        Me.tt9.Name = "tt9"
        Me.tt9.Size = New System.Drawing.Size(19, 13)
        Me.tt9.TabIndex = 60
        Me.tt9.Text = " 9."
        '
        'tt7
        '
        Me.tt7.AutoSize = True
        Me.tt7.Location = New System.Drawing.Point(16, 172)
        Me.tt7.Name = "tt7"
        Me.tt7.Size = New System.Drawing.Size(19, 13)
        Me.tt7.TabIndex = 58
        Me.tt7.Text = " 7."
        '
        'tt14
        '
        Me.tt14.AutoSize = True
        Me.tt14.Location = New System.Drawing.Point(116, 94)
        Me.tt14.Name = "tt14"
        Me.tt14.Size = New System.Drawing.Size(22, 13)
        Me.tt14.TabIndex = 65
        Me.tt14.Text = "14."
        '
        'tt15
        '
        Me.tt15.AutoSize = True
        Me.tt15.Location = New System.Drawing.Point(116, 120)
        Me.tt15.Name = "tt15"
        Me.tt15.Size = New System.Drawing.Size(22, 13)
        Me.tt15.TabIndex = 66
        Me.tt15.Text = "15."
        '
        'tt6
        '
        Me.tt6.AutoSize = True
        Me.tt6.Location = New System.Drawing.Point(16, 146)
        Me.tt6.Name = "tt6"
        Me.tt6.Size = New System.Drawing.Size(19, 13)
        Me.tt6.TabIndex = 57
        Me.tt6.Text = " 6."
        '
        'tt12
        '
        Me.tt12.AutoSize = True
        Me.tt12.Location = New System.Drawing.Point(116, 42)
        Me.tt12.Name = "tt12"
        Me.tt12.Size = New System.Drawing.Size(22, 13)
        Me.tt12.TabIndex = 63
        Me.tt12.Text = "12."
        '
        'tt5
        '
        Me.tt5.AutoSize = True
        Me.tt5.Location = New System.Drawing.Point(16, 120)
        Me.tt5.Name = "tt5"
        Me.tt5.Size = New System.Drawing.Size(19, 13)
        Me.tt5.TabIndex = 56
        Me.tt5.Text = " 5."
        '
        'tt8
        '
        Me.tt8.AutoSize = True
        Me.tt8.Location = New System.Drawing.Point(16, 198)
        Me.tt8.Name = "tt8"
        Me.tt8.Size = New System.Drawing.Size(19, 13)
        Me.tt8.TabIndex = 59
        Me.tt8.Text = " 8."
        '
        'tt10
        '
        Me.tt10.AutoSize = True
        Me.tt10.Location = New System.Drawing.Point(12, 250)
        Me.tt10.Name = "tt10"
        Me.tt10.Size = New System.Drawing.Size(22, 13)
        Me.tt10.TabIndex = 61
        Me.tt10.Text = "10."
        '
        'tt3
        '
        Me.tt3.AutoSize = True
        Me.tt3.Location = New System.Drawing.Point(16, 68)
        Me.tt3.Name = "tt3"
        Me.tt3.Size = New System.Drawing.Size(19, 13)
        Me.tt3.TabIndex = 54
        Me.tt3.Text = " 3."
        '
        'tt4
        '
        Me.tt4.AutoSize = True
        Me.tt4.Location = New System.Drawing.Point(16, 94)
        Me.tt4.Name = "tt4"
        Me.tt4.Size = New System.Drawing.Size(19, 13)
        Me.tt4.TabIndex = 55
        Me.tt4.Text = " 4."
        '
        'tt2
        '
        Me.tt2.AutoSize = True
        Me.tt2.Location = New System.Drawing.Point(16, 42)
        Me.tt2.Name = "tt2"
        Me.tt2.Size = New System.Drawing.Size(19, 13)
        Me.tt2.TabIndex = 53
        Me.tt2.Text = " 2."
        '
        'tt1
        '
        Me.tt1.AutoSize = True
        Me.tt1.Location = New System.Drawing.Point(16, 16)
        Me.tt1.Name = "tt1"
        Me.tt1.Size = New System.Drawing.Size(19, 13)
        Me.tt1.TabIndex = 52
        Me.tt1.Text = " 1."
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TravelTypesBindingSource
        '
        Me.TravelTypesBindingSource.DataMember = "TravelTypes"
        Me.TravelTypesBindingSource.DataSource = Me.DataSet1
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(155, 305)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 51
        Me.btnCancel.Text = "&Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(253, 305)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 50
        Me.btnOK.Text = "&Ok"
        '
        'frmTravelTypes
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(533, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnTTReset)
        Me.Controls.Add(Me.btnLoadDefs)
        Me.Controls.Add(Me.tbTT50)
        Me.Controls.Add(Me.tbTT49)
        Me.Controls.Add(Me.tbTT48)
        Me.Controls.Add(Me.tbTT47)
        Me.Controls.Add(Me.tbTT46)
        Me.Controls.Add(Me.tbTT45)
        Me.Controls.Add(Me.tbTT44)
        Me.Controls.Add(Me.tbTT43)
        Me.Controls.Add(Me.tbTT42)
        Me.Controls.Add(Me.tbTT41)
        Me.Controls.Add(Me.tbTT40)
        Me.Controls.Add(Me.tbTT39)
        Me.Controls.Add(Me.tbTT38)
        Me.Controls.Add(Me.tbTT37)
        Me.Controls.Add(Me.tbTT36)
        Me.Controls.Add(Me.tbTT35)
        Me.Controls.Add(Me.tbTT34)
        Me.Controls.Add(Me.tbTT33)
        Me.Controls.Add(Me.tbTT32)
        Me.Controls.Add(Me.tbTT31)
        Me.Controls.Add(Me.tbTT30)
        Me.Controls.Add(Me.tbTT29)
        Me.Controls.Add(Me.tbTT28)
        Me.Controls.Add(Me.tbTT27)
        Me.Controls.Add(Me.tbTT26)
        Me.Controls.Add(Me.tbTT25)
        Me.Controls.Add(Me.tbTT24)
        Me.Controls.Add(Me.tbTT23)
        Me.Controls.Add(Me.tbTT22)
        Me.Controls.Add(Me.TbTT21)
        Me.Controls.Add(Me.tbTT20)
        Me.Controls.Add(Me.tbTT19)
        Me.Controls.Add(Me.tbTT18)
        Me.Controls.Add(Me.tbTT17)
        Me.Controls.Add(Me.tbTT16)
        Me.Controls.Add(Me.tbTT15)
        Me.Controls.Add(Me.tbTT14)
        Me.Controls.Add(Me.tbTT13)
        Me.Controls.Add(Me.tbTT12)
        Me.Controls.Add(Me.tbTT11)
        Me.Controls.Add(Me.tbTT10)
        Me.Controls.Add(Me.tbTT9)
        Me.Controls.Add(Me.tbTT8)
        Me.Controls.Add(Me.tbTT7)
        Me.Controls.Add(Me.tbTT6)
        Me.Controls.Add(Me.tbTT5)
        Me.Controls.Add(Me.tbTT4)
        Me.Controls.Add(Me.tbTT3)
        Me.Controls.Add(Me.tbTT2)
        Me.Controls.Add(Me.tbTT1)
        Me.Controls.Add(Me.tt49)
        Me.Controls.Add(Me.tt48)
        Me.Controls.Add(Me.tt47)
        Me.Controls.Add(Me.tt46)
        Me.Controls.Add(Me.tt50)
        Me.Controls.Add(Me.tt44)
        Me.Controls.Add(Me.tt43)
        Me.Controls.Add(Me.tt42)
        Me.Controls.Add(Me.tt40)
        Me.Controls.Add(Me.tt41)
        Me.Controls.Add(Me.tt39)
        Me.Controls.Add(Me.tt38)
        Me.Controls.Add(Me.tt37)
        Me.Controls.Add(Me.tt45)
        Me.Controls.Add(Me.tt36)
        Me.Controls.Add(Me.tt33)
        Me.Controls.Add(Me.tt31)
        Me.Controls.Add(Me.tt34)
        Me.Controls.Add(Me.tt35)
        Me.Controls.Add(Me.tt32)
        Me.Controls.Add(Me.tt29)
        Me.Controls.Add(Me.tt28)
        Me.Controls.Add(Me.tt27)
        Me.Controls.Add(Me.tt26)
        Me.Controls.Add(Me.tt30)
        Me.Controls.Add(Me.tt24)
        Me.Controls.Add(Me.tt23)
        Me.Controls.Add(Me.tt22)
        Me.Controls.Add(Me.tt20)
        Me.Controls.Add(Me.tt21)
        Me.Controls.Add(Me.tt19)
        Me.Controls.Add(Me.tt18)
        Me.Controls.Add(Me.tt17)
        Me.Controls.Add(Me.tt25)
        Me.Controls.Add(Me.tt16)
        Me.Controls.Add(Me.tt13)
        Me.Controls.Add(Me.tt11)
        Me.Controls.Add(Me.tt9)
        Me.Controls.Add(Me.tt7)
        Me.Controls.Add(Me.tt14)
        Me.Controls.Add(Me.tt15)
        Me.Controls.Add(Me.tt6)
        Me.Controls.Add(Me.tt12)
        Me.Controls.Add(Me.tt5)
        Me.Controls.Add(Me.tt8)
        Me.Controls.Add(Me.tt10)
        Me.Controls.Add(Me.tt3)
        Me.Controls.Add(Me.tt4)
        Me.Controls.Add(Me.tt2)
        Me.Controls.Add(Me.tt1)
        Me.Name = "frmTravelTypes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Travel Type Maintenance"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TravelTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTTReset As System.Windows.Forms.Button
    Friend WithEvents btnLoadDefs As System.Windows.Forms.Button
    Friend WithEvents tbTT50 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT49 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT48 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT47 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT46 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT45 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT44 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT43 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT42 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT41 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT40 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT39 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT38 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT37 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT36 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT35 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT34 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT33 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT32 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT31 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT30 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT29 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT28 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT27 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT26 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT25 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT24 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT23 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT22 As System.Windows.Forms.TextBox
    Friend WithEvents TbTT21 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT20 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT19 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT18 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT17 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT16 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT15 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT14 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT13 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT12 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT11 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT10 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT9 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT8 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT7 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT6 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT5 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT4 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT3 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT2 As System.Windows.Forms.TextBox
    Friend WithEvents tbTT1 As System.Windows.Forms.TextBox
    Friend WithEvents tt49 As System.Windows.Forms.Label
    Friend WithEvents tt48 As System.Windows.Forms.Label
    Friend WithEvents tt47 As System.Windows.Forms.Label
    Friend WithEvents tt46 As System.Windows.Forms.Label
    Friend WithEvents tt50 As System.Windows.Forms.Label
    Friend WithEvents tt44 As System.Windows.Forms.Label
    Friend WithEvents tt43 As System.Windows.Forms.Label
    Friend WithEvents tt42 As System.Windows.Forms.Label
    Friend WithEvents tt40 As System.Windows.Forms.Label
    Friend WithEvents tt41 As System.Windows.Forms.Label
    Friend WithEvents tt39 As System.Windows.Forms.Label
    Friend WithEvents tt38 As System.Windows.Forms.Label
    Friend WithEvents tt37 As System.Windows.Forms.Label
    Friend WithEvents tt45 As System.Windows.Forms.Label
    Friend WithEvents tt36 As System.Windows.Forms.Label
    Friend WithEvents tt33 As System.Windows.Forms.Label
    Friend WithEvents tt31 As System.Windows.Forms.Label
    Friend WithEvents tt34 As System.Windows.Forms.Label
    Friend WithEvents tt35 As System.Windows.Forms.Label
    Friend WithEvents tt32 As System.Windows.Forms.Label
    Friend WithEvents tt29 As System.Windows.Forms.Label
    Friend WithEvents tt28 As System.Windows.Forms.Label
    Friend WithEvents tt27 As System.Windows.Forms.Label
    Friend WithEvents tt26 As System.Windows.Forms.Label
    Friend WithEvents tt30 As System.Windows.Forms.Label
    Friend WithEvents tt24 As System.Windows.Forms.Label
    Friend WithEvents tt23 As System.Windows.Forms.Label
    Friend WithEvents tt22 As System.Windows.Forms.Label
    Friend WithEvents tt20 As System.Windows.Forms.Label
    Friend WithEvents tt21 As System.Windows.Forms.Label
    Friend WithEvents tt19 As System.Windows.Forms.Label
    Friend WithEvents tt18 As System.Windows.Forms.Label
    Friend WithEvents tt17 As System.Windows.Forms.Label
    Friend WithEvents tt25 As System.Windows.Forms.Label
    Friend WithEvents tt16 As System.Windows.Forms.Label
    Friend WithEvents tt13 As System.Windows.Forms.Label
    Friend WithEvents tt11 As System.Windows.Forms.Label
    Friend WithEvents tt9 As System.Windows.Forms.Label
    Friend WithEvents tt7 As System.Windows.Forms.Label
    Friend WithEvents tt14 As System.Windows.Forms.Label
    Friend WithEvents tt15 As System.Windows.Forms.Label
    Friend WithEvents tt6 As System.Windows.Forms.Label
    Friend WithEvents tt12 As System.Windows.Forms.Label
    Friend WithEvents tt5 As System.Windows.Forms.Label
    Friend WithEvents tt8 As System.Windows.Forms.Label
    Friend WithEvents tt10 As System.Windows.Forms.Label
    Friend WithEvents tt3 As System.Windows.Forms.Label
    Friend WithEvents tt4 As System.Windows.Forms.Label
    Friend WithEvents tt2 As System.Windows.Forms.Label
    Friend WithEvents tt1 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As LorneZo.DataSet1
    Friend WithEvents TravelTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
