Option Strict Off
Option Explicit On 
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl4b4 = New System.Windows.Forms.PictureBox()
        Me.lbl4b3 = New System.Windows.Forms.PictureBox()
        Me.lbl4b2 = New System.Windows.Forms.PictureBox()
        Me.lbl4b1 = New System.Windows.Forms.PictureBox()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lable = New System.Windows.Forms.Label()
        Me.lst4b4 = New System.Windows.Forms.ListBox()
        Me.lst4b3 = New System.Windows.Forms.ListBox()
        Me.lst4b2 = New System.Windows.Forms.ListBox()
        Me.lst4b1 = New System.Windows.Forms.ListBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.t55 = New System.Windows.Forms.TextBox()
        Me.lbl5b5 = New System.Windows.Forms.PictureBox()
        Me.lbl5b4 = New System.Windows.Forms.PictureBox()
        Me.lbl5b3 = New System.Windows.Forms.PictureBox()
        Me.lbl5b2 = New System.Windows.Forms.PictureBox()
        Me.lbl5b1 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.t44 = New System.Windows.Forms.TextBox()
        Me.t33 = New System.Windows.Forms.TextBox()
        Me.t22 = New System.Windows.Forms.TextBox()
        Me.t11 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lst5b4 = New System.Windows.Forms.ListBox()
        Me.lst5b3 = New System.Windows.Forms.ListBox()
        Me.lst5b5 = New System.Windows.Forms.ListBox()
        Me.lst5b2 = New System.Windows.Forms.ListBox()
        Me.lst5b1 = New System.Windows.Forms.ListBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox777 = New System.Windows.Forms.TextBox()
        Me.TextBox666 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.t555 = New System.Windows.Forms.TextBox()
        Me.t444 = New System.Windows.Forms.TextBox()
        Me.t333 = New System.Windows.Forms.TextBox()
        Me.t222 = New System.Windows.Forms.TextBox()
        Me.t111 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox555 = New System.Windows.Forms.TextBox()
        Me.TextBox444 = New System.Windows.Forms.TextBox()
        Me.TextBox333 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.lbl6b5 = New System.Windows.Forms.PictureBox()
        Me.lbl6b4 = New System.Windows.Forms.PictureBox()
        Me.lbl6b3 = New System.Windows.Forms.PictureBox()
        Me.lbl6b2 = New System.Windows.Forms.PictureBox()
        Me.lbl6b6 = New System.Windows.Forms.PictureBox()
        Me.lbl6b1 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lst6b5 = New System.Windows.Forms.ListBox()
        Me.lst6b4 = New System.Windows.Forms.ListBox()
        Me.lst6b6 = New System.Windows.Forms.ListBox()
        Me.lst6b3 = New System.Windows.Forms.ListBox()
        Me.lst6b2 = New System.Windows.Forms.ListBox()
        Me.lst6b1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(496, 392)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.lbl4b4)
        Me.TabPage1.Controls.Add(Me.lbl4b3)
        Me.TabPage1.Controls.Add(Me.lbl4b2)
        Me.TabPage1.Controls.Add(Me.lbl4b1)
        Me.TabPage1.Controls.Add(Me.t4)
        Me.TabPage1.Controls.Add(Me.t3)
        Me.TabPage1.Controls.Add(Me.t2)
        Me.TabPage1.Controls.Add(Me.t1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lable)
        Me.TabPage1.Controls.Add(Me.lst4b4)
        Me.TabPage1.Controls.Add(Me.lst4b3)
        Me.TabPage1.Controls.Add(Me.lst4b2)
        Me.TabPage1.Controls.Add(Me.lst4b1)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(488, 361)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "4 Band"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label20.Location = New System.Drawing.Point(456, 328)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 24)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "Ω"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label19.Location = New System.Drawing.Point(456, 296)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 24)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "Ω"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(8, 176)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox7.Size = New System.Drawing.Size(72, 25)
        Me.TextBox7.TabIndex = 28
        Me.TextBox7.Text = ""
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(8, 136)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox6.Size = New System.Drawing.Size(72, 25)
        Me.TextBox6.TabIndex = 27
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.Location = New System.Drawing.Point(304, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 24)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "MINI"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(304, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 24)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "MAX"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(360, 328)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox5.Size = New System.Drawing.Size(96, 25)
        Me.TextBox5.TabIndex = 24
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(360, 296)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(96, 25)
        Me.TextBox4.TabIndex = 23
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(176, 320)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(96, 25)
        Me.TextBox3.TabIndex = 22
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(168, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 24)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Tolerance %"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 296)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Resistor Ω"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(24, 320)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(96, 25)
        Me.TextBox2.TabIndex = 19
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 104)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.Text = ""
        Me.TextBox1.Visible = False
        '
        'lbl4b4
        '
        Me.lbl4b4.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl4b4.Location = New System.Drawing.Point(256, 24)
        Me.lbl4b4.Name = "lbl4b4"
        Me.lbl4b4.Size = New System.Drawing.Size(16, 46)
        Me.lbl4b4.TabIndex = 17
        Me.lbl4b4.TabStop = False
        '
        'lbl4b3
        '
        Me.lbl4b3.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl4b3.Location = New System.Drawing.Point(232, 24)
        Me.lbl4b3.Name = "lbl4b3"
        Me.lbl4b3.Size = New System.Drawing.Size(16, 46)
        Me.lbl4b3.TabIndex = 16
        Me.lbl4b3.TabStop = False
        '
        'lbl4b2
        '
        Me.lbl4b2.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl4b2.Location = New System.Drawing.Point(208, 24)
        Me.lbl4b2.Name = "lbl4b2"
        Me.lbl4b2.Size = New System.Drawing.Size(16, 46)
        Me.lbl4b2.TabIndex = 15
        Me.lbl4b2.TabStop = False
        '
        'lbl4b1
        '
        Me.lbl4b1.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl4b1.Location = New System.Drawing.Point(168, 16)
        Me.lbl4b1.Name = "lbl4b1"
        Me.lbl4b1.Size = New System.Drawing.Size(16, 62)
        Me.lbl4b1.TabIndex = 14
        Me.lbl4b1.TabStop = False
        '
        't4
        '
        Me.t4.Location = New System.Drawing.Point(0, 80)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(88, 20)
        Me.t4.TabIndex = 13
        Me.t4.Text = ""
        Me.t4.Visible = False
        '
        't3
        '
        Me.t3.Location = New System.Drawing.Point(0, 56)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(88, 20)
        Me.t3.TabIndex = 12
        Me.t3.Text = ""
        Me.t3.Visible = False
        '
        't2
        '
        Me.t2.Location = New System.Drawing.Point(0, 32)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(88, 20)
        Me.t2.TabIndex = 11
        Me.t2.Text = ""
        Me.t2.Visible = False
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(0, 8)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(88, 20)
        Me.t1.TabIndex = 10
        Me.t1.Text = ""
        Me.t1.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(368, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "4th"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(280, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "3rd"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(192, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "2nd"
        '
        'lable
        '
        Me.lable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lable.Location = New System.Drawing.Point(104, 88)
        Me.lable.Name = "lable"
        Me.lable.Size = New System.Drawing.Size(24, 16)
        Me.lable.TabIndex = 6
        Me.lable.Text = "1st"
        '
        'lst4b4
        '
        Me.lst4b4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst4b4.ItemHeight = 15
        Me.lst4b4.Items.AddRange(New Object() {"Brown", "Red", "Green", "Blue", "Violet", "Grey", "Gold", "Silver"})
        Me.lst4b4.Location = New System.Drawing.Point(344, 104)
        Me.lst4b4.Name = "lst4b4"
        Me.lst4b4.Size = New System.Drawing.Size(72, 184)
        Me.lst4b4.TabIndex = 5
        '
        'lst4b3
        '
        Me.lst4b3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst4b3.ItemHeight = 15
        Me.lst4b3.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White", "Gold", "Silver"})
        Me.lst4b3.Location = New System.Drawing.Point(256, 104)
        Me.lst4b3.Name = "lst4b3"
        Me.lst4b3.Size = New System.Drawing.Size(72, 184)
        Me.lst4b3.TabIndex = 4
        '
        'lst4b2
        '
        Me.lst4b2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst4b2.ItemHeight = 15
        Me.lst4b2.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst4b2.Location = New System.Drawing.Point(168, 104)
        Me.lst4b2.Name = "lst4b2"
        Me.lst4b2.Size = New System.Drawing.Size(72, 184)
        Me.lst4b2.TabIndex = 3
        '
        'lst4b1
        '
        Me.lst4b1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst4b1.ItemHeight = 15
        Me.lst4b1.Items.AddRange(New Object() {"Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst4b1.Location = New System.Drawing.Point(80, 104)
        Me.lst4b1.Name = "lst4b1"
        Me.lst4b1.Size = New System.Drawing.Size(72, 184)
        Me.lst4b1.TabIndex = 2
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(88, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(313, 75)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.t55)
        Me.TabPage2.Controls.Add(Me.lbl5b5)
        Me.TabPage2.Controls.Add(Me.lbl5b4)
        Me.TabPage2.Controls.Add(Me.lbl5b3)
        Me.TabPage2.Controls.Add(Me.lbl5b2)
        Me.TabPage2.Controls.Add(Me.lbl5b1)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.TextBox55)
        Me.TabPage2.Controls.Add(Me.TextBox44)
        Me.TabPage2.Controls.Add(Me.TextBox33)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.TextBox22)
        Me.TabPage2.Controls.Add(Me.TextBox77)
        Me.TabPage2.Controls.Add(Me.TextBox66)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.t44)
        Me.TabPage2.Controls.Add(Me.t33)
        Me.TabPage2.Controls.Add(Me.t22)
        Me.TabPage2.Controls.Add(Me.t11)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.lst5b4)
        Me.TabPage2.Controls.Add(Me.lst5b3)
        Me.TabPage2.Controls.Add(Me.lst5b5)
        Me.TabPage2.Controls.Add(Me.lst5b2)
        Me.TabPage2.Controls.Add(Me.lst5b1)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(488, 361)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "5 Band"
        '
        't55
        '
        Me.t55.Location = New System.Drawing.Point(16, 56)
        Me.t55.Name = "t55"
        Me.t55.Size = New System.Drawing.Size(56, 25)
        Me.t55.TabIndex = 47
        Me.t55.Text = ""
        Me.t55.Visible = False
        '
        'lbl5b5
        '
        Me.lbl5b5.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl5b5.Location = New System.Drawing.Point(266, 22)
        Me.lbl5b5.Name = "lbl5b5"
        Me.lbl5b5.Size = New System.Drawing.Size(10, 46)
        Me.lbl5b5.TabIndex = 46
        Me.lbl5b5.TabStop = False
        '
        'lbl5b4
        '
        Me.lbl5b4.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl5b4.Location = New System.Drawing.Point(246, 22)
        Me.lbl5b4.Name = "lbl5b4"
        Me.lbl5b4.Size = New System.Drawing.Size(10, 46)
        Me.lbl5b4.TabIndex = 45
        Me.lbl5b4.TabStop = False
        '
        'lbl5b3
        '
        Me.lbl5b3.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl5b3.Location = New System.Drawing.Point(226, 22)
        Me.lbl5b3.Name = "lbl5b3"
        Me.lbl5b3.Size = New System.Drawing.Size(10, 46)
        Me.lbl5b3.TabIndex = 44
        Me.lbl5b3.TabStop = False
        '
        'lbl5b2
        '
        Me.lbl5b2.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl5b2.Location = New System.Drawing.Point(206, 22)
        Me.lbl5b2.Name = "lbl5b2"
        Me.lbl5b2.Size = New System.Drawing.Size(10, 46)
        Me.lbl5b2.TabIndex = 43
        Me.lbl5b2.TabStop = False
        '
        'lbl5b1
        '
        Me.lbl5b1.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl5b1.Location = New System.Drawing.Point(164, 14)
        Me.lbl5b1.Name = "lbl5b1"
        Me.lbl5b1.Size = New System.Drawing.Size(16, 62)
        Me.lbl5b1.TabIndex = 42
        Me.lbl5b1.TabStop = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label21.Location = New System.Drawing.Point(456, 328)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 24)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Ω"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label22.Location = New System.Drawing.Point(456, 296)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 24)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Ω"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label23.Location = New System.Drawing.Point(304, 328)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 24)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "MINI"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label24.Location = New System.Drawing.Point(304, 296)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 24)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "MAX"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(360, 328)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox55.Size = New System.Drawing.Size(96, 25)
        Me.TextBox55.TabIndex = 37
        Me.TextBox55.Text = ""
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(360, 296)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox44.Size = New System.Drawing.Size(96, 25)
        Me.TextBox44.TabIndex = 36
        Me.TextBox44.Text = ""
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(176, 320)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox33.Size = New System.Drawing.Size(96, 25)
        Me.TextBox33.TabIndex = 35
        Me.TextBox33.Text = ""
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label25.Location = New System.Drawing.Point(168, 296)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 24)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Tolerance %"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label26.Location = New System.Drawing.Point(24, 296)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 24)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "Resistor Ω"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(24, 320)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(96, 25)
        Me.TextBox22.TabIndex = 32
        Me.TextBox22.Text = ""
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(408, 64)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox77.Size = New System.Drawing.Size(56, 25)
        Me.TextBox77.TabIndex = 31
        Me.TextBox77.Text = ""
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox77.Visible = False
        '
        'TextBox66
        '
        Me.TextBox66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(408, 40)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox66.Size = New System.Drawing.Size(56, 25)
        Me.TextBox66.TabIndex = 30
        Me.TextBox66.Text = ""
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox66.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(416, 8)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(64, 25)
        Me.TextBox11.TabIndex = 29
        Me.TextBox11.Text = ""
        Me.TextBox11.Visible = False
        '
        't44
        '
        Me.t44.Location = New System.Drawing.Point(40, 32)
        Me.t44.Name = "t44"
        Me.t44.Size = New System.Drawing.Size(40, 25)
        Me.t44.TabIndex = 25
        Me.t44.Text = ""
        Me.t44.Visible = False
        '
        't33
        '
        Me.t33.Location = New System.Drawing.Point(0, 32)
        Me.t33.Name = "t33"
        Me.t33.Size = New System.Drawing.Size(40, 25)
        Me.t33.TabIndex = 24
        Me.t33.Text = ""
        Me.t33.Visible = False
        '
        't22
        '
        Me.t22.Location = New System.Drawing.Point(40, 8)
        Me.t22.Name = "t22"
        Me.t22.Size = New System.Drawing.Size(40, 25)
        Me.t22.TabIndex = 23
        Me.t22.Text = ""
        Me.t22.Visible = False
        '
        't11
        '
        Me.t11.Location = New System.Drawing.Point(0, 8)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(40, 25)
        Me.t11.TabIndex = 22
        Me.t11.Text = ""
        Me.t11.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(408, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "5th"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(320, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "4th"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(232, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 16)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "3rd"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(144, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 16)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "2nd"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(56, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "1st"
        '
        'lst5b4
        '
        Me.lst5b4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst5b4.ItemHeight = 15
        Me.lst5b4.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White", "Gold", "Silver"})
        Me.lst5b4.Location = New System.Drawing.Point(296, 104)
        Me.lst5b4.Name = "lst5b4"
        Me.lst5b4.Size = New System.Drawing.Size(72, 184)
        Me.lst5b4.TabIndex = 16
        '
        'lst5b3
        '
        Me.lst5b3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst5b3.ItemHeight = 15
        Me.lst5b3.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst5b3.Location = New System.Drawing.Point(208, 104)
        Me.lst5b3.Name = "lst5b3"
        Me.lst5b3.Size = New System.Drawing.Size(72, 184)
        Me.lst5b3.TabIndex = 15
        '
        'lst5b5
        '
        Me.lst5b5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst5b5.ItemHeight = 15
        Me.lst5b5.Items.AddRange(New Object() {"Brown", "Red", "Green", "Blue", "Violet", "Grey", "Gold", "Silver"})
        Me.lst5b5.Location = New System.Drawing.Point(384, 104)
        Me.lst5b5.Name = "lst5b5"
        Me.lst5b5.Size = New System.Drawing.Size(72, 184)
        Me.lst5b5.TabIndex = 14
        '
        'lst5b2
        '
        Me.lst5b2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst5b2.ItemHeight = 15
        Me.lst5b2.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst5b2.Location = New System.Drawing.Point(120, 104)
        Me.lst5b2.Name = "lst5b2"
        Me.lst5b2.Size = New System.Drawing.Size(72, 184)
        Me.lst5b2.TabIndex = 13
        '
        'lst5b1
        '
        Me.lst5b1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst5b1.ItemHeight = 15
        Me.lst5b1.Items.AddRange(New Object() {"Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst5b1.Location = New System.Drawing.Point(32, 104)
        Me.lst5b1.Name = "lst5b1"
        Me.lst5b1.Size = New System.Drawing.Size(72, 184)
        Me.lst5b1.TabIndex = 12
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(88, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(306, 73)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.TextBox777)
        Me.TabPage3.Controls.Add(Me.TextBox666)
        Me.TabPage3.Controls.Add(Me.TextBox111)
        Me.TabPage3.Controls.Add(Me.t555)
        Me.TabPage3.Controls.Add(Me.t444)
        Me.TabPage3.Controls.Add(Me.t333)
        Me.TabPage3.Controls.Add(Me.t222)
        Me.TabPage3.Controls.Add(Me.t111)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.TextBox13)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.TextBox555)
        Me.TabPage3.Controls.Add(Me.TextBox444)
        Me.TabPage3.Controls.Add(Me.TextBox333)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.TextBox222)
        Me.TabPage3.Controls.Add(Me.lbl6b5)
        Me.TabPage3.Controls.Add(Me.lbl6b4)
        Me.TabPage3.Controls.Add(Me.lbl6b3)
        Me.TabPage3.Controls.Add(Me.lbl6b2)
        Me.TabPage3.Controls.Add(Me.lbl6b6)
        Me.TabPage3.Controls.Add(Me.lbl6b1)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.lst6b5)
        Me.TabPage3.Controls.Add(Me.lst6b4)
        Me.TabPage3.Controls.Add(Me.lst6b6)
        Me.TabPage3.Controls.Add(Me.lst6b3)
        Me.TabPage3.Controls.Add(Me.lst6b2)
        Me.TabPage3.Controls.Add(Me.lst6b1)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(488, 361)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "6 Band"
        '
        'TextBox777
        '
        Me.TextBox777.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox777.Location = New System.Drawing.Point(408, 64)
        Me.TextBox777.Name = "TextBox777"
        Me.TextBox777.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox777.Size = New System.Drawing.Size(56, 25)
        Me.TextBox777.TabIndex = 68
        Me.TextBox777.Text = ""
        Me.TextBox777.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox777.Visible = False
        '
        'TextBox666
        '
        Me.TextBox666.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox666.Location = New System.Drawing.Point(408, 40)
        Me.TextBox666.Name = "TextBox666"
        Me.TextBox666.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox666.Size = New System.Drawing.Size(56, 25)
        Me.TextBox666.TabIndex = 67
        Me.TextBox666.Text = ""
        Me.TextBox666.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox666.Visible = False
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(416, 8)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(64, 20)
        Me.TextBox111.TabIndex = 66
        Me.TextBox111.Text = ""
        Me.TextBox111.Visible = False
        '
        't555
        '
        Me.t555.Location = New System.Drawing.Point(16, 64)
        Me.t555.Name = "t555"
        Me.t555.Size = New System.Drawing.Size(56, 20)
        Me.t555.TabIndex = 65
        Me.t555.Text = ""
        Me.t555.Visible = False
        '
        't444
        '
        Me.t444.Location = New System.Drawing.Point(40, 40)
        Me.t444.Name = "t444"
        Me.t444.Size = New System.Drawing.Size(40, 20)
        Me.t444.TabIndex = 64
        Me.t444.Text = ""
        Me.t444.Visible = False
        '
        't333
        '
        Me.t333.Location = New System.Drawing.Point(0, 40)
        Me.t333.Name = "t333"
        Me.t333.Size = New System.Drawing.Size(40, 20)
        Me.t333.TabIndex = 63
        Me.t333.Text = ""
        Me.t333.Visible = False
        '
        't222
        '
        Me.t222.Location = New System.Drawing.Point(40, 16)
        Me.t222.Name = "t222"
        Me.t222.Size = New System.Drawing.Size(40, 20)
        Me.t222.TabIndex = 62
        Me.t222.Text = ""
        Me.t222.Visible = False
        '
        't111
        '
        Me.t111.Location = New System.Drawing.Point(0, 16)
        Me.t111.Name = "t111"
        Me.t111.Size = New System.Drawing.Size(40, 20)
        Me.t111.TabIndex = 61
        Me.t111.Text = ""
        Me.t111.Visible = False
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label33.Location = New System.Drawing.Point(416, 304)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 16)
        Me.Label33.TabIndex = 60
        Me.Label33.Text = "PPM/°C"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(408, 328)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox13.Size = New System.Drawing.Size(72, 25)
        Me.TextBox13.TabIndex = 59
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.Location = New System.Drawing.Point(384, 328)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 24)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "Ω"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label28.Location = New System.Drawing.Point(384, 296)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 24)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Ω"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.Location = New System.Drawing.Point(232, 328)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 24)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "MINI"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label30.Location = New System.Drawing.Point(232, 296)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 24)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "MAX"
        '
        'TextBox555
        '
        Me.TextBox555.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox555.Location = New System.Drawing.Point(288, 328)
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox555.Size = New System.Drawing.Size(96, 25)
        Me.TextBox555.TabIndex = 54
        Me.TextBox555.Text = ""
        Me.TextBox555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox444
        '
        Me.TextBox444.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox444.Location = New System.Drawing.Point(288, 296)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox444.Size = New System.Drawing.Size(96, 25)
        Me.TextBox444.TabIndex = 53
        Me.TextBox444.Text = ""
        Me.TextBox444.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox333
        '
        Me.TextBox333.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox333.Location = New System.Drawing.Point(120, 320)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox333.Size = New System.Drawing.Size(96, 25)
        Me.TextBox333.TabIndex = 52
        Me.TextBox333.Text = ""
        Me.TextBox333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label31.Location = New System.Drawing.Point(112, 296)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 24)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = "Tolerance %"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 296)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(104, 24)
        Me.Label32.TabIndex = 50
        Me.Label32.Text = "Resistor Ω"
        '
        'TextBox222
        '
        Me.TextBox222.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox222.Location = New System.Drawing.Point(8, 320)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(96, 25)
        Me.TextBox222.TabIndex = 49
        Me.TextBox222.Text = ""
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl6b5
        '
        Me.lbl6b5.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl6b5.Location = New System.Drawing.Point(266, 22)
        Me.lbl6b5.Name = "lbl6b5"
        Me.lbl6b5.Size = New System.Drawing.Size(10, 46)
        Me.lbl6b5.TabIndex = 48
        Me.lbl6b5.TabStop = False
        '
        'lbl6b4
        '
        Me.lbl6b4.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl6b4.Location = New System.Drawing.Point(246, 22)
        Me.lbl6b4.Name = "lbl6b4"
        Me.lbl6b4.Size = New System.Drawing.Size(10, 46)
        Me.lbl6b4.TabIndex = 47
        Me.lbl6b4.TabStop = False
        '
        'lbl6b3
        '
        Me.lbl6b3.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl6b3.Location = New System.Drawing.Point(226, 22)
        Me.lbl6b3.Name = "lbl6b3"
        Me.lbl6b3.Size = New System.Drawing.Size(10, 46)
        Me.lbl6b3.TabIndex = 46
        Me.lbl6b3.TabStop = False
        '
        'lbl6b2
        '
        Me.lbl6b2.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl6b2.Location = New System.Drawing.Point(206, 22)
        Me.lbl6b2.Name = "lbl6b2"
        Me.lbl6b2.Size = New System.Drawing.Size(10, 46)
        Me.lbl6b2.TabIndex = 45
        Me.lbl6b2.TabStop = False
        '
        'lbl6b6
        '
        Me.lbl6b6.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl6b6.Location = New System.Drawing.Point(298, 14)
        Me.lbl6b6.Name = "lbl6b6"
        Me.lbl6b6.Size = New System.Drawing.Size(16, 62)
        Me.lbl6b6.TabIndex = 44
        Me.lbl6b6.TabStop = False
        '
        'lbl6b1
        '
        Me.lbl6b1.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl6b1.Location = New System.Drawing.Point(164, 14)
        Me.lbl6b1.Name = "lbl6b1"
        Me.lbl6b1.Size = New System.Drawing.Size(16, 62)
        Me.lbl6b1.TabIndex = 43
        Me.lbl6b1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(432, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "6th"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(352, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "5th"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(272, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "4th"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(192, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "3rd"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(112, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "2nd"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "1st"
        '
        'lst6b5
        '
        Me.lst6b5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst6b5.ItemHeight = 15
        Me.lst6b5.Items.AddRange(New Object() {"Brown", "Red", "Green", "Blue", "Violet", "Grey", "Gold", "Silver"})
        Me.lst6b5.Location = New System.Drawing.Point(328, 104)
        Me.lst6b5.Name = "lst6b5"
        Me.lst6b5.Size = New System.Drawing.Size(72, 184)
        Me.lst6b5.TabIndex = 11
        '
        'lst6b4
        '
        Me.lst6b4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst6b4.ItemHeight = 15
        Me.lst6b4.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White", "Gold", "Silver"})
        Me.lst6b4.Location = New System.Drawing.Point(248, 104)
        Me.lst6b4.Name = "lst6b4"
        Me.lst6b4.Size = New System.Drawing.Size(72, 184)
        Me.lst6b4.TabIndex = 10
        '
        'lst6b6
        '
        Me.lst6b6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst6b6.ItemHeight = 15
        Me.lst6b6.Items.AddRange(New Object() {"Brown", "Red", "Orange", "Yellow", "Blue", "Violet", "White"})
        Me.lst6b6.Location = New System.Drawing.Point(408, 104)
        Me.lst6b6.Name = "lst6b6"
        Me.lst6b6.Size = New System.Drawing.Size(72, 184)
        Me.lst6b6.TabIndex = 9
        '
        'lst6b3
        '
        Me.lst6b3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst6b3.ItemHeight = 15
        Me.lst6b3.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst6b3.Location = New System.Drawing.Point(168, 104)
        Me.lst6b3.Name = "lst6b3"
        Me.lst6b3.Size = New System.Drawing.Size(72, 184)
        Me.lst6b3.TabIndex = 8
        '
        'lst6b2
        '
        Me.lst6b2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst6b2.ItemHeight = 15
        Me.lst6b2.Items.AddRange(New Object() {"Black", "Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst6b2.Location = New System.Drawing.Point(88, 104)
        Me.lst6b2.Name = "lst6b2"
        Me.lst6b2.Size = New System.Drawing.Size(72, 184)
        Me.lst6b2.TabIndex = 7
        '
        'lst6b1
        '
        Me.lst6b1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lst6b1.ItemHeight = 15
        Me.lst6b1.Items.AddRange(New Object() {"Brown", "Red", "Orange", "Yellow", "Green", "Blue", "Violet", "Grey", "White"})
        Me.lst6b1.Location = New System.Drawing.Point(8, 104)
        Me.lst6b1.Name = "lst6b1"
        Me.lst6b1.Size = New System.Drawing.Size(72, 184)
        Me.lst6b1.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(88, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(306, 73)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4})
        Me.MenuItem1.Text = "File"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "About..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "Exit"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(496, 385)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(504, 440)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(504, 440)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resistors Color Code"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
