Partial Class dlgAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnklblContact As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLabelEmail As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgAbout))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lnklblContact = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblvbnet = New System.Windows.Forms.Label()
        Me.lblVer = New System.Windows.Forms.Label()
        Me.lnkLabelEmail = New System.Windows.Forms.LinkLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(256, 88)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lnklblContact
        '
        Me.lnklblContact.AutoSize = True
        Me.lnklblContact.Location = New System.Drawing.Point(66, 189)
        Me.lnklblContact.Name = "lnklblContact"
        Me.lnklblContact.Size = New System.Drawing.Size(157, 13)
        Me.lnklblContact.TabIndex = 1
        Me.lnklblContact.TabStop = True
        Me.lnklblContact.Text = "Contoso Support - Contact Me"
        Me.lnklblContact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "LorneZo are written by Jane Roe"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "For support information click link below"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(107, 244)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "&OK"
        '
        'lblvbnet
        '
        Me.lblvbnet.Location = New System.Drawing.Point(34, 152)
        Me.lblvbnet.Name = "lblvbnet"
        Me.lblvbnet.Size = New System.Drawing.Size(233, 17)
        Me.lblvbnet.TabIndex = 5
        Me.lblvbnet.Text = "Powered by VB.NET and .Net Framework 2"
        '
        'lblVer
        '
        Me.lblVer.Location = New System.Drawing.Point(34, 169)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(233, 17)
        Me.lblVer.TabIndex = 6
        Me.lblVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnkLabelEmail
        '
        Me.lnkLabelEmail.AutoSize = True
        Me.lnkLabelEmail.Location = New System.Drawing.Point(102, 216)
        Me.lnkLabelEmail.Name = "lnkLabelEmail"
        Me.lnkLabelEmail.Size = New System.Drawing.Size(85, 13)
        Me.lnkLabelEmail.TabIndex = 7
        Me.lnkLabelEmail.TabStop = True
        Me.lnkLabelEmail.Text = "Email Jane Roe"
        '
        'dlgAbout
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 281)
        Me.ControlBox = False
        Me.Controls.Add(Me.lnkLabelEmail)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.lblvbnet)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnklblContact)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About LorneZo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblvbnet As System.Windows.Forms.Label
    Friend WithEvents lblVer As System.Windows.Forms.Label

End Class
