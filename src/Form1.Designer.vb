Partial Class Form1
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.math1 = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.wb = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Anagramme = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.mono = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DomainUpDown2 = New System.Windows.Forms.DomainUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.poly = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.analyse = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.andereCodes = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.info = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.konv = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.cbz4 = New System.Windows.Forms.CheckBox()
        Me.cbq4 = New System.Windows.Forms.CheckBox()
        Me.cbz3 = New System.Windows.Forms.CheckBox()
        Me.cbq3 = New System.Windows.Forms.CheckBox()
        Me.cbz2 = New System.Windows.Forms.CheckBox()
        Me.cbz1 = New System.Windows.Forms.CheckBox()
        Me.cbq2 = New System.Windows.Forms.CheckBox()
        Me.cbq1 = New System.Windows.Forms.CheckBox()
        Me.rtb2 = New System.Windows.Forms.RichTextBox()
        Me.rtb1 = New System.Windows.Forms.RichTextBox()
        Me.tr = New System.Windows.Forms.TabPage()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.prim = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Zufall = New System.Windows.Forms.TabPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.rsa = New System.Windows.Forms.TabPage()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.sfd = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.math1.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.wb.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Anagramme.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.mono.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.poly.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.analyse.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.andereCodes.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.info.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.konv.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.tr.SuspendLayout()
        Me.prim.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Zufall.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rsa.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.mono)
        Me.TabControl1.Controls.Add(Me.poly)
        Me.TabControl1.Controls.Add(Me.analyse)
        Me.TabControl1.Controls.Add(Me.Anagramme)
        Me.TabControl1.Controls.Add(Me.wb)
        Me.TabControl1.Controls.Add(Me.andereCodes)
        Me.TabControl1.Controls.Add(Me.math1)
        Me.TabControl1.Controls.Add(Me.tr)
        Me.TabControl1.Controls.Add(Me.konv)
        Me.TabControl1.Controls.Add(Me.prim)
        Me.TabControl1.Controls.Add(Me.Zufall)
        Me.TabControl1.Controls.Add(Me.rsa)
        Me.TabControl1.Controls.Add(Me.info)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(24, 148)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(687, 454)
        Me.TabControl1.TabIndex = 0
        '
        'math1
        '
        Me.math1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.math1.Controls.Add(Me.GroupBox19)
        Me.math1.Controls.Add(Me.GroupBox3)
        Me.math1.Controls.Add(Me.GroupBox15)
        Me.math1.Location = New System.Drawing.Point(4, 22)
        Me.math1.Name = "math1"
        Me.math1.Size = New System.Drawing.Size(679, 428)
        Me.math1.TabIndex = 3
        Me.math1.Text = "Mathe 1"
        Me.math1.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label67)
        Me.GroupBox19.Controls.Add(Me.Button37)
        Me.GroupBox19.Controls.Add(Me.TextBox28)
        Me.GroupBox19.Controls.Add(Me.TextBox27)
        Me.GroupBox19.Controls.Add(Me.Label66)
        Me.GroupBox19.Controls.Add(Me.Label65)
        Me.GroupBox19.Location = New System.Drawing.Point(17, 244)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(274, 148)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "kleinstes gemeinsames Vielfaches (kgV)"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        Me.Label67.Location = New System.Drawing.Point(77, 104)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(100, 23)
        Me.Label67.TabIndex = 5
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(101, 73)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(51, 23)
        Me.Button37.TabIndex = 4
        Me.Button37.Text = "kgV ="
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(149, 45)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 21)
        Me.TextBox28.TabIndex = 3
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(27, 45)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(68, 21)
        Me.TextBox27.TabIndex = 2
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(165, 29)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(43, 13)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Zahl 2"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(43, 29)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(43, 13)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Zahl 1"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.ProgressBar5)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(17, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(626, 120)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Einheitengruppe Z/mZ , Eulerische PHI-Funktion ( ggt(a,m)=1 )"
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(9, 104)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(600, 10)
        Me.ProgressBar5.TabIndex = 7
        Me.ProgressBar5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(307, 23)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(302, 65)
        Me.TextBox6.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(231, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Einheiten : "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(37, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "PHI = "
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 20)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "m ="
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(49, 23)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 21)
        Me.TextBox5.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Location = New System.Drawing.Point(135, 23)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 20)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "calculate !"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label62)
        Me.GroupBox15.Controls.Add(Me.Button29)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.TextBox22)
        Me.GroupBox15.Location = New System.Drawing.Point(17, 157)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(626, 72)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Eulerische PHI Funktion für grosse Zahlen"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(304, 33)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(65, 13)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "PHI (n) = "
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(152, 29)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(95, 23)
        Me.Button29.TabIndex = 2
        Me.Button29.Text = "calculate !"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(19, 34)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 13)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "n = "
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(50, 30)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(96, 21)
        Me.TextBox22.TabIndex = 0
        '
        'wb
        '
        Me.wb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.wb.Controls.Add(Me.GroupBox5)
        Me.wb.Controls.Add(Me.GroupBox4)
        Me.wb.Location = New System.Drawing.Point(4, 22)
        Me.wb.Name = "wb"
        Me.wb.Size = New System.Drawing.Size(679, 428)
        Me.wb.TabIndex = 4
        Me.wb.Text = "Wörtbuchtools"
        Me.wb.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox8)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.ProgressBar2)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.CheckBox4)
        Me.GroupBox5.Controls.Add(Me.Button13)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.TextBox12)
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.TextBox11)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.TextBox10)
        Me.GroupBox5.Location = New System.Drawing.Point(21, 220)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(630, 161)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Normalisieren einer Textdatei (Sonderzeichen werden entfernt, jedes Wort steht au" &
    "f einer neuen Zeile)"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(438, 102)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox8.Size = New System.Drawing.Size(172, 17)
        Me.CheckBox8.TabIndex = 15
        Me.CheckBox8.Text = "Sortieren nach Wortlänge"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(23, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 23)
        Me.Label19.TabIndex = 14
        Me.Label19.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(77, 142)
        Me.ProgressBar2.Maximum = 1000000000
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(533, 10)
        Me.ProgressBar2.TabIndex = 14
        Me.ProgressBar2.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(262, 102)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox5.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox5.TabIndex = 14
        Me.CheckBox5.Text = "Sortieren nach Alphabet"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(450, 77)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox4.Size = New System.Drawing.Size(160, 17)
        Me.CheckBox4.TabIndex = 14
        Me.CheckBox4.Text = "Doppelungen entfernen"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(336, 51)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(89, 23)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Durchsuchen"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(32, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Ziel :"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(83, 52)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(234, 21)
        Me.TextBox12.TabIndex = 11
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(82, 96)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(140, 23)
        Me.Button12.TabIndex = 10
        Me.Button12.Text = "Jetzt normalisieren !"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(468, 54)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox3.Size = New System.Drawing.Size(142, 17)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "Umlaute umwandeln"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(584, 26)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(26, 21)
        Me.TextBox11.TabIndex = 8
        Me.TextBox11.Text = "2"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(454, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "minimale Wortlänge :"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(336, 20)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(89, 23)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = "Durchsuchen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(17, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Quelle :"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(83, 22)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(234, 21)
        Me.TextBox10.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.ProgressBar1)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.TextBox9)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.TextBox7)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(630, 160)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Verknüpfung von 2 Textdateien"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(40, 131)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 23)
        Me.Label15.TabIndex = 13
        Me.Label15.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(82, 134)
        Me.ProgressBar1.Maximum = 1000000000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(533, 10)
        Me.ProgressBar1.TabIndex = 12
        Me.ProgressBar1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(468, 50)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "Sortieren"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(540, 88)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Auf gehts !"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(468, 27)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 17)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "Doppelungen entfernen"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(335, 88)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(91, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Durchsuchen"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(335, 58)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(91, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Durchsuchen"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(334, 28)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(91, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Durchsuchen"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(40, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Ziel :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Quelle # 2 :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Quelle # 1 :"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(85, 88)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(234, 21)
        Me.TextBox9.TabIndex = 2
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(85, 58)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(234, 21)
        Me.TextBox8.TabIndex = 1
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(85, 28)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(234, 21)
        Me.TextBox7.TabIndex = 0
        '
        'Anagramme
        '
        Me.Anagramme.Controls.Add(Me.GroupBox17)
        Me.Anagramme.Controls.Add(Me.GroupBox16)
        Me.Anagramme.Controls.Add(Me.GroupBox12)
        Me.Anagramme.Location = New System.Drawing.Point(4, 22)
        Me.Anagramme.Name = "Anagramme"
        Me.Anagramme.Size = New System.Drawing.Size(679, 428)
        Me.Anagramme.TabIndex = 8
        Me.Anagramme.Text = "Anagramme"
        Me.Anagramme.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label64)
        Me.GroupBox17.Controls.Add(Me.Button36)
        Me.GroupBox17.Controls.Add(Me.Label2)
        Me.GroupBox17.Controls.Add(Me.TextBox26)
        Me.GroupBox17.Controls.Add(Me.Button35)
        Me.GroupBox17.Controls.Add(Me.TextBox24)
        Me.GroupBox17.Location = New System.Drawing.Point(18, 307)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(643, 90)
        Me.GroupBox17.TabIndex = 2
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Anagramm Creator"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(7, 60)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(187, 13)
        Me.Label64.TabIndex = 15
        Me.Label64.Text = "Zu berechnende Anagramme : "
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(494, 26)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(137, 58)
        Me.Button36.TabIndex = 14
        Me.Button36.Text = "Anagrammdatei erstellen !"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Quell-Zeichenfolge :"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(136, 28)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(163, 21)
        Me.TextBox26.TabIndex = 12
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(387, 60)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(101, 23)
        Me.Button35.TabIndex = 11
        Me.Button35.Text = "Durchsuchen"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(305, 28)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(183, 21)
        Me.TextBox24.TabIndex = 10
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.DataGridView1)
        Me.GroupBox16.Controls.Add(Me.ProgressBar6)
        Me.GroupBox16.Controls.Add(Me.TextBox25)
        Me.GroupBox16.Controls.Add(Me.Label3)
        Me.GroupBox16.Controls.Add(Me.RadioButton2)
        Me.GroupBox16.Controls.Add(Me.Label63)
        Me.GroupBox16.Controls.Add(Me.RadioButton1)
        Me.GroupBox16.Controls.Add(Me.Button31)
        Me.GroupBox16.Controls.Add(Me.Button30)
        Me.GroupBox16.Controls.Add(Me.TextBox23)
        Me.GroupBox16.Controls.Add(Me.Label1)
        Me.GroupBox16.Location = New System.Drawing.Point(351, 19)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(310, 274)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Automatische Anagrammsuche"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(9, 117)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(289, 133)
        Me.DataGridView1.TabIndex = 18
        '
        'Column1
        '
        Me.Column1.HeaderText = "Anagrammzuordnungen"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 400
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(9, 256)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(291, 12)
        Me.ProgressBar6.TabIndex = 17
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(270, 49)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(28, 21)
        Me.TextBox25.TabIndex = 16
        Me.TextBox25.Text = "4"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(86, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(126, 19)
        Me.Label3.TabIndex = 11
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(127, 51)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(138, 17)
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.Text = "nur Wortlängen von"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(6, 87)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 13)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "In Prüfung :"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(9, 51)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(114, 17)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "alle Wortlängen"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(218, 82)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(82, 23)
        Me.Button31.TabIndex = 10
        Me.Button31.Text = "Suche ... !"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(213, 19)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(91, 23)
        Me.Button30.TabIndex = 12
        Me.Button30.Text = "Durchsuchen"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(122, 20)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(87, 21)
        Me.TextBox23.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Wörterbuchdatei :"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox20)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.Button26)
        Me.GroupBox12.Controls.Add(Me.Button25)
        Me.GroupBox12.Controls.Add(Me.TextBox19)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.TextBox18)
        Me.GroupBox12.Location = New System.Drawing.Point(18, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(315, 274)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Anagramm Suche"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(9, 117)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox20.Size = New System.Drawing.Size(298, 149)
        Me.TextBox20.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(6, 101)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(144, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "gefundene Anagramme :"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(87, 84)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label52.Size = New System.Drawing.Size(201, 19)
        Me.Label52.TabIndex = 7
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(7, 84)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(74, 13)
        Me.Label51.TabIndex = 6
        Me.Label51.Text = "In Prüfung :"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(216, 47)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(91, 23)
        Me.Button26.TabIndex = 5
        Me.Button26.Text = "Suche ... !"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(216, 19)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(91, 23)
        Me.Button25.TabIndex = 4
        Me.Button25.Text = "Durchsuchen"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(122, 20)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(88, 21)
        Me.TextBox19.TabIndex = 3
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 24)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(110, 13)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "Wörterbuchdatei :"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(9, 53)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(89, 13)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Zeichenfolge :"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(104, 49)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(106, 21)
        Me.TextBox18.TabIndex = 0
        '
        'mono
        '
        Me.mono.Controls.Add(Me.GroupBox7)
        Me.mono.Controls.Add(Me.GroupBox6)
        Me.mono.Location = New System.Drawing.Point(4, 40)
        Me.mono.Name = "mono"
        Me.mono.Size = New System.Drawing.Size(679, 410)
        Me.mono.TabIndex = 5
        Me.mono.Text = "monoalphabetisch"
        Me.mono.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.Button17)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.TextBox14)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.DomainUpDown2)
        Me.GroupBox7.Location = New System.Drawing.Point(17, 261)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(645, 134)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "affines Kryptosystem (ax + b) mod 26"
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(514, 91)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(113, 23)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Entschlüsseln !"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Enabled = False
        Me.Button17.Location = New System.Drawing.Point(389, 91)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(119, 23)
        Me.Button17.TabIndex = 14
        Me.Button17.Text = "Verschlüsseln !"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(282, 63)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "1"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(98, 88)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(73, 21)
        Me.TextBox14.TabIndex = 7
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(73, 91)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "b :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(222, 63)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 13)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "a^(-1) :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(73, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "a :"
        '
        'DomainUpDown2
        '
        Me.DomainUpDown2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DomainUpDown2.InterceptArrowKeys = False
        Me.DomainUpDown2.Items.Add("1")
        Me.DomainUpDown2.Location = New System.Drawing.Point(98, 59)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.ReadOnly = True
        Me.DomainUpDown2.Size = New System.Drawing.Size(89, 21)
        Me.DomainUpDown2.TabIndex = 2
        Me.DomainUpDown2.Text = "1"
        Me.DomainUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Button14)
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.TextBox1)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.ComboBox1)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Location = New System.Drawing.Point(17, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(645, 226)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Permutation mit Schlüsselwort"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label28.Location = New System.Drawing.Point(44, 132)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "d = "
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(89, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(550, 17)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "a  b  c  d  e  f  g  h  i  j  k  l  m  n  o  p  q  r  s  t  u  v  w  x  y  z"
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.Location = New System.Drawing.Point(514, 187)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(110, 23)
        Me.Button14.TabIndex = 11
        Me.Button14.Text = "Entschlüsseln !"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(386, 187)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Verschlüsseln !"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label24.Location = New System.Drawing.Point(44, 115)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "e = "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(120, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "="
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(131, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 17)
        Me.Label25.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(89, 113)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(550, 17)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "a  b  c  d  e  f  g  h  i  j  k  l  m  n  o  p  q  r  s  t  u  v  w  x  y  z"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(89, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(550, 17)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "a  b  c  d  e  f  g  h  i  j  k  l  m  n  o  p  q  r  s  t  u  v  w  x  y  z"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(123, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(159, 21)
        Me.TextBox1.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(495, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(127, 41)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Permutation erstellen !"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"})
        Me.ComboBox1.Location = New System.Drawing.Point(426, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(41, 21)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.Text = "a"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(293, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(127, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Schlüsselbuchstabe :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Schlüsselwort : "
        '
        'poly
        '
        Me.poly.Controls.Add(Me.GroupBox14)
        Me.poly.Controls.Add(Me.GroupBox9)
        Me.poly.Location = New System.Drawing.Point(4, 22)
        Me.poly.Name = "poly"
        Me.poly.Size = New System.Drawing.Size(679, 428)
        Me.poly.TabIndex = 7
        Me.poly.Text = "polyalphabetisch"
        Me.poly.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox21)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Controls.Add(Me.Button27)
        Me.GroupBox14.Controls.Add(Me.Button28)
        Me.GroupBox14.Location = New System.Drawing.Point(21, 94)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(643, 74)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Selbstschlüssel Kryptosystem (asynchrone Stromchiffre)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(126, 36)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 21)
        Me.TextBox21.TabIndex = 9
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(51, 40)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(69, 13)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "Schlüssel :"
        '
        'Button27
        '
        Me.Button27.Enabled = False
        Me.Button27.Location = New System.Drawing.Point(512, 35)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(104, 23)
        Me.Button27.TabIndex = 7
        Me.Button27.Text = "Entschlüsseln !"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.Location = New System.Drawing.Point(401, 35)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(105, 23)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "Verschlüsseln !"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button20)
        Me.GroupBox9.Controls.Add(Me.Button19)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.TextBox15)
        Me.GroupBox9.Location = New System.Drawing.Point(21, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(643, 61)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Vigenère Kryptosystem"
        '
        'Button20
        '
        Me.Button20.Enabled = False
        Me.Button20.Location = New System.Drawing.Point(512, 18)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(104, 23)
        Me.Button20.TabIndex = 5
        Me.Button20.Text = "Entschlüsseln !"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.Location = New System.Drawing.Point(401, 18)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(105, 23)
        Me.Button19.TabIndex = 4
        Me.Button19.Text = "Verschlüsseln !"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(293, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 13)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(241, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Länge : "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(48, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Codewort :"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(125, 20)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 21)
        Me.TextBox15.TabIndex = 0
        '
        'analyse
        '
        Me.analyse.Controls.Add(Me.GroupBox13)
        Me.analyse.Controls.Add(Me.GroupBox10)
        Me.analyse.Controls.Add(Me.GroupBox8)
        Me.analyse.Location = New System.Drawing.Point(4, 22)
        Me.analyse.Name = "analyse"
        Me.analyse.Size = New System.Drawing.Size(679, 428)
        Me.analyse.TabIndex = 6
        Me.analyse.Text = "Analyse"
        Me.analyse.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.LinkLabel3)
        Me.GroupBox13.Controls.Add(Me.Label59)
        Me.GroupBox13.Controls.Add(Me.Label58)
        Me.GroupBox13.Controls.Add(Me.Label57)
        Me.GroupBox13.Controls.Add(Me.Label56)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.Button24)
        Me.GroupBox13.Location = New System.Drawing.Point(26, 287)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(623, 90)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Friedmann Test / Koinzidenzindex"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(574, 63)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(30, 13)
        Me.LinkLabel3.TabIndex = 7
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Info"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(319, 63)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 13)
        Me.Label59.TabIndex = 6
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(319, 41)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(0, 13)
        Me.Label58.TabIndex = 5
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(319, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(0, 13)
        Me.Label57.TabIndex = 4
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(163, 63)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(141, 13)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "(Friedmanntest)    L   ~"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(146, 41)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(158, 13)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Koinzidenzindex   I (x)   ="
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(269, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 13)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "n   ="
        '
        'Button24
        '
        Me.Button24.Enabled = False
        Me.Button24.Location = New System.Drawing.Point(24, 36)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 23)
        Me.Button24.TabIndex = 0
        Me.Button24.Text = "Analyse !"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.ProgressBar4)
        Me.GroupBox10.Controls.Add(Me.Button23)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.TextBox17)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.Button22)
        Me.GroupBox10.Controls.Add(Me.TextBox16)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Controls.Add(Me.Button21)
        Me.GroupBox10.Location = New System.Drawing.Point(26, 131)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(623, 136)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Kasiski Test (Vigenère Codebreaker)"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(7, 107)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 26)
        Me.Label41.TabIndex = 11
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(82, 115)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(517, 10)
        Me.ProgressBar4.TabIndex = 10
        Me.ProgressBar4.Visible = False
        '
        'Button23
        '
        Me.Button23.Enabled = False
        Me.Button23.Location = New System.Drawing.Point(461, 72)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(138, 23)
        Me.Button23.TabIndex = 9
        Me.Button23.Text = "Entschlüsseln !"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(394, 77)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 13)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "==>"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(195, 74)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(173, 21)
        Me.TextBox17.TabIndex = 7
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(21, 77)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(159, 13)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "ermitteltes Schlüsselwort :"
        '
        'Button22
        '
        Me.Button22.Enabled = False
        Me.Button22.Location = New System.Drawing.Point(461, 29)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(138, 23)
        Me.Button22.TabIndex = 5
        Me.Button22.Text = "Schlüsselwortsuche !"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(334, 31)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(34, 21)
        Me.TextBox16.TabIndex = 4
        Me.TextBox16.Text = "0"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(394, 35)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 13)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "==>"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(115, 34)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(204, 13)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "== Vorschlag für Blockgröße ==>"
        '
        'Button21
        '
        Me.Button21.Enabled = False
        Me.Button21.Location = New System.Drawing.Point(24, 29)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 23)
        Me.Button21.TabIndex = 0
        Me.Button21.Text = "Analyse !"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox6)
        Me.GroupBox8.Controls.Add(Me.ProgressBar3)
        Me.GroupBox8.Controls.Add(Me.Button18)
        Me.GroupBox8.Controls.Add(Me.CheckBox7)
        Me.GroupBox8.Controls.Add(Me.Button15)
        Me.GroupBox8.Location = New System.Drawing.Point(26, 21)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(623, 94)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "monoalphabetische Chiffre"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(184, 35)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(253, 17)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Original-UpperChars statt ""."" in Klartext"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(24, 73)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(575, 10)
        Me.ProgressBar3.TabIndex = 4
        Me.ProgressBar3.Visible = False
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.Location = New System.Drawing.Point(487, 44)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(112, 23)
        Me.Button18.TabIndex = 3
        Me.Button18.Text = "Klartextupdate"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Location = New System.Drawing.Point(42, 35)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox7.TabIndex = 2
        Me.CheckBox7.Text = "Bigramme"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Location = New System.Drawing.Point(487, 20)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(112, 23)
        Me.Button15.TabIndex = 0
        Me.Button15.Text = "Analyse !"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'andereCodes
        '
        Me.andereCodes.Controls.Add(Me.GroupBox18)
        Me.andereCodes.Location = New System.Drawing.Point(4, 22)
        Me.andereCodes.Name = "andereCodes"
        Me.andereCodes.Padding = New System.Windows.Forms.Padding(3)
        Me.andereCodes.Size = New System.Drawing.Size(679, 428)
        Me.andereCodes.TabIndex = 10
        Me.andereCodes.Text = "andere Codes"
        Me.andereCodes.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button34)
        Me.GroupBox18.Controls.Add(Me.Button33)
        Me.GroupBox18.Controls.Add(Me.Button32)
        Me.GroupBox18.Location = New System.Drawing.Point(26, 19)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(379, 84)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Morsealphabet"
        '
        'Button34
        '
        Me.Button34.Enabled = False
        Me.Button34.Location = New System.Drawing.Point(261, 35)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 23)
        Me.Button34.TabIndex = 2
        Me.Button34.Text = "Morse !"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Enabled = False
        Me.Button33.Location = New System.Drawing.Point(144, 35)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(95, 23)
        Me.Button33.TabIndex = 1
        Me.Button33.Text = "Entschlüsseln !"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Enabled = False
        Me.Button32.Location = New System.Drawing.Point(27, 35)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(95, 23)
        Me.Button32.TabIndex = 0
        Me.Button32.Text = "Verschlüsseln !"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'info
        '
        Me.info.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.info.BackgroundImage = CType(resources.GetObject("info.BackgroundImage"), System.Drawing.Image)
        Me.info.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.info.Controls.Add(Me.PictureBox4)
        Me.info.Controls.Add(Me.LinkLabel2)
        Me.info.Controls.Add(Me.LinkLabel1)
        Me.info.Controls.Add(Me.Label48)
        Me.info.Controls.Add(Me.Label47)
        Me.info.Controls.Add(Me.Label46)
        Me.info.Controls.Add(Me.Label45)
        Me.info.Controls.Add(Me.PictureBox1)
        Me.info.Location = New System.Drawing.Point(4, 40)
        Me.info.Name = "info"
        Me.info.Padding = New System.Windows.Forms.Padding(3)
        Me.info.Size = New System.Drawing.Size(679, 410)
        Me.info.TabIndex = 1
        Me.info.Text = "Info"
        Me.info.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(470, 71)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(160, 50)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Silver
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 23)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Silver
        Me.LinkLabel2.Location = New System.Drawing.Point(461, 284)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(165, 13)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "www.krypto-werkzeug.example"
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Silver
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Silver
        Me.LinkLabel1.Location = New System.Drawing.Point(461, 267)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(185, 13)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "kontakt@krypto-werkzeug.example"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Label48.ForeColor = System.Drawing.Color.Silver
        Me.Label48.Location = New System.Drawing.Point(461, 250)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 13)
        Me.Label48.TabIndex = 6
        Me.Label48.Text = "Max Muster"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.LightGray
        Me.Label47.Location = New System.Drawing.Point(461, 233)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(182, 13)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "Kontakt, Tipps und Bugreport :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Label46.ForeColor = System.Drawing.Color.Silver
        Me.Label46.Location = New System.Drawing.Point(453, 151)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(180, 13)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "- deutsche Freeware Version -"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Label45.ForeColor = System.Drawing.Color.Silver
        Me.Label45.Location = New System.Drawing.Point(431, 138)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(228, 13)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "kryptoanalytische Werkzeugsammlung"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(431, 403)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'konv
        '
        Me.konv.Controls.Add(Me.GroupBox20)
        Me.konv.Location = New System.Drawing.Point(4, 40)
        Me.konv.Name = "konv"
        Me.konv.Size = New System.Drawing.Size(679, 410)
        Me.konv.TabIndex = 11
        Me.konv.Text = "Konvertierungen"
        Me.konv.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button39)
        Me.GroupBox20.Controls.Add(Me.Button38)
        Me.GroupBox20.Controls.Add(Me.cbz4)
        Me.GroupBox20.Controls.Add(Me.cbq4)
        Me.GroupBox20.Controls.Add(Me.cbz3)
        Me.GroupBox20.Controls.Add(Me.cbq3)
        Me.GroupBox20.Controls.Add(Me.cbz2)
        Me.GroupBox20.Controls.Add(Me.cbz1)
        Me.GroupBox20.Controls.Add(Me.cbq2)
        Me.GroupBox20.Controls.Add(Me.cbq1)
        Me.GroupBox20.Controls.Add(Me.rtb2)
        Me.GroupBox20.Controls.Add(Me.rtb1)
        Me.GroupBox20.Location = New System.Drawing.Point(21, 16)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(642, 362)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Konvertierung grosser Zahlen zu verschiedenen Basen"
        '
        'Button39
        '
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button39.Location = New System.Drawing.Point(278, 260)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(75, 66)
        Me.Button39.TabIndex = 13
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button38.Location = New System.Drawing.Point(278, 188)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 66)
        Me.Button38.TabIndex = 12
        Me.Button38.UseVisualStyleBackColor = True
        '
        'cbz4
        '
        Me.cbz4.AutoSize = True
        Me.cbz4.Location = New System.Drawing.Point(364, 120)
        Me.cbz4.Name = "cbz4"
        Me.cbz4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbz4.Size = New System.Drawing.Size(54, 17)
        Me.cbz4.TabIndex = 11
        Me.cbz4.Text = "oktal"
        Me.cbz4.UseVisualStyleBackColor = True
        '
        'cbq4
        '
        Me.cbq4.AutoSize = True
        Me.cbq4.Location = New System.Drawing.Point(214, 120)
        Me.cbq4.Name = "cbq4"
        Me.cbq4.Size = New System.Drawing.Size(54, 17)
        Me.cbq4.TabIndex = 10
        Me.cbq4.Text = "oktal"
        Me.cbq4.UseVisualStyleBackColor = True
        '
        'cbz3
        '
        Me.cbz3.AutoSize = True
        Me.cbz3.Location = New System.Drawing.Point(320, 97)
        Me.cbz3.Name = "cbz3"
        Me.cbz3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbz3.Size = New System.Drawing.Size(98, 17)
        Me.cbz3.TabIndex = 9
        Me.cbz3.Text = "hexadezimal"
        Me.cbz3.UseVisualStyleBackColor = True
        '
        'cbq3
        '
        Me.cbq3.AutoSize = True
        Me.cbq3.Location = New System.Drawing.Point(214, 97)
        Me.cbq3.Name = "cbq3"
        Me.cbq3.Size = New System.Drawing.Size(98, 17)
        Me.cbq3.TabIndex = 8
        Me.cbq3.Text = "hexadezimal"
        Me.cbq3.UseVisualStyleBackColor = True
        '
        'cbz2
        '
        Me.cbz2.AutoSize = True
        Me.cbz2.Checked = True
        Me.cbz2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbz2.Location = New System.Drawing.Point(368, 74)
        Me.cbz2.Name = "cbz2"
        Me.cbz2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbz2.Size = New System.Drawing.Size(50, 17)
        Me.cbz2.TabIndex = 7
        Me.cbz2.Text = "dual"
        Me.cbz2.UseVisualStyleBackColor = True
        '
        'cbz1
        '
        Me.cbz1.AutoSize = True
        Me.cbz1.Location = New System.Drawing.Point(348, 51)
        Me.cbz1.Name = "cbz1"
        Me.cbz1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbz1.Size = New System.Drawing.Size(70, 17)
        Me.cbz1.TabIndex = 6
        Me.cbz1.Text = "dezimal"
        Me.cbz1.UseVisualStyleBackColor = True
        '
        'cbq2
        '
        Me.cbq2.AutoSize = True
        Me.cbq2.Location = New System.Drawing.Point(214, 74)
        Me.cbq2.Name = "cbq2"
        Me.cbq2.Size = New System.Drawing.Size(50, 17)
        Me.cbq2.TabIndex = 5
        Me.cbq2.Text = "dual"
        Me.cbq2.UseVisualStyleBackColor = True
        '
        'cbq1
        '
        Me.cbq1.AutoSize = True
        Me.cbq1.Checked = True
        Me.cbq1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbq1.Location = New System.Drawing.Point(214, 51)
        Me.cbq1.Name = "cbq1"
        Me.cbq1.Size = New System.Drawing.Size(70, 17)
        Me.cbq1.TabIndex = 4
        Me.cbq1.Text = "dezimal"
        Me.cbq1.UseVisualStyleBackColor = True
        '
        'rtb2
        '
        Me.rtb2.Location = New System.Drawing.Point(424, 49)
        Me.rtb2.Name = "rtb2"
        Me.rtb2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtb2.Size = New System.Drawing.Size(204, 299)
        Me.rtb2.TabIndex = 1
        Me.rtb2.Text = My.Resources.Resources.beep1
        '
        'rtb1
        '
        Me.rtb1.Location = New System.Drawing.Point(15, 49)
        Me.rtb1.Name = "rtb1"
        Me.rtb1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtb1.Size = New System.Drawing.Size(193, 299)
        Me.rtb1.TabIndex = 0
        Me.rtb1.Text = My.Resources.Resources.beep1
        '
        'tr
        '
        Me.tr.Controls.Add(Me.Label75)
        Me.tr.Controls.Add(Me.Button56)
        Me.tr.Controls.Add(Me.Button54)
        Me.tr.Controls.Add(Me.Button53)
        Me.tr.Controls.Add(Me.Button4)
        Me.tr.Controls.Add(Me.Button52)
        Me.tr.Controls.Add(Me.Button51)
        Me.tr.Controls.Add(Me.Button50)
        Me.tr.Controls.Add(Me.Button49)
        Me.tr.Controls.Add(Me.Button48)
        Me.tr.Controls.Add(Me.Button47)
        Me.tr.Controls.Add(Me.Button46)
        Me.tr.Controls.Add(Me.Button45)
        Me.tr.Controls.Add(Me.Button44)
        Me.tr.Controls.Add(Me.Button43)
        Me.tr.Controls.Add(Me.Button42)
        Me.tr.Controls.Add(Me.Button41)
        Me.tr.Controls.Add(Me.Button40)
        Me.tr.Controls.Add(Me.Label71)
        Me.tr.Controls.Add(Me.RichTextBox4)
        Me.tr.Controls.Add(Me.Label70)
        Me.tr.Controls.Add(Me.RichTextBox3)
        Me.tr.Controls.Add(Me.Label69)
        Me.tr.Controls.Add(Me.RichTextBox2)
        Me.tr.Controls.Add(Me.Label68)
        Me.tr.Controls.Add(Me.RichTextBox1)
        Me.tr.Location = New System.Drawing.Point(4, 40)
        Me.tr.Name = "tr"
        Me.tr.Size = New System.Drawing.Size(679, 410)
        Me.tr.TabIndex = 12
        Me.tr.Text = "Modulo Taschenrechner"
        Me.tr.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(58, 388)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(561, 13)
        Me.Label75.TabIndex = 25
        Me.Label75.Text = "(Wenn Evvitro bei größeren Zahlen scheinbar nicht reagiert, hab ein wenig Geduld, s" &
    "ie hat zu tun.)"
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(173, 351)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(103, 23)
        Me.Button56.TabIndex = 24
        Me.Button56.Text = "(1/a) mod c"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(294, 351)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(103, 23)
        Me.Button54.TabIndex = 23
        Me.Button54.Text = "a <-> erg"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(294, 322)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(103, 23)
        Me.Button53.TabIndex = 22
        Me.Button53.Text = "a <-> c"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(173, 293)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(103, 23)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "[Wurzel (a)]"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(173, 322)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(103, 23)
        Me.Button52.TabIndex = 20
        Me.Button52.Text = "ggT(a,b)"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(52, 351)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(103, 23)
        Me.Button51.TabIndex = 19
        Me.Button51.Text = "a ^ b"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(173, 264)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(103, 23)
        Me.Button50.TabIndex = 18
        Me.Button50.Text = "(a ^ b) mod c"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(173, 235)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(103, 23)
        Me.Button49.TabIndex = 17
        Me.Button49.Text = "(a * b) mod c"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(52, 322)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(103, 23)
        Me.Button48.TabIndex = 16
        Me.Button48.Text = "a * b"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(173, 206)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(103, 23)
        Me.Button47.TabIndex = 15
        Me.Button47.Text = "(|a - b|) mod c"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(52, 293)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(103, 23)
        Me.Button46.TabIndex = 14
        Me.Button46.Text = "|a - b|"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(173, 177)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(103, 23)
        Me.Button45.TabIndex = 13
        Me.Button45.Text = "(a + b) mod c"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(52, 264)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(103, 23)
        Me.Button44.TabIndex = 12
        Me.Button44.Text = "a + b"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(52, 235)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(103, 23)
        Me.Button43.TabIndex = 11
        Me.Button43.Text = "a div b"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(294, 293)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(103, 23)
        Me.Button42.TabIndex = 10
        Me.Button42.Text = "a <-> b"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(52, 206)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(103, 23)
        Me.Button41.TabIndex = 9
        Me.Button41.Text = "b mod c"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(52, 177)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(103, 23)
        Me.Button40.TabIndex = 8
        Me.Button40.Text = "a mod c"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(508, 136)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 13)
        Me.Label71.TabIndex = 7
        Me.Label71.Text = "Ergebnis :"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(415, 152)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(244, 222)
        Me.RichTextBox4.TabIndex = 6
        Me.RichTextBox4.Text = My.Resources.Resources.beep1
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(463, 69)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 13)
        Me.Label70.TabIndex = 5
        Me.Label70.Text = "c ="
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(495, 30)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(164, 88)
        Me.RichTextBox3.TabIndex = 4
        Me.RichTextBox3.Text = My.Resources.Resources.beep1
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(242, 69)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(27, 13)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "b ="
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(275, 30)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(166, 88)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Text = My.Resources.Resources.beep1
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(19, 69)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(27, 13)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "a ="
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(52, 30)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(163, 88)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = My.Resources.Resources.beep1
        '
        'prim
        '
        Me.prim.Controls.Add(Me.GroupBox22)
        Me.prim.Controls.Add(Me.GroupBox11)
        Me.prim.Controls.Add(Me.GroupBox2)
        Me.prim.Location = New System.Drawing.Point(4, 40)
        Me.prim.Name = "prim"
        Me.prim.Size = New System.Drawing.Size(679, 410)
        Me.prim.TabIndex = 13
        Me.prim.Text = "Primzahl Tests"
        Me.prim.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Location = New System.Drawing.Point(17, 183)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(304, 213)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Primzahltest nach Fermat"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(17, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(627, 151)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "deterministischer Primzahltest / Primfaktorenzerlegung (100% sicher, aber viel Ze" &
    "it mitbringen ;-) !)"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(169, 99)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox14.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox14.TabIndex = 3
        Me.CheckBox14.Text = "zerlegen"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(250, 99)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(359, 46)
        Me.TextBox13.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(247, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(362, 68)
        Me.Label7.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(134, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 20)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "calculate !"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(9, 19)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(119, 126)
        Me.TextBox4.TabIndex = 0
        '
        'Zufall
        '
        Me.Zufall.Controls.Add(Me.GroupBox21)
        Me.Zufall.Controls.Add(Me.GroupBox1)
        Me.Zufall.Location = New System.Drawing.Point(4, 40)
        Me.Zufall.Name = "Zufall"
        Me.Zufall.Size = New System.Drawing.Size(679, 410)
        Me.Zufall.TabIndex = 14
        Me.Zufall.Text = "Alles Zufall ?"
        Me.Zufall.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox31)
        Me.GroupBox21.Controls.Add(Me.Label74)
        Me.GroupBox21.Controls.Add(Me.Button55)
        Me.GroupBox21.Controls.Add(Me.CheckBox13)
        Me.GroupBox21.Controls.Add(Me.CheckBox12)
        Me.GroupBox21.Controls.Add(Me.CheckBox11)
        Me.GroupBox21.Controls.Add(Me.CheckBox10)
        Me.GroupBox21.Controls.Add(Me.CheckBox9)
        Me.GroupBox21.Controls.Add(Me.TextBox30)
        Me.GroupBox21.Controls.Add(Me.Label73)
        Me.GroupBox21.Location = New System.Drawing.Point(20, 268)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(366, 127)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Passwort Generator"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(155, 100)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(195, 21)
        Me.TextBox31.TabIndex = 9
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(114, 104)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(26, 13)
        Me.Label74.TabIndex = 8
        Me.Label74.Text = "-->"
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(15, 99)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(85, 23)
        Me.Button55.TabIndex = 7
        Me.Button55.Text = "Auf gehts !"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(61, 66)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox13.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox13.TabIndex = 6
        Me.CheckBox13.Text = "Ziffern"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(15, 20)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox12.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox12.TabIndex = 5
        Me.CheckBox12.Text = "Sonderzeichen"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(52, 43)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox11.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox11.TabIndex = 4
        Me.CheckBox11.Text = "Umlaute"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(231, 20)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox10.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "Kleinbuchstaben"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(231, 43)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox9.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox9.TabIndex = 2
        Me.CheckBox9.Text = "Großbuchstaben"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(256, 64)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(94, 21)
        Me.TextBox30.TabIndex = 1
        Me.TextBox30.Text = "10"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(152, 68)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(98, 13)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Zeichenanzahl :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox29)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(641, 243)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zufallszahlengenerator"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(168, 192)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(151, 21)
        Me.TextBox29.TabIndex = 7
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(82, 196)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(77, 13)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "Zufallszahl :"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(168, 130)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(151, 21)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Text = "100"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(168, 101)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(151, 21)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "1"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(76, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Obergrenze :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(73, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Untergrenze :"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(73, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(262, 45)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Stell die Ober- und Untergrenze für die zu erzeugenden Zahlen ein. Bewege dann de" &
    "n Mauszeiger über das Bild."
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(391, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(227, 213)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'rsa
        '
        Me.rsa.Controls.Add(Me.Button63)
        Me.rsa.Controls.Add(Me.Button62)
        Me.rsa.Controls.Add(Me.Button61)
        Me.rsa.Controls.Add(Me.Label84)
        Me.rsa.Controls.Add(Me.Label83)
        Me.rsa.Controls.Add(Me.Label82)
        Me.rsa.Controls.Add(Me.Label81)
        Me.rsa.Controls.Add(Me.Label80)
        Me.rsa.Controls.Add(Me.TextBox38)
        Me.rsa.Controls.Add(Me.Label78)
        Me.rsa.Controls.Add(Me.TextBox39)
        Me.rsa.Controls.Add(Me.Label79)
        Me.rsa.Controls.Add(Me.Button60)
        Me.rsa.Controls.Add(Me.TextBox36)
        Me.rsa.Controls.Add(Me.Label76)
        Me.rsa.Controls.Add(Me.TextBox37)
        Me.rsa.Controls.Add(Me.Label77)
        Me.rsa.Controls.Add(Me.Button59)
        Me.rsa.Controls.Add(Me.TextBox35)
        Me.rsa.Controls.Add(Me.Label44)
        Me.rsa.Controls.Add(Me.TextBox34)
        Me.rsa.Controls.Add(Me.Label43)
        Me.rsa.Controls.Add(Me.Button58)
        Me.rsa.Location = New System.Drawing.Point(4, 40)
        Me.rsa.Name = "rsa"
        Me.rsa.Size = New System.Drawing.Size(679, 410)
        Me.rsa.TabIndex = 15
        Me.rsa.Text = "RSA Kryptosystem"
        Me.rsa.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(33, 373)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(244, 23)
        Me.Button63.TabIndex = 22
        Me.Button63.Text = "nur d berechnen :"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Enabled = False
        Me.Button62.Location = New System.Drawing.Point(545, 373)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(108, 23)
        Me.Button62.TabIndex = 21
        Me.Button62.Text = "Entschlüsseln !"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Enabled = False
        Me.Button61.Location = New System.Drawing.Point(356, 373)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(108, 23)
        Me.Button61.TabIndex = 20
        Me.Button61.Text = "Verschlüsseln !"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(30, 164)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(620, 72)
        Me.Label84.TabIndex = 19
        Me.Label84.Text = resources.GetString("Label84.Text")
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(30, 40)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(620, 121)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = resources.GetString("Label83.Text")
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(30, 18)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(274, 13)
        Me.Label82.TabIndex = 17
        Me.Label82.Text = "So funktioniert das RSA Kryptosystem"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(542, 320)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(67, 13)
        Me.Label81.TabIndex = 16
        Me.Label81.Text = "(geheim)"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Green
        Me.Label80.Location = New System.Drawing.Point(353, 320)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(81, 13)
        Me.Label80.TabIndex = 15
        Me.Label80.Text = "(öffentlich)"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.ForeColor = System.Drawing.Color.Green
        Me.TextBox38.Location = New System.Drawing.Point(356, 337)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(108, 21)
        Me.TextBox38.TabIndex = 14
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Red
        Me.Label78.Location = New System.Drawing.Point(511, 342)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(28, 13)
        Me.Label78.TabIndex = 13
        Me.Label78.Text = "d ="
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.Red
        Me.TextBox39.Location = New System.Drawing.Point(545, 338)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(108, 21)
        Me.TextBox39.TabIndex = 12
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Green
        Me.Label79.Location = New System.Drawing.Point(322, 341)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 13)
        Me.Label79.TabIndex = 11
        Me.Label79.Text = "e ="
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(33, 336)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(244, 23)
        Me.Button60.TabIndex = 10
        Me.Button60.Text = "e ermitteln und d berechnen :"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.Color.Green
        Me.TextBox36.Location = New System.Drawing.Point(356, 295)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(108, 21)
        Me.TextBox36.TabIndex = 9
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Red
        Me.Label76.Location = New System.Drawing.Point(475, 300)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 13)
        Me.Label76.TabIndex = 8
        Me.Label76.Text = "PHI(N) ="
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.ForeColor = System.Drawing.Color.Red
        Me.TextBox37.Location = New System.Drawing.Point(545, 296)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(108, 21)
        Me.TextBox37.TabIndex = 7
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Green
        Me.Label77.Location = New System.Drawing.Point(321, 299)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 13)
        Me.Label77.TabIndex = 6
        Me.Label77.Text = "N ="
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(33, 294)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(244, 23)
        Me.Button59.TabIndex = 5
        Me.Button59.Text = "N und PHI(N) berechnen :"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(545, 258)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(108, 21)
        Me.TextBox35.TabIndex = 4
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(511, 262)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 13)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "q ="
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(356, 257)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(108, 21)
        Me.TextBox34.TabIndex = 2
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(322, 261)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(28, 13)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "p ="
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(33, 256)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(244, 23)
        Me.Button58.TabIndex = 0
        Me.Button58.Text = "Primzahlen p und q zufällig ermitteln :"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Button1.Location = New System.Drawing.Point(515, 119)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(196, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Ein- / Ausgabefenster anzeigen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ofd
        '
        Me.ofd.DefaultExt = "txt"
        Me.ofd.FileName = "OpenFileDialog1"
        Me.ofd.InitialDirectory = "c:\"
        Me.ofd.Title = "Bitte Datei auswählen"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(279, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(154, 50)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(151, 68)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(402, 45)
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(32, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(237, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "in Sharewareversion nicht verfügbar :-P"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label29)
        Me.GroupBox22.Location = New System.Drawing.Point(335, 183)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(309, 213)
        Me.GroupBox22.TabIndex = 3
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Rabin - Miller Test"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.DarkGray
        Me.Label29.Location = New System.Drawing.Point(34, 106)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(237, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "in Sharewareversion nicht verfügbar :-P"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(735, 614)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evvitro 2.0.1"
        Me.TabControl1.ResumeLayout(False)
        Me.math1.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.wb.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Anagramme.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.mono.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.poly.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.analyse.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.andereCodes.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.info.ResumeLayout(False)
        Me.info.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.konv.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.tr.ResumeLayout(False)
        Me.tr.PerformLayout()
        Me.prim.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Zufall.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rsa.ResumeLayout(False)
        Me.rsa.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
