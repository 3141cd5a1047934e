Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label104 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'PictureBox1
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(242, 70)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.DarkRed
        Me.Panel2.Location = New System.Drawing.Point(254, 29)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(675, 10)
        Me.Panel2.TabIndex = 2
        'PictureBox2
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(254, 43)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(236, 34)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(834, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 31)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Aqua"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(905, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 25)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Praxis"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(981, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 25)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "v.1"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(935, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "support / info ..."
        'PictureBox3
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(496, 43)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(236, 34)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        'PictureBox4
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(738, 43)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(236, 34)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.RichTextBox16)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(988, 564)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Button5)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Location = New System.Drawing.Point(727, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(227, 149)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Tier für diese Sitzung"
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.Maroon
        Me.Button5.Enabled = False
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(6, 112)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(214, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Tier auswählen"
        Me.Button5.UseVisualStyleBackColor = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.Navy
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(174, 39)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(46, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "OK"
        Me.Button4.UseVisualStyleBackColor = False
        'TextBox4
        Me.TextBox4.Location = New System.Drawing.Point(6, 41)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(156, 20)
        Me.TextBox4.TabIndex = 3
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Neues Tier anlegen :"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Gespeicherte Tiere des Kunden :"
        'ComboBox1
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 85)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(214, 21)
        Me.ComboBox1.TabIndex = 0
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Location = New System.Drawing.Point(730, 181)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(227, 337)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Kurzinfo"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 170)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "-"
        'PictureBox5
        Me.PictureBox5.Location = New System.Drawing.Point(9, 186)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(211, 145)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(101, 127)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "-"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 127)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 13)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "Anzahl Sitzungen :"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(101, 103)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "-"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 103)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(88, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Angemeldet seit :"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(53, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "-"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 77)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(43, 13)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Rasse :"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(53, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 13)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "-"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 55)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Alter :"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(53, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "-"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Name :"
        'RichTextBox16
        Me.RichTextBox16.Location = New System.Drawing.Point(820, 562)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(60, 26)
        Me.RichTextBox16.TabIndex = 30
        Me.RichTextBox16.Text = ""
        Me.RichTextBox16.Visible = False
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox6.Controls.Add(Me.Button14)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.RichTextBox1)
        Me.GroupBox6.Controls.Add(Me.Button7)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBox10)
        Me.GroupBox6.Controls.Add(Me.TextBox9)
        Me.GroupBox6.Controls.Add(Me.TextBox8)
        Me.GroupBox6.Controls.Add(Me.TextBox7)
        Me.GroupBox6.Controls.Add(Me.TextBox6)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Location = New System.Drawing.Point(211, 14)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(506, 492)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Kundeninformationen"
        'DateTimePicker1
        Me.DateTimePicker1.Location = New System.Drawing.Point(200, 187)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 12
        'Button14
        Me.Button14.BackColor = System.Drawing.Color.LightGray
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Navy
        Me.Button14.Location = New System.Drawing.Point(406, 185)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(79, 23)
        Me.Button14.TabIndex = 26
        Me.Button14.Text = "eintragen"
        Me.Button14.UseVisualStyleBackColor = False
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(332, 150)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(168, 20)
        Me.TextBox12.TabIndex = 25
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(256, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Freies Feld 3"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(256, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Freies Feld 2"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(256, 101)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Freies Feld 1"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(79, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 16)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "-"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(79, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 16)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "-"
        'Button8
        Me.Button8.BackColor = System.Drawing.Color.Maroon
        Me.Button8.Enabled = False
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(139, 463)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(244, 23)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "Alle änderungen speichern"
        Me.Button8.UseVisualStyleBackColor = False
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(6, 185)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(180, 24)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Notizen / Termine ..."
        'RichTextBox1
        Me.RichTextBox1.Location = New System.Drawing.Point(9, 210)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(491, 250)
        Me.RichTextBox1.TabIndex = 17
        Me.RichTextBox1.Text = ""
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.ForeColor = System.Drawing.Color.Navy
        Me.Button7.Location = New System.Drawing.Point(332, 69)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(168, 23)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "Email mit Outlook schreiben"
        Me.Button7.UseVisualStyleBackColor = False
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(256, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "email"
        'TextBox11
        Me.TextBox11.Location = New System.Drawing.Point(332, 46)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(168, 20)
        Me.TextBox11.TabIndex = 14
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(256, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Telefon2"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Telefon 1"
        'ComboBox2
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Frau", "Herr"})
        Me.ComboBox2.Location = New System.Drawing.Point(82, 71)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(168, 21)
        Me.ComboBox2.TabIndex = 11
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 127)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "PLZ, Ort"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Strasse ,Nr."
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Anrede"
        'TextBox10
        Me.TextBox10.Location = New System.Drawing.Point(82, 150)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(168, 20)
        Me.TextBox10.TabIndex = 7
        'TextBox9
        Me.TextBox9.Location = New System.Drawing.Point(82, 124)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(168, 20)
        Me.TextBox9.TabIndex = 6
        'TextBox8
        Me.TextBox8.Location = New System.Drawing.Point(82, 98)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(168, 20)
        Me.TextBox8.TabIndex = 5
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(332, 21)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(168, 20)
        Me.TextBox7.TabIndex = 4
        'TextBox6
        Me.TextBox6.Location = New System.Drawing.Point(332, 123)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(168, 20)
        Me.TextBox6.TabIndex = 3
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(332, 98)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(168, 20)
        Me.TextBox5.TabIndex = 2
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Vorname"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Name"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 115)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Neuer Kunde"
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.Navy
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(37, 73)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Kunde speichern"
        Me.Button1.UseVisualStyleBackColor = False
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(92, 47)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 3
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(92, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Vorname :"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Name :"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.TextBox3)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 371)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Kunde auswählen"
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Enabled = False
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(9, 342)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(183, 23)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Alle Kundendaten löschen"
        Me.Button6.UseVisualStyleBackColor = False
        'Button3
        Me.Button3.BackColor = System.Drawing.Color.Maroon
        Me.Button3.Enabled = False
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(9, 316)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(183, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Kunde auswählen"
        Me.Button3.UseVisualStyleBackColor = False
        'ListBox1
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(9, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(183, 264)
        Me.ListBox1.TabIndex = 2
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.Maroon
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(135, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(57, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "suche ..."
        Me.Button2.UseVisualStyleBackColor = False
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(9, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 20)
        Me.TextBox3.TabIndex = 0
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.Button26)
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.Label100)
        Me.GroupBox3.Controls.Add(Me.Label99)
        Me.GroupBox3.Controls.Add(Me.Label98)
        Me.GroupBox3.Controls.Add(Me.Label97)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.Label93)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.Controls.Add(Me.Button25)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Controls.Add(Me.Button22)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.Button21)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(991, 587)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        'Label105
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(549, 315)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(35, 13)
        Me.Label105.TabIndex = 30
        Me.Label105.Text = "v max"
        'Button26
        Me.Button26.BackColor = System.Drawing.Color.Maroon
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(551, 515)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(184, 23)
        Me.Button26.TabIndex = 29
        Me.Button26.Text = "Intervallzähler starten"
        Me.Button26.UseVisualStyleBackColor = False
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(610, 307)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 24)
        Me.Label103.TabIndex = 28
        Me.Label103.Text = "-"
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(711, 465)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(10, 13)
        Me.Label102.TabIndex = 27
        Me.Label102.Text = "-"
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(711, 446)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(10, 13)
        Me.Label101.TabIndex = 26
        Me.Label101.Text = "-"
        'Label100
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(711, 423)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(10, 13)
        Me.Label100.TabIndex = 25
        Me.Label100.Text = "-"
        'Label99
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(711, 398)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(10, 13)
        Me.Label99.TabIndex = 24
        Me.Label99.Text = "-"
        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(639, 465)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(50, 13)
        Me.Label98.TabIndex = 23
        Me.Label98.Text = "Strecke :"
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(659, 446)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(31, 13)
        Me.Label97.TabIndex = 22
        Me.Label97.Text = "Zeit :"
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(634, 423)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(55, 13)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "v Schnitt :"
        'Label95
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(651, 398)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(38, 13)
        Me.Label95.TabIndex = 20
        Me.Label95.Text = "vmax :"
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(549, 398)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(87, 13)
        Me.Label94.TabIndex = 19
        Me.Label94.Text = "Letztes Intervall :"
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(633, 365)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(45, 13)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = "0"
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(549, 365)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(78, 13)
        Me.Label92.TabIndex = 17
        Me.Label92.Text = "Intervallzähler :"
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(313, 519)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(10, 13)
        Me.Label91.TabIndex = 16
        Me.Label91.Text = "-"
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(525, 181)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(77, 108)
        Me.Label89.TabIndex = 15
        Me.Label89.Text = "-"
        'Button25
        Me.Button25.BackColor = System.Drawing.Color.Maroon
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(111, 363)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(95, 23)
        Me.Button25.TabIndex = 14
        Me.Button25.Text = "Pause / Forts."
        Me.Button25.UseVisualStyleBackColor = False
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(133, 487)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox7.TabIndex = 13
        Me.CheckBox7.Text = "Automatisch stoppen"
        Me.CheckBox7.UseVisualStyleBackColor = True
        'CheckBox6
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(160, 509)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.Text = "Vor Auslaufen"
        Me.CheckBox6.UseVisualStyleBackColor = True
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(133, 463)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox5.TabIndex = 10
        Me.CheckBox5.Text = "Einlaufen abwarten"
        Me.CheckBox5.UseVisualStyleBackColor = True
        'Button24
        Me.Button24.BackColor = System.Drawing.Color.Maroon
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(124, 430)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(126, 25)
        Me.Button24.TabIndex = 9
        Me.Button24.Text = "Auf anlaufen warten"
        Me.Button24.UseVisualStyleBackColor = False
        'Button22
        Me.Button22.BackColor = System.Drawing.Color.Maroon
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(30, 363)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(75, 23)
        Me.Button22.TabIndex = 8
        Me.Button22.Text = "Reset"
        Me.Button22.UseVisualStyleBackColor = False
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(525, 64)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(77, 108)
        Me.Label83.TabIndex = 7
        Me.Label83.Text = "-"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(4, 68)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 108)
        Me.Label81.TabIndex = 6
        Me.Label81.Text = "-"
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(4, 178)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(77, 108)
        Me.Label80.TabIndex = 5
        Me.Label80.Text = "-"
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(62, 47)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(15, 20)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "-"
        'Button21
        Me.Button21.BackColor = System.Drawing.Color.Navy
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(617, 14)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(306, 30)
        Me.Button21.TabIndex = 3
        Me.Button21.Text = "Sitzung abschliessen, alle Parameter speichern"
        Me.Button21.UseVisualStyleBackColor = False
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(8, 54)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(48, 13)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Es läuft :"
        'Button17
        Me.Button17.BackColor = System.Drawing.Color.Navy
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(6, 14)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(297, 30)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Aufgezeichnete Daten in Excel anschauen"
        Me.Button17.UseVisualStyleBackColor = False
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.ListBox2)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.TextBox38)
        Me.GroupBox2.Controls.Add(Me.Button19)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.TabControl1)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.TextBox17)
        Me.GroupBox2.Controls.Add(Me.TextBox16)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox2.Location = New System.Drawing.Point(24, 89)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(979, 570)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(214, 123)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(205, 17)
        Me.CheckBox4.TabIndex = 54
        Me.CheckBox4.Text = "Als abgeschlossene Sitzung bewerten"
        Me.CheckBox4.UseVisualStyleBackColor = True
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(742, 517)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(45, 13)
        Me.Label88.TabIndex = 53
        Me.Label88.Text = "Label88"
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(844, 236)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox3.TabIndex = 52
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(745, 236)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox2.TabIndex = 51
        Me.CheckBox2.Text = "Anwendungen"
        Me.CheckBox2.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(670, 236)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox1.TabIndex = 50
        Me.CheckBox1.Text = "Produkte"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(887, 492)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(81, 13)
        Me.Label87.TabIndex = 49
        Me.Label87.Text = "ändern / neu"
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(733, 492)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 13)
        Me.Label86.TabIndex = 48
        Me.Label86.Text = "Label86"
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(669, 492)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(61, 13)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Datensatz :"
        'Button23
        Me.Button23.BackColor = System.Drawing.Color.Navy
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(672, 540)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(301, 23)
        Me.Button23.TabIndex = 46
        Me.Button23.Text = "Anwendung od. Produk anzeigen / ändern / neu"
        Me.Button23.UseVisualStyleBackColor = False
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(669, 517)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(71, 13)
        Me.Label84.TabIndex = 45
        Me.Label84.Text = "Abrechnung :"
        'ListBox2
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(669, 262)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(304, 225)
        Me.ListBox2.TabIndex = 44
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(866, 517)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 13)
        Me.Label82.TabIndex = 43
        Me.Label82.Text = "X"
        'NumericUpDown2
        Me.NumericUpDown2.Location = New System.Drawing.Point(816, 515)
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(44, 20)
        Me.NumericUpDown2.TabIndex = 42
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Button20
        Me.Button20.BackColor = System.Drawing.Color.Maroon
        Me.Button20.Enabled = False
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(886, 512)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(82, 23)
        Me.Button20.TabIndex = 41
        Me.Button20.Text = "<- Rechnung"
        Me.Button20.UseVisualStyleBackColor = False
        'TextBox38
        Me.TextBox38.Location = New System.Drawing.Point(669, 209)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(223, 20)
        Me.TextBox38.TabIndex = 40
        'Button19
        Me.Button19.BackColor = System.Drawing.Color.Maroon
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(898, 206)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 39
        Me.Button19.Text = "suchen"
        Me.Button19.UseVisualStyleBackColor = False
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(284, 71)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 13)
        Me.Label77.TabIndex = 29
        Me.Label77.Text = "Label77"
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(284, 52)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 13)
        Me.Label76.TabIndex = 28
        Me.Label76.Text = "Label76"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(200, 71)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(82, 13)
        Me.Label75.TabIndex = 27
        Me.Label75.Text = "Behandlungen :"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(200, 52)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(72, 13)
        Me.Label74.TabIndex = 26
        Me.Label74.Text = "Angemeldet : "
        'Button15
        Me.Button15.BackColor = System.Drawing.Color.Navy
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(214, 94)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(197, 23)
        Me.Button15.TabIndex = 25
        Me.Button15.Text = "Alles speichern"
        Me.Button15.UseVisualStyleBackColor = False
        'TabControl1
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(6, 148)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(657, 419)
        Me.TabControl1.TabIndex = 24
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.CheckBox8)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.TextBox32)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.TextBox31)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.TextBox27)
        Me.TabPage1.Controls.Add(Me.TextBox26)
        Me.TabPage1.Controls.Add(Me.TextBox25)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.RadioButton7)
        Me.TabPage1.Controls.Add(Me.RadioButton8)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.TextBox24)
        Me.TabPage1.Controls.Add(Me.TextBox23)
        Me.TabPage1.Controls.Add(Me.TextBox22)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(649, 390)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " Allgemeine Anamnese"
        Me.TabPage1.UseVisualStyleBackColor = True
        'CheckBox8
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(115, 114)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox8.TabIndex = 41
        Me.CheckBox8.Text = "kastriert / sterilisiert"
        Me.CheckBox8.UseVisualStyleBackColor = True
        'TextBox20
        Me.TextBox20.Location = New System.Drawing.Point(115, 10)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(135, 20)
        Me.TextBox20.TabIndex = 40
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 13)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(43, 13)
        Me.Label78.TabIndex = 39
        Me.Label78.Text = "Rasse :"
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(115, 66)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(135, 20)
        Me.TextBox18.TabIndex = 38
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(9, 69)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 13)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "Alter :"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.RichTextBox4)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.TextBox30)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.TextBox29)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.TextBox28)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.RadioButton9)
        Me.GroupBox9.Controls.Add(Me.RadioButton10)
        Me.GroupBox9.Controls.Add(Me.RadioButton11)
        Me.GroupBox9.Controls.Add(Me.RadioButton12)
        Me.GroupBox9.Location = New System.Drawing.Point(261, 5)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(382, 379)
        Me.GroupBox9.TabIndex = 36
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Lebensbedingungen"
        'RichTextBox4
        Me.RichTextBox4.Location = New System.Drawing.Point(16, 171)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(351, 197)
        Me.RichTextBox4.TabIndex = 11
        Me.RichTextBox4.Text = ""
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(13, 149)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(119, 13)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "Tagesablauf / Notizen :"
        'TextBox30
        Me.TextBox30.Location = New System.Drawing.Point(148, 112)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(219, 20)
        Me.TextBox30.TabIndex = 9
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(13, 115)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(94, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "Futter und Marke :"
        'TextBox29
        Me.TextBox29.Location = New System.Drawing.Point(148, 86)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(219, 20)
        Me.TextBox29.TabIndex = 7
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(13, 89)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(113, 13)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "Wie oft / lange Gassi :"
        'TextBox28
        Me.TextBox28.Location = New System.Drawing.Point(148, 60)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(219, 20)
        Me.TextBox28.TabIndex = 5
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(13, 63)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(68, 13)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "Hundesport :"
        'RadioButton9
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(214, 32)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(72, 17)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Jagdhund"
        Me.RadioButton9.UseVisualStyleBackColor = True
        'RadioButton10
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(148, 31)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton10.TabIndex = 2
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Wach -"
        Me.RadioButton10.UseVisualStyleBackColor = True
        'RadioButton11
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(79, 31)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Zwinger"
        Me.RadioButton11.UseVisualStyleBackColor = True
        'RadioButton12
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(16, 31)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Familie"
        Me.RadioButton12.UseVisualStyleBackColor = True
        'TextBox32
        Me.TextBox32.Location = New System.Drawing.Point(132, 316)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(118, 20)
        Me.TextBox32.TabIndex = 35
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(34, 319)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(92, 13)
        Me.Label56.TabIndex = 34
        Me.Label56.Text = "Krankengymnast :"
        'TextBox31
        Me.TextBox31.Location = New System.Drawing.Point(132, 283)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(118, 20)
        Me.TextBox31.TabIndex = 33
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 286)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(120, 13)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "überweisender Tierarzt :"
        'TextBox27
        Me.TextBox27.Location = New System.Drawing.Point(115, 245)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(135, 20)
        Me.TextBox27.TabIndex = 31
        'TextBox26
        Me.TextBox26.Location = New System.Drawing.Point(115, 219)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(135, 20)
        Me.TextBox26.TabIndex = 30
        'TextBox25
        Me.TextBox25.Location = New System.Drawing.Point(115, 193)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(135, 20)
        Me.TextBox25.TabIndex = 29
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 248)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 13)
        Me.Label50.TabIndex = 28
        Me.Label50.Text = "Narben :"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 222)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(104, 13)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = "Ernährungszustand :"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 196)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 13)
        Me.Label48.TabIndex = 26
        Me.Label48.Text = "Größe :"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 166)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(52, 13)
        Me.Label47.TabIndex = 25
        Me.Label47.Text = "Gewicht :"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 140)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 24
        Me.Label46.Text = "Farbe :"
        'RadioButton7
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(187, 93)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton7.TabIndex = 22
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "weiblich"
        Me.RadioButton7.UseVisualStyleBackColor = True
        'RadioButton8
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(115, 93)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton8.TabIndex = 21
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "männlich"
        Me.RadioButton8.UseVisualStyleBackColor = True
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 95)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 13)
        Me.Label45.TabIndex = 20
        Me.Label45.Text = "Geschlecht :"
        'TextBox24
        Me.TextBox24.Location = New System.Drawing.Point(115, 163)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(135, 20)
        Me.TextBox24.TabIndex = 19
        'TextBox23
        Me.TextBox23.Location = New System.Drawing.Point(115, 137)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(135, 20)
        Me.TextBox23.TabIndex = 18
        'TextBox22
        Me.TextBox22.Location = New System.Drawing.Point(115, 38)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(135, 20)
        Me.TextBox22.TabIndex = 17
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(71, 13)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "Geboren am :"
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.RichTextBox8)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.RichTextBox7)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.RichTextBox6)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.RichTextBox5)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.TextBox36)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.TextBox35)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.TextBox34)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.TextBox33)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(649, 390)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " Tierärztliche Anamnese"
        Me.TabPage2.UseVisualStyleBackColor = True
        'RichTextBox8
        Me.RichTextBox8.Location = New System.Drawing.Point(13, 182)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(272, 192)
        Me.RichTextBox8.TabIndex = 29
        Me.RichTextBox8.Text = ""
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 166)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(117, 13)
        Me.Label64.TabIndex = 28
        Me.Label64.Text = "Jetztige Beschwerden :"
        'RichTextBox7
        Me.RichTextBox7.Location = New System.Drawing.Point(309, 263)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(324, 111)
        Me.RichTextBox7.TabIndex = 27
        Me.RichTextBox7.Text = ""
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(306, 123)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(116, 13)
        Me.Label61.TabIndex = 26
        Me.Label61.Text = "Bisherige Behandlung :"
        'RichTextBox6
        Me.RichTextBox6.Location = New System.Drawing.Point(309, 139)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(324, 105)
        Me.RichTextBox6.TabIndex = 25
        Me.RichTextBox6.Text = ""
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(306, 247)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(210, 13)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Medikamente und Dosierung / Impfungen :"
        'RichTextBox5
        Me.RichTextBox5.Location = New System.Drawing.Point(309, 31)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(324, 79)
        Me.RichTextBox5.TabIndex = 23
        Me.RichTextBox5.Text = ""
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(306, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(58, 13)
        Me.Label59.TabIndex = 22
        Me.Label59.Text = "Diagnose :"
        'TextBox36
        Me.TextBox36.Location = New System.Drawing.Point(13, 134)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(272, 20)
        Me.TextBox36.TabIndex = 21
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 118)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(58, 13)
        Me.Label63.TabIndex = 20
        Me.Label63.Text = "Verhalten :"
        'TextBox35
        Me.TextBox35.Location = New System.Drawing.Point(13, 95)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(272, 20)
        Me.TextBox35.TabIndex = 19
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 79)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(103, 13)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Auslandsaufenthalt :"
        'TextBox34
        Me.TextBox34.Location = New System.Drawing.Point(13, 57)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(272, 20)
        Me.TextBox34.TabIndex = 17
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(10, 41)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(163, 13)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "Röntgenbilder vorhanden / Akte:"
        'TextBox33
        Me.TextBox33.Location = New System.Drawing.Point(128, 16)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(157, 20)
        Me.TextBox33.TabIndex = 15
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(112, 13)
        Me.Label57.TabIndex = 14
        Me.Label57.Text = "Datum des Befundes :"
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.RichTextBox10)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(649, 390)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " Untersuchung"
        Me.TabPage3.UseVisualStyleBackColor = True
        'RichTextBox10
        Me.RichTextBox10.Location = New System.Drawing.Point(12, 22)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(621, 355)
        Me.RichTextBox10.TabIndex = 7
        Me.RichTextBox10.Text = ""
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(9, 6)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(52, 13)
        Me.Label67.TabIndex = 6
        Me.Label67.Text = "Diagnose"
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.RichTextBox15)
        Me.TabPage4.Controls.Add(Me.RichTextBox14)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.RichTextBox13)
        Me.TabPage4.Controls.Add(Me.RichTextBox12)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.RichTextBox11)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(649, 390)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Therapieplanung / -Verlauf"
        Me.TabPage4.UseVisualStyleBackColor = True
        'RichTextBox15
        Me.RichTextBox15.Location = New System.Drawing.Point(338, 245)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(297, 132)
        Me.RichTextBox15.TabIndex = 15
        Me.RichTextBox15.Text = ""
        'RichTextBox14
        Me.RichTextBox14.Location = New System.Drawing.Point(340, 29)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(295, 197)
        Me.RichTextBox14.TabIndex = 14
        Me.RichTextBox14.Text = ""
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(337, 229)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(115, 13)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "Behandlungsergebnis :"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(337, 10)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(107, 13)
        Me.Label71.TabIndex = 12
        Me.Label71.Text = "Behandlungsverlauf :"
        'RichTextBox13
        Me.RichTextBox13.Location = New System.Drawing.Point(17, 285)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(309, 92)
        Me.RichTextBox13.TabIndex = 11
        Me.RichTextBox13.Text = ""
        'RichTextBox12
        Me.RichTextBox12.Location = New System.Drawing.Point(17, 187)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Size = New System.Drawing.Size(309, 77)
        Me.RichTextBox12.TabIndex = 10
        Me.RichTextBox12.Text = ""
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(14, 267)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(133, 13)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "Fernziele der Behandlung :"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(14, 171)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(132, 13)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "Nahziele der Behandlung :"
        'RichTextBox11
        Me.RichTextBox11.Location = New System.Drawing.Point(17, 29)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(309, 139)
        Me.RichTextBox11.TabIndex = 7
        Me.RichTextBox11.Text = ""
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(14, 10)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(142, 13)
        Me.Label68.TabIndex = 6
        Me.Label68.Text = "Angestrebte Behandlungen :"
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(649, 390)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = " Rechnung"
        Me.TabPage6.UseVisualStyleBackColor = True
        'GroupBox10
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.Button16)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.ListBox3)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(646, 379)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Rechnung"
        'Button16
        Me.Button16.BackColor = System.Drawing.Color.Maroon
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(353, 36)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(231, 44)
        Me.Button16.TabIndex = 44
        Me.Button16.Text = "Eine Rechnung für diese Sitzung erstellen"
        Me.Button16.UseVisualStyleBackColor = False
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 62)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(158, 13)
        Me.Label65.TabIndex = 43
        Me.Label65.Text = "Doppelklick öffnet Rechnung ..."
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 33)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(201, 13)
        Me.Label43.TabIndex = 42
        Me.Label43.Text = "Gespeicherte Rechnungen des Kunden :"
        'ListBox3
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(9, 88)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(263, 277)
        Me.ListBox3.TabIndex = 41
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(9, 480)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(10, 13)
        Me.Label73.TabIndex = 11
        Me.Label73.Text = " "
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(649, 390)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Foto & Video"
        Me.TabPage5.UseVisualStyleBackColor = True
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(7, 130)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 13)
        Me.Label41.TabIndex = 23
        Me.Label41.Text = "Foto auswählen"
        'RadioButton5
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(434, 123)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 22
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        'RadioButton4
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(434, 97)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 21
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(434, 71)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 20
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(434, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 19
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(434, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 18
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        'Button13
        Me.Button13.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(640, 117)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(22, 26)
        Me.Button13.TabIndex = 17
        Me.Button13.Text = "x"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button13.UseVisualStyleBackColor = False
        'Button12
        Me.Button12.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(640, 91)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(22, 26)
        Me.Button12.TabIndex = 16
        Me.Button12.Text = "x"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button12.UseVisualStyleBackColor = False
        'Button11
        Me.Button11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(640, 65)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(22, 26)
        Me.Button11.TabIndex = 15
        Me.Button11.Text = "x"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button11.UseVisualStyleBackColor = False
        'Button10
        Me.Button10.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(640, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(22, 26)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "x"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button10.UseVisualStyleBackColor = False
        'Button9
        Me.Button9.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(640, 13)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(22, 26)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "x"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button9.UseVisualStyleBackColor = False
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(454, 123)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 13)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "5"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(454, 97)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(14, 13)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "4"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Maroon
        Me.Label38.Location = New System.Drawing.Point(454, 71)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 13)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "3"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(454, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 13)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "2"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Maroon
        Me.Label36.Location = New System.Drawing.Point(454, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 13)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "1"
        'TextBox17
        Me.TextBox17.Location = New System.Drawing.Point(474, 120)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(159, 20)
        Me.TextBox17.TabIndex = 7
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(474, 94)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(159, 20)
        Me.TextBox16.TabIndex = 6
        'TextBox15
        Me.TextBox15.Location = New System.Drawing.Point(474, 68)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(159, 20)
        Me.TextBox15.TabIndex = 5
        'TextBox14
        Me.TextBox14.Location = New System.Drawing.Point(474, 42)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(159, 20)
        Me.TextBox14.TabIndex = 4
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(474, 16)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(159, 20)
        Me.TextBox13.TabIndex = 3
        'PictureBox7
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(669, 9)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(298, 180)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        'PictureBox6
        Me.PictureBox6.Location = New System.Drawing.Point(6, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(186, 118)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(198, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 27)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Label5"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(254, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(137, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Programmeinstellungen"
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Bilddateien|*.bmp;*.jpeg;*.gif;*.jpg"
        'RichTextBox17
        Me.RichTextBox17.Location = New System.Drawing.Point(898, 643)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(61, 27)
        Me.RichTextBox17.TabIndex = 31
        Me.RichTextBox17.Text = ""
        Me.RichTextBox17.Visible = False
        'SaveFileDialog1
        Me.SaveFileDialog1.FileName = "pfad + ""\temp.rtf"""
        'PrintDialog1
        Me.PrintDialog1.UseEXDialog = True
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(735, 13)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(99, 13)
        Me.Label90.TabIndex = 32
        Me.Label90.Text = "Programm beenden"
        'Timer1
        Me.Timer1.Interval = 500
        'Timer2
        Me.Timer2.Interval = 500
        'Timer3
        Me.Timer3.Interval = 500
        'Label104
        Me.Label104.AutoSize = True
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(403, 13)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(96, 13)
        Me.Label104.TabIndex = 33
        Me.Label104.Text = "Datensicherung"
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1028, 679)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.RichTextBox17)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYLEBEX SelmeLin"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
