Partial Public Class Projiciranje
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Projiciranje))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_ODSTRANI = New System.Windows.Forms.Button()
        Me.Button_DODAJ = New System.Windows.Forms.Button()
        Me.ListBox_Objekti = New System.Windows.Forms.ListBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabControl_Objekti = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me._KVADER_C = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._KVADER_XA = New System.Windows.Forms.TextBox()
        Me._KVADER_B = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._KVADER_YA = New System.Windows.Forms.TextBox()
        Me._KVADER_A = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._KVADER_ZA = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me._TOCKA_IME = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._TOCKA_X = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._TOCKA_Y = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._TOCKA_Z = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me._DALJICA_ZB = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._DALJICA_XA = New System.Windows.Forms.TextBox()
        Me._DALJICA_YB = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me._DALJICA_YA = New System.Windows.Forms.TextBox()
        Me._DALJICA_XB = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me._DALJICA_ZA = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me._KROG_ENACBA = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me._KROG_RAVNINA = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me._KROG_r = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me._KROG_R_ = New System.Windows.Forms.TextBox()
        Me._KROG_q = New System.Windows.Forms.TextBox()
        Me._KROG_p = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me._TRIKOTNIK_ZC = New System.Windows.Forms.TextBox()
        Me._TRIKOTNIK_YC = New System.Windows.Forms.TextBox()
        Me._TRIKOTNIK_XC = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._TRIKOTNIK_ZB = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._TRIKOTNIK_XA = New System.Windows.Forms.TextBox()
        Me._TRIKOTNIK_YB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._TRIKOTNIK_YA = New System.Windows.Forms.TextBox()
        Me._TRIKOTNIK_XB = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me._TRIKOTNIK_ZA = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me._FUNKCIJA_ENACBA = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me._FUNKCIJA_n = New System.Windows.Forms.TextBox()
        Me._FUNKCIJA_m = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me._FUNKCIJA_r = New System.Windows.Forms.TextBox()
        Me._FUNKCIJA_q = New System.Windows.Forms.TextBox()
        Me._FUNKCIJA_p = New System.Windows.Forms.TextBox()
        Me._FUNKCIJA_TIP = New System.Windows.Forms.ComboBox()
        Me.TrackBar_merilo = New System.Windows.Forms.TrackBar()
        Me.Podatki1 = New System.Windows.Forms.Label()
        Me.TrackBar_D = New System.Windows.Forms.TrackBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Label_kf = New System.Windows.Forms.Label()
        Me.Label_D = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.RadioButton_izometricna = New System.Windows.Forms.RadioButton()
        Me.RadioButton_trimetricna = New System.Windows.Forms.RadioButton()
        Me.RadioButton_dimetricna = New System.Windows.Forms.RadioButton()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Button_kavalirska = New System.Windows.Forms.Button()
        Me.Button_kabinetna = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NumericUpDown_alfa = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_k = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Checkbox_ImenaTock = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PRIVZETO = New System.Windows.Forms.Button()
        Me.XZD = New System.Windows.Forms.Button()
        Me.XZL = New System.Windows.Forms.Button()
        Me.TLORIS = New System.Windows.Forms.Button()
        Me.NARIS = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_G = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label_Merilo = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Podatki2 = New System.Windows.Forms.Label()
        Me.Podatki3 = New System.Windows.Forms.Label()
        Me.Button_IZVOZI = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Risalna = New System.Windows.Forms.PictureBox()
        Me.Label_alfa = New System.Windows.Forms.Label()
        Me.Label_beta = New System.Windows.Forms.Label()
        Me.Label_gama = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl_Objekti.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me._KROG_ENACBA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me._FUNKCIJA_ENACBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_merilo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.NumericUpDown_alfa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_k, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Risalna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button_ODSTRANI)
        Me.GroupBox1.Controls.Add(Me.Button_DODAJ)
        Me.GroupBox1.Controls.Add(Me.ListBox_Objekti)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TabControl_Objekti)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(774, 6)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(342, 301)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Objekti"
        '
        'Button_ODSTRANI
        '
        Me.Button_ODSTRANI.Location = New System.Drawing.Point(183, 94)
        Me.Button_ODSTRANI.Name = "Button_ODSTRANI"
        Me.Button_ODSTRANI.Size = New System.Drawing.Size(151, 27)
        Me.Button_ODSTRANI.TabIndex = 21
        Me.Button_ODSTRANI.Text = "Odstrani izbrani objekt"
        Me.Button_ODSTRANI.UseVisualStyleBackColor = True
        '
        'Button_DODAJ
        '
        Me.Button_DODAJ.Location = New System.Drawing.Point(258, 268)
        Me.Button_DODAJ.Name = "Button_DODAJ"
        Me.Button_DODAJ.Size = New System.Drawing.Size(75, 29)
        Me.Button_DODAJ.TabIndex = 20
        Me.Button_DODAJ.Text = "Dodaj"
        Me.Button_DODAJ.UseVisualStyleBackColor = True
        '
        'ListBox_Objekti
        '
        Me.ListBox_Objekti.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListBox_Objekti.FormattingEnabled = True
        Me.ListBox_Objekti.ItemHeight = 16
        Me.ListBox_Objekti.Location = New System.Drawing.Point(9, 23)
        Me.ListBox_Objekti.Name = "ListBox_Objekti"
        Me.ListBox_Objekti.Size = New System.Drawing.Size(324, 68)
        Me.ListBox_Objekti.TabIndex = 19
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 105)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(165, 20)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Nov objekt"
        '
        'TabControl_Objekti
        '
        Me.TabControl_Objekti.Controls.Add(Me.TabPage1)
        Me.TabControl_Objekti.Controls.Add(Me.TabPage2)
        Me.TabControl_Objekti.Controls.Add(Me.TabPage5)
        Me.TabControl_Objekti.Controls.Add(Me.TabPage6)
        Me.TabControl_Objekti.Controls.Add(Me.TabPage3)
        Me.TabControl_Objekti.Controls.Add(Me.TabPage4)
        Me.TabControl_Objekti.Location = New System.Drawing.Point(9, 127)
        Me.TabControl_Objekti.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl_Objekti.Name = "TabControl_Objekti"
        Me.TabControl_Objekti.Padding = New System.Drawing.Point(4, 3)
        Me.TabControl_Objekti.SelectedIndex = 0
        Me.TabControl_Objekti.Size = New System.Drawing.Size(324, 140)
        Me.TabControl_Objekti.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me._KVADER_C)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me._KVADER_XA)
        Me.TabPage1.Controls.Add(Me._KVADER_B)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me._KVADER_YA)
        Me.TabPage1.Controls.Add(Me._KVADER_A)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me._KVADER_ZA)
        Me.TabPage1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(316, 107)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Kvader"
        '
        '_KVADER_C
        '
        Me._KVADER_C.Location = New System.Drawing.Point(205, 68)
        Me._KVADER_C.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KVADER_C.Name = "_KVADER_C"
        Me._KVADER_C.Size = New System.Drawing.Size(40, 26)
        Me._KVADER_C.TabIndex = 11
        Me._KVADER_C.Text = "40"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "XA ="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 71)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "c ="
        '
        '_KVADER_XA
        '
        Me._KVADER_XA.Location = New System.Drawing.Point(119, 13)
        Me._KVADER_XA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KVADER_XA.Name = "_KVADER_XA"
        Me._KVADER_XA.Size = New System.Drawing.Size(40, 26)
        Me._KVADER_XA.TabIndex = 1
        Me._KVADER_XA.Text = "0"
        '
        '_KVADER_B
        '
        Me._KVADER_B.Location = New System.Drawing.Point(205, 41)
        Me._KVADER_B.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KVADER_B.Name = "_KVADER_B"
        Me._KVADER_B.Size = New System.Drawing.Size(40, 26)
        Me._KVADER_B.TabIndex = 9
        Me._KVADER_B.Text = "40"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(71, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "YA ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(167, 43)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "b ="
        '
        '_KVADER_YA
        '
        Me._KVADER_YA.Location = New System.Drawing.Point(119, 41)
        Me._KVADER_YA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KVADER_YA.Name = "_KVADER_YA"
        Me._KVADER_YA.Size = New System.Drawing.Size(40, 26)
        Me._KVADER_YA.TabIndex = 3
        Me._KVADER_YA.Text = "0"
        '
        '_KVADER_A
        '
        Me._KVADER_A.Location = New System.Drawing.Point(205, 13)
        Me._KVADER_A.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KVADER_A.Name = "_KVADER_A"
        Me._KVADER_A.Size = New System.Drawing.Size(40, 26)
        Me._KVADER_A.TabIndex = 7
        Me._KVADER_A.Text = "40"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(73, 71)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "ZA ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(168, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "a ="
        '
        '_KVADER_ZA
        '
        Me._KVADER_ZA.Location = New System.Drawing.Point(119, 68)
        Me._KVADER_ZA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KVADER_ZA.Name = "_KVADER_ZA"
        Me._KVADER_ZA.Size = New System.Drawing.Size(40, 26)
        Me._KVADER_ZA.TabIndex = 5
        Me._KVADER_ZA.Text = "0"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me._TOCKA_IME)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me._TOCKA_X)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me._TOCKA_Y)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me._TOCKA_Z)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(316, 107)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "Točka"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(52, 16)
        Me.Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 20)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "Ime točke:"
        '
        '_TOCKA_IME
        '
        Me._TOCKA_IME.Location = New System.Drawing.Point(131, 13)
        Me._TOCKA_IME.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TOCKA_IME.Name = "_TOCKA_IME"
        Me._TOCKA_IME.Size = New System.Drawing.Size(40, 26)
        Me._TOCKA_IME.TabIndex = 13
        Me._TOCKA_IME.Text = "A"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(187, 16)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 20)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "X ="
        '
        '_TOCKA_X
        '
        Me._TOCKA_X.Location = New System.Drawing.Point(225, 13)
        Me._TOCKA_X.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TOCKA_X.Name = "_TOCKA_X"
        Me._TOCKA_X.Size = New System.Drawing.Size(40, 26)
        Me._TOCKA_X.TabIndex = 7
        Me._TOCKA_X.Text = "-50"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(186, 43)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 20)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Y ="
        '
        '_TOCKA_Y
        '
        Me._TOCKA_Y.Location = New System.Drawing.Point(225, 41)
        Me._TOCKA_Y.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TOCKA_Y.Name = "_TOCKA_Y"
        Me._TOCKA_Y.Size = New System.Drawing.Size(40, 26)
        Me._TOCKA_Y.TabIndex = 9
        Me._TOCKA_Y.Text = "35"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(188, 71)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 20)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Z ="
        '
        '_TOCKA_Z
        '
        Me._TOCKA_Z.Location = New System.Drawing.Point(225, 68)
        Me._TOCKA_Z.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TOCKA_Z.Name = "_TOCKA_Z"
        Me._TOCKA_Z.Size = New System.Drawing.Size(40, 26)
        Me._TOCKA_Z.TabIndex = 11
        Me._TOCKA_Z.Text = "30"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me._DALJICA_ZB)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me._DALJICA_XA)
        Me.TabPage5.Controls.Add(Me._DALJICA_YB)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me._DALJICA_YA)
        Me.TabPage5.Controls.Add(Me._DALJICA_XB)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me._DALJICA_ZA)
        Me.TabPage5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(316, 107)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Daljica"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(163, 16)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 20)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "XB ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(162, 43)
        Me.Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 20)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "YB ="
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(164, 71)
        Me.Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 20)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "ZB ="
        '
        '_DALJICA_ZB
        '
        Me._DALJICA_ZB.Location = New System.Drawing.Point(210, 68)
        Me._DALJICA_ZB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._DALJICA_ZB.Name = "_DALJICA_ZB"
        Me._DALJICA_ZB.Size = New System.Drawing.Size(40, 26)
        Me._DALJICA_ZB.TabIndex = 23
        Me._DALJICA_ZB.Text = "20"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(68, 16)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 20)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "XA ="
        '
        '_DALJICA_XA
        '
        Me._DALJICA_XA.Location = New System.Drawing.Point(115, 13)
        Me._DALJICA_XA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._DALJICA_XA.Name = "_DALJICA_XA"
        Me._DALJICA_XA.Size = New System.Drawing.Size(40, 26)
        Me._DALJICA_XA.TabIndex = 13
        Me._DALJICA_XA.Text = "-40"
        '
        '_DALJICA_YB
        '
        Me._DALJICA_YB.Location = New System.Drawing.Point(210, 41)
        Me._DALJICA_YB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._DALJICA_YB.Name = "_DALJICA_YB"
        Me._DALJICA_YB.Size = New System.Drawing.Size(40, 26)
        Me._DALJICA_YB.TabIndex = 21
        Me._DALJICA_YB.Text = "30"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(67, 43)
        Me.Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 20)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "YA ="
        '
        '_DALJICA_YA
        '
        Me._DALJICA_YA.Location = New System.Drawing.Point(115, 41)
        Me._DALJICA_YA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._DALJICA_YA.Name = "_DALJICA_YA"
        Me._DALJICA_YA.Size = New System.Drawing.Size(40, 26)
        Me._DALJICA_YA.TabIndex = 15
        Me._DALJICA_YA.Text = "-20"
        '
        '_DALJICA_XB
        '
        Me._DALJICA_XB.Location = New System.Drawing.Point(210, 13)
        Me._DALJICA_XB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._DALJICA_XB.Name = "_DALJICA_XB"
        Me._DALJICA_XB.Size = New System.Drawing.Size(40, 26)
        Me._DALJICA_XB.TabIndex = 19
        Me._DALJICA_XB.Text = "50"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(69, 71)
        Me.Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 20)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "ZA ="
        '
        '_DALJICA_ZA
        '
        Me._DALJICA_ZA.Location = New System.Drawing.Point(115, 68)
        Me._DALJICA_ZA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._DALJICA_ZA.Name = "_DALJICA_ZA"
        Me._DALJICA_ZA.Size = New System.Drawing.Size(40, 26)
        Me._DALJICA_ZA.TabIndex = 17
        Me._DALJICA_ZA.Text = "0"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me._KROG_ENACBA)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me._KROG_RAVNINA)
        Me.TabPage6.Controls.Add(Me.Label25)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me._KROG_r)
        Me.TabPage6.Controls.Add(Me.Label28)
        Me.TabPage6.Controls.Add(Me._KROG_R_)
        Me.TabPage6.Controls.Add(Me._KROG_q)
        Me.TabPage6.Controls.Add(Me._KROG_p)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(316, 107)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Krožnica"
        '
        '_KROG_ENACBA
        '
        Me._KROG_ENACBA.BackgroundImage = My.Resources.Resources._1
        Me._KROG_ENACBA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me._KROG_ENACBA.Location = New System.Drawing.Point(24, 68)
        Me._KROG_ENACBA.Name = "_KROG_ENACBA"
        Me._KROG_ENACBA.Size = New System.Drawing.Size(187, 30)
        Me._KROG_ENACBA.TabIndex = 53
        Me._KROG_ENACBA.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(102, 11)
        Me.Label39.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 20)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "Ravnina:"
        '
        '_KROG_RAVNINA
        '
        Me._KROG_RAVNINA.FormattingEnabled = True
        Me._KROG_RAVNINA.Items.AddRange(New Object() {"XY", "XZ", "YZ"})
        Me._KROG_RAVNINA.Location = New System.Drawing.Point(171, 9)
        Me._KROG_RAVNINA.Name = "_KROG_RAVNINA"
        Me._KROG_RAVNINA.Size = New System.Drawing.Size(40, 28)
        Me._KROG_RAVNINA.TabIndex = 51
        Me._KROG_RAVNINA.Text = "XY"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(214, 13)
        Me.Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 20)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "p ="
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(214, 41)
        Me.Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 20)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "q ="
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(218, 68)
        Me.Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 20)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "r ="
        '
        '_KROG_r
        '
        Me._KROG_r.Location = New System.Drawing.Point(252, 65)
        Me._KROG_r.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KROG_r.Name = "_KROG_r"
        Me._KROG_r.Size = New System.Drawing.Size(40, 26)
        Me._KROG_r.TabIndex = 35
        Me._KROG_r.Text = "20"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(132, 41)
        Me.Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 20)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "R ="
        '
        '_KROG_R_
        '
        Me._KROG_R_.Location = New System.Drawing.Point(171, 37)
        Me._KROG_R_.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KROG_R_.Name = "_KROG_R_"
        Me._KROG_R_.Size = New System.Drawing.Size(40, 26)
        Me._KROG_R_.TabIndex = 28
        Me._KROG_R_.Text = "20"
        '
        '_KROG_q
        '
        Me._KROG_q.Location = New System.Drawing.Point(252, 37)
        Me._KROG_q.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KROG_q.Name = "_KROG_q"
        Me._KROG_q.Size = New System.Drawing.Size(40, 26)
        Me._KROG_q.TabIndex = 34
        Me._KROG_q.Text = "70"
        '
        '_KROG_p
        '
        Me._KROG_p.Location = New System.Drawing.Point(252, 10)
        Me._KROG_p.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._KROG_p.Name = "_KROG_p"
        Me._KROG_p.Size = New System.Drawing.Size(40, 26)
        Me._KROG_p.TabIndex = 33
        Me._KROG_p.Text = "10"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_ZC)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_YC)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_XC)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_ZB)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_XA)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_YB)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_YA)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_XB)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me._TRIKOTNIK_ZA)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(316, 107)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Trikotnik"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(210, 16)
        Me.Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 20)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "XC ="
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(209, 43)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 20)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "YC ="
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(211, 71)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 20)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "ZC ="
        '
        '_TRIKOTNIK_ZC
        '
        Me._TRIKOTNIK_ZC.Location = New System.Drawing.Point(257, 68)
        Me._TRIKOTNIK_ZC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_ZC.Name = "_TRIKOTNIK_ZC"
        Me._TRIKOTNIK_ZC.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_ZC.TabIndex = 41
        Me._TRIKOTNIK_ZC.Text = "25"
        '
        '_TRIKOTNIK_YC
        '
        Me._TRIKOTNIK_YC.Location = New System.Drawing.Point(257, 41)
        Me._TRIKOTNIK_YC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_YC.Name = "_TRIKOTNIK_YC"
        Me._TRIKOTNIK_YC.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_YC.TabIndex = 40
        Me._TRIKOTNIK_YC.Text = "-10"
        '
        '_TRIKOTNIK_XC
        '
        Me._TRIKOTNIK_XC.Location = New System.Drawing.Point(257, 13)
        Me._TRIKOTNIK_XC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_XC.Name = "_TRIKOTNIK_XC"
        Me._TRIKOTNIK_XC.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_XC.TabIndex = 39
        Me._TRIKOTNIK_XC.Text = "-20"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(115, 16)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 20)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "XB ="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(114, 43)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 20)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "YB ="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(116, 71)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 20)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "ZB ="
        '
        '_TRIKOTNIK_ZB
        '
        Me._TRIKOTNIK_ZB.Location = New System.Drawing.Point(162, 68)
        Me._TRIKOTNIK_ZB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_ZB.Name = "_TRIKOTNIK_ZB"
        Me._TRIKOTNIK_ZB.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_ZB.TabIndex = 35
        Me._TRIKOTNIK_ZB.Text = "20"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 16)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 20)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "XA ="
        '
        '_TRIKOTNIK_XA
        '
        Me._TRIKOTNIK_XA.Location = New System.Drawing.Point(67, 13)
        Me._TRIKOTNIK_XA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_XA.Name = "_TRIKOTNIK_XA"
        Me._TRIKOTNIK_XA.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_XA.TabIndex = 28
        Me._TRIKOTNIK_XA.Text = "0"
        '
        '_TRIKOTNIK_YB
        '
        Me._TRIKOTNIK_YB.Location = New System.Drawing.Point(162, 41)
        Me._TRIKOTNIK_YB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_YB.Name = "_TRIKOTNIK_YB"
        Me._TRIKOTNIK_YB.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_YB.TabIndex = 34
        Me._TRIKOTNIK_YB.Text = "30"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 43)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 20)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "YA ="
        '
        '_TRIKOTNIK_YA
        '
        Me._TRIKOTNIK_YA.Location = New System.Drawing.Point(67, 41)
        Me._TRIKOTNIK_YA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_YA.Name = "_TRIKOTNIK_YA"
        Me._TRIKOTNIK_YA.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_YA.TabIndex = 30
        Me._TRIKOTNIK_YA.Text = "-20"
        '
        '_TRIKOTNIK_XB
        '
        Me._TRIKOTNIK_XB.Location = New System.Drawing.Point(162, 13)
        Me._TRIKOTNIK_XB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_XB.Name = "_TRIKOTNIK_XB"
        Me._TRIKOTNIK_XB.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_XB.TabIndex = 33
        Me._TRIKOTNIK_XB.Text = "10"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(21, 71)
        Me.Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 20)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "ZA ="
        '
        '_TRIKOTNIK_ZA
        '
        Me._TRIKOTNIK_ZA.Location = New System.Drawing.Point(67, 68)
        Me._TRIKOTNIK_ZA.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._TRIKOTNIK_ZA.Name = "_TRIKOTNIK_ZA"
        Me._TRIKOTNIK_ZA.Size = New System.Drawing.Size(40, 26)
        Me._TRIKOTNIK_ZA.TabIndex = 32
        Me._TRIKOTNIK_ZA.Text = "-60"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_ENACBA)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_n)
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_m)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_r)
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_q)
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_p)
        Me.TabPage4.Controls.Add(Me._FUNKCIJA_TIP)
        Me.TabPage4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(316, 107)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Funkcija"
        '
        '_FUNKCIJA_ENACBA
        '
        Me._FUNKCIJA_ENACBA.BackgroundImage = My.Resources.Resources._9
        Me._FUNKCIJA_ENACBA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me._FUNKCIJA_ENACBA.Location = New System.Drawing.Point(98, 7)
        Me._FUNKCIJA_ENACBA.Name = "_FUNKCIJA_ENACBA"
        Me._FUNKCIJA_ENACBA.Size = New System.Drawing.Size(215, 34)
        Me._FUNKCIJA_ENACBA.TabIndex = 51
        Me._FUNKCIJA_ENACBA.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(175, 44)
        Me.Label38.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 20)
        Me.Label38.TabIndex = 50
        Me.Label38.Text = "Funkcija:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(94, 44)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 20)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "m ="
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(94, 71)
        Me.Label37.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 20)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "n ="
        '
        '_FUNKCIJA_n
        '
        Me._FUNKCIJA_n.Location = New System.Drawing.Point(132, 68)
        Me._FUNKCIJA_n.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._FUNKCIJA_n.Name = "_FUNKCIJA_n"
        Me._FUNKCIJA_n.Size = New System.Drawing.Size(40, 26)
        Me._FUNKCIJA_n.TabIndex = 46
        Me._FUNKCIJA_n.Text = "5"
        '
        '_FUNKCIJA_m
        '
        Me._FUNKCIJA_m.Location = New System.Drawing.Point(132, 41)
        Me._FUNKCIJA_m.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._FUNKCIJA_m.Name = "_FUNKCIJA_m"
        Me._FUNKCIJA_m.Size = New System.Drawing.Size(40, 26)
        Me._FUNKCIJA_m.TabIndex = 45
        Me._FUNKCIJA_m.Text = "5"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 16)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 20)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "p ="
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 43)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 20)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = "q ="
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 71)
        Me.Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 20)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = "r ="
        '
        '_FUNKCIJA_r
        '
        Me._FUNKCIJA_r.Location = New System.Drawing.Point(46, 68)
        Me._FUNKCIJA_r.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._FUNKCIJA_r.Name = "_FUNKCIJA_r"
        Me._FUNKCIJA_r.Size = New System.Drawing.Size(40, 26)
        Me._FUNKCIJA_r.TabIndex = 41
        Me._FUNKCIJA_r.Text = "10"
        '
        '_FUNKCIJA_q
        '
        Me._FUNKCIJA_q.Location = New System.Drawing.Point(46, 41)
        Me._FUNKCIJA_q.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._FUNKCIJA_q.Name = "_FUNKCIJA_q"
        Me._FUNKCIJA_q.Size = New System.Drawing.Size(40, 26)
        Me._FUNKCIJA_q.TabIndex = 40
        Me._FUNKCIJA_q.Text = "0"
        '
        '_FUNKCIJA_p
        '
        Me._FUNKCIJA_p.Location = New System.Drawing.Point(46, 13)
        Me._FUNKCIJA_p.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._FUNKCIJA_p.Name = "_FUNKCIJA_p"
        Me._FUNKCIJA_p.Size = New System.Drawing.Size(40, 26)
        Me._FUNKCIJA_p.TabIndex = 39
        Me._FUNKCIJA_p.Text = "0"
        '
        '_FUNKCIJA_TIP
        '
        Me._FUNKCIJA_TIP.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me._FUNKCIJA_TIP.FormattingEnabled = True
        Me._FUNKCIJA_TIP.Items.AddRange(New Object() {"kvadratna", "kubična", "sinusna"})
        Me._FUNKCIJA_TIP.Location = New System.Drawing.Point(240, 41)
        Me._FUNKCIJA_TIP.Name = "_FUNKCIJA_TIP"
        Me._FUNKCIJA_TIP.Size = New System.Drawing.Size(73, 28)
        Me._FUNKCIJA_TIP.TabIndex = 0
        Me._FUNKCIJA_TIP.Text = "sinusna"
        '
        'TrackBar_merilo
        '
        Me.TrackBar_merilo.Location = New System.Drawing.Point(99, 21)
        Me.TrackBar_merilo.Margin = New System.Windows.Forms.Padding(5)
        Me.TrackBar_merilo.Maximum = 20
        Me.TrackBar_merilo.Minimum = 1
        Me.TrackBar_merilo.Name = "TrackBar_merilo"
        Me.TrackBar_merilo.Size = New System.Drawing.Size(213, 45)
        Me.TrackBar_merilo.TabIndex = 15
        Me.TrackBar_merilo.Value = 2
        '
        'Podatki1
        '
        Me.Podatki1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Podatki1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Podatki1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podatki1.Location = New System.Drawing.Point(774, 642)
        Me.Podatki1.Margin = New System.Windows.Forms.Padding(0)
        Me.Podatki1.Name = "Podatki1"
        Me.Podatki1.Size = New System.Drawing.Size(61, 97)
        Me.Podatki1.TabIndex = 13
        Me.Podatki1.Text = "1"
        '
        'TrackBar_D
        '
        Me.TrackBar_D.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar_D.Location = New System.Drawing.Point(70, 23)
        Me.TrackBar_D.Margin = New System.Windows.Forms.Padding(5)
        Me.TrackBar_D.Maximum = 40
        Me.TrackBar_D.Minimum = 1
        Me.TrackBar_D.Name = "TrackBar_D"
        Me.TrackBar_D.Size = New System.Drawing.Size(220, 45)
        Me.TrackBar_D.TabIndex = 12
        Me.TrackBar_D.Value = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.TabControl2)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(774, 311)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(342, 147)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tip projekcije"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Location = New System.Drawing.Point(9, 23)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(322, 113)
        Me.TabControl2.TabIndex = 23
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Controls.Add(Me.Label_kf)
        Me.TabPage9.Controls.Add(Me.Label_D)
        Me.TabPage9.Controls.Add(Me.TrackBar_D)
        Me.TabPage9.Location = New System.Drawing.Point(4, 29)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(314, 80)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Perspektivna"
        '
        'Label_kf
        '
        Me.Label_kf.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_kf.Location = New System.Drawing.Point(5, 49)
        Me.Label_kf.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_kf.Name = "Label_kf"
        Me.Label_kf.Size = New System.Drawing.Size(72, 20)
        Me.Label_kf.TabIndex = 14
        Me.Label_kf.Text = "kf = 2.92"
        '
        'Label_D
        '
        Me.Label_D.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_D.Location = New System.Drawing.Point(13, 23)
        Me.Label_D.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_D.Name = "Label_D"
        Me.Label_D.Size = New System.Drawing.Size(64, 20)
        Me.Label_D.TabIndex = 13
        Me.Label_D.Text = "f = 100"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.RadioButton_izometricna)
        Me.TabPage7.Controls.Add(Me.RadioButton_trimetricna)
        Me.TabPage7.Controls.Add(Me.RadioButton_dimetricna)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(314, 80)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Vzporedna"
        '
        'RadioButton_izometricna
        '
        Me.RadioButton_izometricna.AutoSize = True
        Me.RadioButton_izometricna.Checked = True
        Me.RadioButton_izometricna.Location = New System.Drawing.Point(203, 28)
        Me.RadioButton_izometricna.Name = "RadioButton_izometricna"
        Me.RadioButton_izometricna.Size = New System.Drawing.Size(95, 24)
        Me.RadioButton_izometricna.TabIndex = 2
        Me.RadioButton_izometricna.TabStop = True
        Me.RadioButton_izometricna.Text = "izometrična"
        Me.RadioButton_izometricna.UseVisualStyleBackColor = True
        '
        'RadioButton_trimetricna
        '
        Me.RadioButton_trimetricna.AutoSize = True
        Me.RadioButton_trimetricna.Location = New System.Drawing.Point(16, 28)
        Me.RadioButton_trimetricna.Name = "RadioButton_trimetricna"
        Me.RadioButton_trimetricna.Size = New System.Drawing.Size(87, 24)
        Me.RadioButton_trimetricna.TabIndex = 1
        Me.RadioButton_trimetricna.Text = "trimetrična"
        Me.RadioButton_trimetricna.UseVisualStyleBackColor = True
        '
        'RadioButton_dimetricna
        '
        Me.RadioButton_dimetricna.AutoSize = True
        Me.RadioButton_dimetricna.Location = New System.Drawing.Point(109, 28)
        Me.RadioButton_dimetricna.Name = "RadioButton_dimetricna"
        Me.RadioButton_dimetricna.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton_dimetricna.TabIndex = 0
        Me.RadioButton_dimetricna.Text = "dimetrična"
        Me.RadioButton_dimetricna.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Controls.Add(Me.Label42)
        Me.TabPage10.Controls.Add(Me.Button_kavalirska)
        Me.TabPage10.Controls.Add(Me.Button_kabinetna)
        Me.TabPage10.Controls.Add(Me.Label7)
        Me.TabPage10.Controls.Add(Me.Label18)
        Me.TabPage10.Controls.Add(Me.NumericUpDown_alfa)
        Me.TabPage10.Controls.Add(Me.NumericUpDown_k)
        Me.TabPage10.Location = New System.Drawing.Point(4, 29)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(314, 80)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Vzporedna poševna"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(139, 12)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(18, 20)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "°"
        '
        'Button_kavalirska
        '
        Me.Button_kavalirska.Location = New System.Drawing.Point(160, 42)
        Me.Button_kavalirska.Name = "Button_kavalirska"
        Me.Button_kavalirska.Size = New System.Drawing.Size(97, 29)
        Me.Button_kavalirska.TabIndex = 33
        Me.Button_kavalirska.Text = "Kavalirska"
        Me.Button_kavalirska.UseVisualStyleBackColor = True
        '
        'Button_kabinetna
        '
        Me.Button_kabinetna.Location = New System.Drawing.Point(57, 42)
        Me.Button_kabinetna.Name = "Button_kabinetna"
        Me.Button_kabinetna.Size = New System.Drawing.Size(97, 29)
        Me.Button_kabinetna.TabIndex = 32
        Me.Button_kabinetna.Text = "Kabinetna"
        Me.Button_kabinetna.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(61, 11)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 20)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "α ="
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(164, 11)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 20)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "k ="
        '
        'NumericUpDown_alfa
        '
        Me.NumericUpDown_alfa.Location = New System.Drawing.Point(94, 10)
        Me.NumericUpDown_alfa.Maximum = New Decimal(New Integer() {179, 0, 0, 0})
        Me.NumericUpDown_alfa.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_alfa.Name = "NumericUpDown_alfa"
        Me.NumericUpDown_alfa.Size = New System.Drawing.Size(44, 26)
        Me.NumericUpDown_alfa.TabIndex = 28
        Me.NumericUpDown_alfa.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown_k
        '
        Me.NumericUpDown_k.DecimalPlaces = 1
        Me.NumericUpDown_k.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_k.Location = New System.Drawing.Point(197, 10)
        Me.NumericUpDown_k.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_k.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown_k.Name = "NumericUpDown_k"
        Me.NumericUpDown_k.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown_k.TabIndex = 30
        Me.NumericUpDown_k.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown_k.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(182, 375)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 26)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Dodaj"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 21)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 20)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Merilo"
        '
        'Checkbox_ImenaTock
        '
        Me.Checkbox_ImenaTock.AutoSize = True
        Me.Checkbox_ImenaTock.Location = New System.Drawing.Point(73, 59)
        Me.Checkbox_ImenaTock.Name = "Checkbox_ImenaTock"
        Me.Checkbox_ImenaTock.Size = New System.Drawing.Size(93, 24)
        Me.Checkbox_ImenaTock.TabIndex = 18
        Me.Checkbox_ImenaTock.Text = "imena točk"
        Me.Checkbox_ImenaTock.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.PRIVZETO)
        Me.GroupBox3.Controls.Add(Me.XZD)
        Me.GroupBox3.Controls.Add(Me.XZL)
        Me.GroupBox3.Controls.Add(Me.TLORIS)
        Me.GroupBox3.Controls.Add(Me.NARIS)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(774, 462)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(342, 86)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kamera"
        '
        'PRIVZETO
        '
        Me.PRIVZETO.Location = New System.Drawing.Point(129, 21)
        Me.PRIVZETO.Name = "PRIVZETO"
        Me.PRIVZETO.Size = New System.Drawing.Size(84, 29)
        Me.PRIVZETO.TabIndex = 25
        Me.PRIVZETO.Text = "(30, 30, 30)"
        Me.PRIVZETO.UseVisualStyleBackColor = True
        '
        'XZD
        '
        Me.XZD.Location = New System.Drawing.Point(69, 49)
        Me.XZD.Name = "XZD"
        Me.XZD.Size = New System.Drawing.Size(61, 29)
        Me.XZD.TabIndex = 24
        Me.XZD.Text = "XZ D"
        Me.XZD.UseVisualStyleBackColor = True
        '
        'XZL
        '
        Me.XZL.Location = New System.Drawing.Point(69, 21)
        Me.XZL.Name = "XZL"
        Me.XZL.Size = New System.Drawing.Size(61, 29)
        Me.XZL.TabIndex = 23
        Me.XZL.Text = "XZ L"
        Me.XZL.UseVisualStyleBackColor = True
        '
        'TLORIS
        '
        Me.TLORIS.Location = New System.Drawing.Point(9, 21)
        Me.TLORIS.Name = "TLORIS"
        Me.TLORIS.Size = New System.Drawing.Size(61, 29)
        Me.TLORIS.TabIndex = 22
        Me.TLORIS.Text = "Tloris"
        Me.TLORIS.UseVisualStyleBackColor = True
        '
        'NARIS
        '
        Me.NARIS.Location = New System.Drawing.Point(9, 49)
        Me.NARIS.Name = "NARIS"
        Me.NARIS.Size = New System.Drawing.Size(61, 29)
        Me.NARIS.TabIndex = 21
        Me.NARIS.Text = "Naris"
        Me.NARIS.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(182, 375)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 26)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Dodaj"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.CheckBox_G)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label_Merilo)
        Me.GroupBox4.Controls.Add(Me.Button15)
        Me.GroupBox4.Controls.Add(Me.Checkbox_ImenaTock)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TrackBar_merilo)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(774, 552)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(342, 85)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Prikaz"
        '
        'CheckBox_G
        '
        Me.CheckBox_G.AutoSize = True
        Me.CheckBox_G.Location = New System.Drawing.Point(172, 59)
        Me.CheckBox_G.Name = "CheckBox_G"
        Me.CheckBox_G.Size = New System.Drawing.Size(38, 24)
        Me.CheckBox_G.TabIndex = 28
        Me.CheckBox_G.Text = "G"
        Me.CheckBox_G.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 60)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 20)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Prikaži:"
        '
        'Label_Merilo
        '
        Me.Label_Merilo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Merilo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Merilo.Location = New System.Drawing.Point(26, 40)
        Me.Label_Merilo.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Merilo.Name = "Label_Merilo"
        Me.Label_Merilo.Size = New System.Drawing.Size(85, 20)
        Me.Label_Merilo.TabIndex = 25
        Me.Label_Merilo.Text = "1 e = 2px"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(182, 375)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 26)
        Me.Button15.TabIndex = 20
        Me.Button15.Text = "Dodaj"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Podatki2
        '
        Me.Podatki2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Podatki2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podatki2.Location = New System.Drawing.Point(990, 476)
        Me.Podatki2.Margin = New System.Windows.Forms.Padding(0)
        Me.Podatki2.Name = "Podatki2"
        Me.Podatki2.Size = New System.Drawing.Size(121, 70)
        Me.Podatki2.TabIndex = 26
        Me.Podatki2.Text = "2"
        '
        'Podatki3
        '
        Me.Podatki3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Podatki3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Podatki3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podatki3.Location = New System.Drawing.Point(836, 642)
        Me.Podatki3.Margin = New System.Windows.Forms.Padding(0)
        Me.Podatki3.Name = "Podatki3"
        Me.Podatki3.Size = New System.Drawing.Size(120, 97)
        Me.Podatki3.TabIndex = 27
        Me.Podatki3.Text = "3"
        '
        'Button_IZVOZI
        '
        Me.Button_IZVOZI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_IZVOZI.Location = New System.Drawing.Point(774, 742)
        Me.Button_IZVOZI.Name = "Button_IZVOZI"
        Me.Button_IZVOZI.Size = New System.Drawing.Size(184, 23)
        Me.Button_IZVOZI.TabIndex = 27
        Me.Button_IZVOZI.Text = "Izvozi sliko"
        Me.Button_IZVOZI.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Aksonometricna_koti
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(978, 642)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(99, 105)
        Me.PictureBox2.TabIndex = 53
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._6
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(778, 646)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(17, 16)
        Me.PictureBox1.TabIndex = 52
        Me.PictureBox1.TabStop = False
        '
        'Risalna
        '
        Me.Risalna.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Risalna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Risalna.Location = New System.Drawing.Point(16, 15)
        Me.Risalna.Margin = New System.Windows.Forms.Padding(5)
        Me.Risalna.Name = "Risalna"
        Me.Risalna.Size = New System.Drawing.Size(750, 750)
        Me.Risalna.TabIndex = 10
        Me.Risalna.TabStop = False
        '
        'Label_alfa
        '
        Me.Label_alfa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_alfa.BackColor = System.Drawing.Color.Transparent
        Me.Label_alfa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_alfa.Location = New System.Drawing.Point(1049, 656)
        Me.Label_alfa.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_alfa.Name = "Label_alfa"
        Me.Label_alfa.Size = New System.Drawing.Size(85, 20)
        Me.Label_alfa.TabIndex = 54
        Me.Label_alfa.Text = "120 °"
        '
        'Label_beta
        '
        Me.Label_beta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_beta.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_beta.Location = New System.Drawing.Point(982, 721)
        Me.Label_beta.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_beta.Name = "Label_beta"
        Me.Label_beta.Size = New System.Drawing.Size(85, 20)
        Me.Label_beta.TabIndex = 55
        Me.Label_beta.Text = "120 °"
        Me.Label_beta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_gama
        '
        Me.Label_gama.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_gama.BackColor = System.Drawing.Color.Transparent
        Me.Label_gama.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_gama.Location = New System.Drawing.Point(959, 656)
        Me.Label_gama.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_gama.Name = "Label_gama"
        Me.Label_gama.Size = New System.Drawing.Size(45, 20)
        Me.Label_gama.TabIndex = 56
        Me.Label_gama.Text = "120 °"
        Me.Label_gama.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Projiciranje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1122, 780)
        Me.Controls.Add(Me.Label_gama)
        Me.Controls.Add(Me.Label_beta)
        Me.Controls.Add(Me.Label_alfa)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button_IZVOZI)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Podatki3)
        Me.Controls.Add(Me.Podatki2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Podatki1)
        Me.Controls.Add(Me.Risalna)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Projiciranje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Projiciranje"
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl_Objekti.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me._KROG_ENACBA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me._FUNKCIJA_ENACBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_merilo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.NumericUpDown_alfa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_k, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Risalna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
