<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addaddress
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Addaddress))
        Me.txtname1 = New System.Windows.Forms.TextBox()
        Me.txtname2 = New System.Windows.Forms.TextBox()
        Me.txtname3 = New System.Windows.Forms.TextBox()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.txtadd2 = New System.Windows.Forms.TextBox()
        Me.txtadd3 = New System.Windows.Forms.TextBox()
        Me.txtadd4 = New System.Windows.Forms.TextBox()
        Me.txtpostcode = New System.Windows.Forms.TextBox()
        Me.txthomephone = New System.Windows.Forms.TextBox()
        Me.txtworkphone = New System.Windows.Forms.TextBox()
        Me.txtmobphone = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtwebsite = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtother = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rtb1 = New System.Windows.Forms.RichTextBox()
        Me.txtmissline = New System.Windows.Forms.TextBox()
        Me.txtnextline = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.picclose = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtname1
        '
        Me.txtname1.Enabled = False
        Me.txtname1.Location = New System.Drawing.Point(113, 61)
        Me.txtname1.Name = "txtname1"
        Me.txtname1.Size = New System.Drawing.Size(313, 20)
        Me.txtname1.TabIndex = 4
        '
        'txtname2
        '
        Me.txtname2.Enabled = False
        Me.txtname2.Location = New System.Drawing.Point(113, 86)
        Me.txtname2.Name = "txtname2"
        Me.txtname2.Size = New System.Drawing.Size(313, 20)
        Me.txtname2.TabIndex = 5
        '
        'txtname3
        '
        Me.txtname3.Enabled = False
        Me.txtname3.Location = New System.Drawing.Point(113, 111)
        Me.txtname3.Name = "txtname3"
        Me.txtname3.Size = New System.Drawing.Size(313, 20)
        Me.txtname3.TabIndex = 6
        '
        'txtadd1
        '
        Me.txtadd1.Enabled = False
        Me.txtadd1.Location = New System.Drawing.Point(113, 144)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(313, 20)
        Me.txtadd1.TabIndex = 7
        '
        'txtadd2
        '
        Me.txtadd2.Enabled = False
        Me.txtadd2.Location = New System.Drawing.Point(113, 170)
        Me.txtadd2.Name = "txtadd2"
        Me.txtadd2.Size = New System.Drawing.Size(313, 20)
        Me.txtadd2.TabIndex = 8
        '
        'txtadd3
        '
        Me.txtadd3.Enabled = False
        Me.txtadd3.Location = New System.Drawing.Point(113, 196)
        Me.txtadd3.Name = "txtadd3"
        Me.txtadd3.Size = New System.Drawing.Size(313, 20)
        Me.txtadd3.TabIndex = 9
        '
        'txtadd4
        '
        Me.txtadd4.Enabled = False
        Me.txtadd4.Location = New System.Drawing.Point(113, 222)
        Me.txtadd4.Name = "txtadd4"
        Me.txtadd4.Size = New System.Drawing.Size(313, 20)
        Me.txtadd4.TabIndex = 10
        '
        'txtpostcode
        '
        Me.txtpostcode.Enabled = False
        Me.txtpostcode.Location = New System.Drawing.Point(113, 248)
        Me.txtpostcode.Name = "txtpostcode"
        Me.txtpostcode.Size = New System.Drawing.Size(313, 20)
        Me.txtpostcode.TabIndex = 11
        '
        'txthomephone
        '
        Me.txthomephone.Enabled = False
        Me.txthomephone.Location = New System.Drawing.Point(113, 281)
        Me.txthomephone.Name = "txthomephone"
        Me.txthomephone.Size = New System.Drawing.Size(313, 20)
        Me.txthomephone.TabIndex = 12
        '
        'txtworkphone
        '
        Me.txtworkphone.Enabled = False
        Me.txtworkphone.Location = New System.Drawing.Point(113, 307)
        Me.txtworkphone.Name = "txtworkphone"
        Me.txtworkphone.Size = New System.Drawing.Size(313, 20)
        Me.txtworkphone.TabIndex = 13
        '
        'txtmobphone
        '
        Me.txtmobphone.Enabled = False
        Me.txtmobphone.Location = New System.Drawing.Point(113, 333)
        Me.txtmobphone.Name = "txtmobphone"
        Me.txtmobphone.Size = New System.Drawing.Size(313, 20)
        Me.txtmobphone.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "First Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Middle Names:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(11, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Surname:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Address Line 1:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(11, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Address Line 2:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Address Line 3:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(11, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Address Line 4:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(7, 246)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 23)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Postcode/Zip Code:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 279)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Home Phone No:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(11, 305)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Work Phone No:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 331)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Mobile Phone No:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(11, 364)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Email Address:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtemail
        '
        Me.txtemail.Enabled = False
        Me.txtemail.Location = New System.Drawing.Point(113, 366)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(313, 20)
        Me.txtemail.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(11, 390)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Website:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtwebsite
        '
        Me.txtwebsite.Enabled = False
        Me.txtwebsite.Location = New System.Drawing.Point(113, 392)
        Me.txtwebsite.Name = "txtwebsite"
        Me.txtwebsite.Size = New System.Drawing.Size(313, 20)
        Me.txtwebsite.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(11, 423)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 23)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Other:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtother
        '
        Me.txtother.Enabled = False
        Me.txtother.Location = New System.Drawing.Point(113, 425)
        Me.txtother.Multiline = True
        Me.txtother.Name = "txtother"
        Me.txtother.Size = New System.Drawing.Size(313, 49)
        Me.txtother.TabIndex = 30
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.ComboBox1.Location = New System.Drawing.Point(113, 34)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(313, 21)
        Me.ComboBox1.TabIndex = 34
        Me.ComboBox1.Text = "Choose the letter the record will come under"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(11, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Category:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rtb1
        '
        Me.rtb1.Location = New System.Drawing.Point(457, 29)
        Me.rtb1.Name = "rtb1"
        Me.rtb1.Size = New System.Drawing.Size(381, 440)
        Me.rtb1.TabIndex = 36
        Me.rtb1.Text = ""
        '
        'txtmissline
        '
        Me.txtmissline.Location = New System.Drawing.Point(49, 519)
        Me.txtmissline.Name = "txtmissline"
        Me.txtmissline.Size = New System.Drawing.Size(100, 20)
        Me.txtmissline.TabIndex = 37
        Me.txtmissline.Text = vbCrLf & vbCrLf
        '
        'txtnextline
        '
        Me.txtnextline.Location = New System.Drawing.Point(155, 519)
        Me.txtnextline.Name = "txtnextline"
        Me.txtnextline.Size = New System.Drawing.Size(100, 20)
        Me.txtnextline.TabIndex = 38
        Me.txtnextline.Text = vbCrLf
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(351, 483)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(270, 483)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Create"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(435, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(5, 489)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(5, 489)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 514)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(440, 6)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.IndianRed
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.picclose)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 25)
        Me.Panel1.TabIndex = 0
        '
        'picclose
        '
        Me.picclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picclose.Image = My.Resources.vistaclose1
        Me.picclose.Location = New System.Drawing.Point(400, 0)
        Me.picclose.Name = "picclose"
        Me.picclose.Size = New System.Drawing.Size(37, 16)
        Me.picclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picclose.TabIndex = 16
        Me.picclose.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "       Add New Contact"
        '
        'Addaddress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(440, 520)
        Me.Controls.Add(Me.txtnextline)
        Me.Controls.Add(Me.txtmissline)
        Me.Controls.Add(Me.rtb1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtother)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtwebsite)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtmobphone)
        Me.Controls.Add(Me.txtworkphone)
        Me.Controls.Add(Me.txthomephone)
        Me.Controls.Add(Me.txtpostcode)
        Me.Controls.Add(Me.txtadd4)
        Me.Controls.Add(Me.txtadd3)
        Me.Controls.Add(Me.txtadd2)
        Me.Controls.Add(Me.txtadd1)
        Me.Controls.Add(Me.txtname3)
        Me.Controls.Add(Me.txtname2)
        Me.Controls.Add(Me.txtname1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Addaddress"
        Me.ShowInTaskbar = False
        Me.Text = "Addaddress"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.IndianRed
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.picclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents txtname1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname2 As System.Windows.Forms.TextBox
    Friend WithEvents txtname3 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd3 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd4 As System.Windows.Forms.TextBox
    Friend WithEvents txtpostcode As System.Windows.Forms.TextBox
    Friend WithEvents txthomephone As System.Windows.Forms.TextBox
    Friend WithEvents txtworkphone As System.Windows.Forms.TextBox
    Friend WithEvents txtmobphone As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtwebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtother As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents rtb1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txtmissline As System.Windows.Forms.TextBox
    Friend WithEvents txtnextline As System.Windows.Forms.TextBox
    Friend WithEvents picclose As System.Windows.Forms.PictureBox
End Class
