Partial Class nhap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lfdonvi = New System.Windows.Forms.Label()
        Me.dv = New System.Windows.Forms.TextBox()
        Me.Ltendv = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Bthem = New System.Windows.Forms.Button()
        Me.Bxoa = New System.Windows.Forms.Button()
        Me.ExitNow = New System.Windows.Forms.Button()
        Me.Bghi = New System.Windows.Forms.Button()
        Me.Last = New System.Windows.Forms.Button()
        Me.Forward = New System.Windows.Forms.Button()
        Me.Previous = New System.Windows.Forms.Button()
        Me.First = New System.Windows.Forms.Button()
        Me.Bshowdata = New System.Windows.Forms.Button()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.thung = New System.Windows.Forms.Panel()
        Me.Bxoadong = New System.Windows.Forms.Button()
        Me.Bghilai = New System.Windows.Forms.Button()
        Me.tid = New System.Windows.Forms.TextBox()
        Me.Bloc = New System.Windows.Forms.Button()
        Me.ldv = New System.Windows.Forms.TextBox()
        Me.Lmadv = New System.Windows.Forms.Label()
        Me.bthungt = New System.Windows.Forms.Button()
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.thung.SuspendLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lfdonvi
        '
        Me.lfdonvi.AutoSize = True
        Me.lfdonvi.Location = New System.Drawing.Point(65, 24)
        Me.lfdonvi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lfdonvi.Name = "lfdonvi"
        Me.lfdonvi.Size = New System.Drawing.Size(38, 13)
        Me.lfdonvi.TabIndex = 0
        Me.lfdonvi.Text = "Đơn vị"
        '
        'dv
        '
        Me.dv.Location = New System.Drawing.Point(124, 22)
        Me.dv.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.dv.Name = "dv"
        Me.dv.Size = New System.Drawing.Size(85, 20)
        Me.dv.TabIndex = 0
        '
        'Ltendv
        '
        Me.Ltendv.AutoSize = True
        Me.Ltendv.Location = New System.Drawing.Point(260, 24)
        Me.Ltendv.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Ltendv.Name = "Ltendv"
        Me.Ltendv.Size = New System.Drawing.Size(40, 13)
        Me.Ltendv.TabIndex = 22
        Me.Ltendv.Text = "Ltendv"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 54)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(49, 54)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(68, 20)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(49, 72)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(68, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 72)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Label2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(49, 89)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(68, 20)
        Me.TextBox3.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 89)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Label3"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(49, 106)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(68, 20)
        Me.TextBox4.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 106)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Label4"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(49, 124)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(68, 20)
        Me.TextBox5.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 124)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Label5"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(49, 141)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(68, 20)
        Me.TextBox6.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 141)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Label6"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(49, 159)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(68, 20)
        Me.TextBox7.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 159)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Label7"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(49, 177)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(68, 20)
        Me.TextBox8.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 179)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Label8"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(49, 194)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(68, 20)
        Me.TextBox9.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 197)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Label9"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(49, 212)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(68, 20)
        Me.TextBox10.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 213)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Label10"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(49, 229)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(68, 20)
        Me.TextBox11.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 232)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Label11"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(49, 247)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(68, 20)
        Me.TextBox12.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 249)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Label12"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(49, 265)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(68, 20)
        Me.TextBox13.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 266)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Label13"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(49, 282)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(68, 20)
        Me.TextBox14.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 284)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Label14"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(49, 300)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(68, 20)
        Me.TextBox15.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 300)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Label15"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(49, 317)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(68, 20)
        Me.TextBox16.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 318)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Label16"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(49, 335)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(68, 20)
        Me.TextBox17.TabIndex = 17
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 337)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Label17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(49, 353)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(68, 20)
        Me.TextBox18.TabIndex = 18
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 353)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "Label18"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(173, 54)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(68, 20)
        Me.TextBox19.TabIndex = 19
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(173, 72)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(68, 20)
        Me.TextBox20.TabIndex = 20
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(173, 89)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(68, 20)
        Me.TextBox21.TabIndex = 21
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(173, 106)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(68, 20)
        Me.TextBox22.TabIndex = 22
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(173, 124)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(68, 20)
        Me.TextBox23.TabIndex = 23
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(173, 141)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(68, 20)
        Me.TextBox24.TabIndex = 24
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(173, 159)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(68, 20)
        Me.TextBox25.TabIndex = 25
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(173, 177)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(68, 20)
        Me.TextBox26.TabIndex = 26
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(173, 194)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(68, 20)
        Me.TextBox27.TabIndex = 27
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(173, 212)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 20)
        Me.TextBox28.TabIndex = 28
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(173, 229)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 20)
        Me.TextBox29.TabIndex = 29
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(173, 247)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(68, 20)
        Me.TextBox30.TabIndex = 30
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(173, 265)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(68, 20)
        Me.TextBox31.TabIndex = 31
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(173, 282)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(68, 20)
        Me.TextBox32.TabIndex = 32
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(132, 54)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(132, 72)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Label20"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(132, 90)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Label21"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(132, 108)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "Label22"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(132, 125)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(132, 141)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(132, 159)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(132, 179)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(132, 197)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "Label27"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(132, 213)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "Label28"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(132, 232)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 13)
        Me.Label29.TabIndex = 82
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(132, 248)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 13)
        Me.Label30.TabIndex = 84
        Me.Label30.Text = "Label30"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(132, 266)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(132, 284)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 88
        Me.Label32.Text = "Label32"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(173, 300)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(68, 20)
        Me.TextBox33.TabIndex = 33
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(132, 301)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 13)
        Me.Label33.TabIndex = 90
        Me.Label33.Text = "Label33"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(173, 317)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(68, 20)
        Me.TextBox34.TabIndex = 34
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(132, 319)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 13)
        Me.Label34.TabIndex = 92
        Me.Label34.Text = "Label34"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(173, 335)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(68, 20)
        Me.TextBox35.TabIndex = 35
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(132, 336)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 94
        Me.Label35.Text = "Label35"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(173, 353)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(68, 20)
        Me.TextBox36.TabIndex = 36
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(132, 354)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 96
        Me.Label36.Text = "Label36"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(416, 56)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(68, 20)
        Me.TextBox37.TabIndex = 37
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(352, 54)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 98
        Me.Label37.Text = "Label37"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(416, 73)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(68, 20)
        Me.TextBox38.TabIndex = 38
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(352, 72)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 13)
        Me.Label38.TabIndex = 100
        Me.Label38.Text = "Label38"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(416, 91)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(68, 20)
        Me.TextBox39.TabIndex = 39
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(352, 89)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 13)
        Me.Label39.TabIndex = 102
        Me.Label39.Text = "Label39"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(416, 109)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(68, 20)
        Me.TextBox40.TabIndex = 40
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(352, 107)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 13)
        Me.Label40.TabIndex = 104
        Me.Label40.Text = "Label40"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(416, 126)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(68, 20)
        Me.TextBox41.TabIndex = 41
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(352, 125)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 106
        Me.Label41.Text = "Label41"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(416, 144)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(68, 20)
        Me.TextBox42.TabIndex = 42
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(352, 142)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 13)
        Me.Label42.TabIndex = 108
        Me.Label42.Text = "Label42"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(416, 161)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(68, 20)
        Me.TextBox43.TabIndex = 43
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(352, 160)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 110
        Me.Label43.Text = "Label43"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(416, 179)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(68, 20)
        Me.TextBox44.TabIndex = 44
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(352, 177)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 112
        Me.Label44.Text = "Label44"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(416, 197)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(68, 20)
        Me.TextBox45.TabIndex = 45
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(352, 195)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 114
        Me.Label45.Text = "Label45"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(416, 214)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(68, 20)
        Me.TextBox46.TabIndex = 46
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(352, 213)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 13)
        Me.Label46.TabIndex = 116
        Me.Label46.Text = "Label46"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(416, 232)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(68, 20)
        Me.TextBox47.TabIndex = 47
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(352, 230)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 13)
        Me.Label47.TabIndex = 118
        Me.Label47.Text = "Label47"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(416, 249)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(68, 20)
        Me.TextBox48.TabIndex = 48
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(352, 248)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 120
        Me.Label48.Text = "Label48"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(416, 266)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(68, 20)
        Me.TextBox49.TabIndex = 49
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(352, 265)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 13)
        Me.Label49.TabIndex = 122
        Me.Label49.Text = "Label49"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(416, 284)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(68, 20)
        Me.TextBox50.TabIndex = 50
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(352, 283)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(45, 13)
        Me.Label50.TabIndex = 124
        Me.Label50.Text = "Label50"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(416, 301)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(68, 20)
        Me.TextBox51.TabIndex = 51
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(352, 301)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(45, 13)
        Me.Label51.TabIndex = 126
        Me.Label51.Text = "Label51"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(416, 319)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(68, 20)
        Me.TextBox52.TabIndex = 52
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(352, 318)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 13)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Label52"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(416, 336)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(68, 20)
        Me.TextBox53.TabIndex = 53
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(352, 336)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(45, 13)
        Me.Label53.TabIndex = 130
        Me.Label53.Text = "Label53"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(416, 354)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(68, 20)
        Me.TextBox54.TabIndex = 54
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(352, 354)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(45, 13)
        Me.Label54.TabIndex = 132
        Me.Label54.Text = "Label54"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(553, 54)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(68, 20)
        Me.TextBox55.TabIndex = 55
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(511, 54)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "Label55"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(553, 72)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(68, 20)
        Me.TextBox56.TabIndex = 56
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(511, 72)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(45, 13)
        Me.Label56.TabIndex = 136
        Me.Label56.Text = "Label56"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(553, 89)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(68, 20)
        Me.TextBox57.TabIndex = 57
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(511, 89)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(45, 13)
        Me.Label57.TabIndex = 138
        Me.Label57.Text = "Label57"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(553, 106)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(68, 20)
        Me.TextBox58.TabIndex = 58
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(511, 106)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 13)
        Me.Label58.TabIndex = 140
        Me.Label58.Text = "Label58"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(553, 124)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(68, 20)
        Me.TextBox59.TabIndex = 59
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(511, 124)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(45, 13)
        Me.Label59.TabIndex = 142
        Me.Label59.Text = "Label59"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(553, 141)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(68, 20)
        Me.TextBox60.TabIndex = 60
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(511, 141)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 13)
        Me.Label60.TabIndex = 144
        Me.Label60.Text = "Label60"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(553, 159)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(68, 20)
        Me.TextBox61.TabIndex = 61
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(511, 159)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 13)
        Me.Label61.TabIndex = 146
        Me.Label61.Text = "Label61"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(553, 177)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(68, 20)
        Me.TextBox62.TabIndex = 62
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(511, 177)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 13)
        Me.Label62.TabIndex = 148
        Me.Label62.Text = "Label62"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(553, 194)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(68, 20)
        Me.TextBox63.TabIndex = 63
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(511, 194)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 13)
        Me.Label63.TabIndex = 150
        Me.Label63.Text = "Label63"
        '
        'Bthem
        '
        Me.Bthem.Location = New System.Drawing.Point(15, 391)
        Me.Bthem.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bthem.Name = "Bthem"
        Me.Bthem.Size = New System.Drawing.Size(68, 22)
        Me.Bthem.TabIndex = 65
        Me.Bthem.Text = "Thêm"
        Me.Bthem.UseVisualStyleBackColor = True
        '
        'Bxoa
        '
        Me.Bxoa.Location = New System.Drawing.Point(151, 391)
        Me.Bxoa.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bxoa.Name = "Bxoa"
        Me.Bxoa.Size = New System.Drawing.Size(68, 22)
        Me.Bxoa.TabIndex = 185
        Me.Bxoa.Text = "Xóa"
        Me.Bxoa.UseVisualStyleBackColor = True
        '
        'ExitNow
        '
        Me.ExitNow.Location = New System.Drawing.Point(567, 391)
        Me.ExitNow.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ExitNow.Name = "ExitNow"
        Me.ExitNow.Size = New System.Drawing.Size(68, 22)
        Me.ExitNow.TabIndex = 184
        Me.ExitNow.Text = "Thoát"
        Me.ExitNow.UseVisualStyleBackColor = True
        '
        'Bghi
        '
        Me.Bghi.Location = New System.Drawing.Point(82, 391)
        Me.Bghi.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bghi.Name = "Bghi"
        Me.Bghi.Size = New System.Drawing.Size(68, 22)
        Me.Bghi.TabIndex = 183
        Me.Bghi.Text = "Ghi"
        Me.Bghi.UseVisualStyleBackColor = True
        '
        'Last
        '
        Me.Last.Location = New System.Drawing.Point(510, 391)
        Me.Last.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(45, 22)
        Me.Last.TabIndex = 182
        Me.Last.Text = ">|"
        Me.Last.UseVisualStyleBackColor = True
        '
        'Forward
        '
        Me.Forward.Location = New System.Drawing.Point(442, 391)
        Me.Forward.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(45, 22)
        Me.Forward.TabIndex = 181
        Me.Forward.Text = ">"
        Me.Forward.UseVisualStyleBackColor = True
        '
        'Previous
        '
        Me.Previous.Location = New System.Drawing.Point(374, 391)
        Me.Previous.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Previous.Name = "Previous"
        Me.Previous.Size = New System.Drawing.Size(45, 22)
        Me.Previous.TabIndex = 180
        Me.Previous.Text = "<"
        Me.Previous.UseVisualStyleBackColor = True
        '
        'First
        '
        Me.First.Location = New System.Drawing.Point(306, 391)
        Me.First.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.First.Name = "First"
        Me.First.Size = New System.Drawing.Size(45, 22)
        Me.First.TabIndex = 179
        Me.First.Text = "|<"
        Me.First.UseVisualStyleBackColor = True
        '
        'Bshowdata
        '
        Me.Bshowdata.Location = New System.Drawing.Point(515, 307)
        Me.Bshowdata.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bshowdata.Name = "Bshowdata"
        Me.Bshowdata.Size = New System.Drawing.Size(92, 30)
        Me.Bshowdata.TabIndex = 188
        Me.Bshowdata.Text = "Hiện danh sách"
        Me.Bshowdata.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(553, 214)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(68, 20)
        Me.TextBox64.TabIndex = 64
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(511, 214)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 13)
        Me.Label64.TabIndex = 189
        Me.Label64.Text = "Label64"
        '
        'thung
        '
        Me.thung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.thung.Controls.Add(Me.Bxoadong)
        Me.thung.Controls.Add(Me.Bghilai)
        Me.thung.Controls.Add(Me.tid)
        Me.thung.Controls.Add(Me.Bloc)
        Me.thung.Controls.Add(Me.ldv)
        Me.thung.Controls.Add(Me.Lmadv)
        Me.thung.Controls.Add(Me.bthungt)
        Me.thung.Controls.Add(Me.dluoi)
        Me.thung.Location = New System.Drawing.Point(1, 4)
        Me.thung.Margin = New System.Windows.Forms.Padding(2)
        Me.thung.Name = "thung"
        Me.thung.Size = New System.Drawing.Size(702, 420)
        Me.thung.TabIndex = 192
        Me.thung.Visible = False
        '
        'Bxoadong
        '
        Me.Bxoadong.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bxoadong.Location = New System.Drawing.Point(327, 385)
        Me.Bxoadong.Name = "Bxoadong"
        Me.Bxoadong.Size = New System.Drawing.Size(75, 23)
        Me.Bxoadong.TabIndex = 193
        Me.Bxoadong.Text = "Xóa"
        Me.Bxoadong.UseVisualStyleBackColor = True
        '
        'Bghilai
        '
        Me.Bghilai.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bghilai.Location = New System.Drawing.Point(463, 386)
        Me.Bghilai.Name = "Bghilai"
        Me.Bghilai.Size = New System.Drawing.Size(75, 23)
        Me.Bghilai.TabIndex = 192
        Me.Bghilai.Text = "Ghi lại"
        Me.Bghilai.UseVisualStyleBackColor = True
        '
        'tid
        '
        Me.tid.Location = New System.Drawing.Point(461, 144)
        Me.tid.Name = "tid"
        Me.tid.Size = New System.Drawing.Size(100, 20)
        Me.tid.TabIndex = 191
        Me.tid.Visible = False
        '
        'Bloc
        '
        Me.Bloc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bloc.Location = New System.Drawing.Point(211, 388)
        Me.Bloc.Name = "Bloc"
        Me.Bloc.Size = New System.Drawing.Size(57, 23)
        Me.Bloc.TabIndex = 6
        Me.Bloc.Text = "Lọc"
        Me.Bloc.UseVisualStyleBackColor = True
        '
        'ldv
        '
        Me.ldv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ldv.Location = New System.Drawing.Point(123, 388)
        Me.ldv.Name = "ldv"
        Me.ldv.Size = New System.Drawing.Size(62, 20)
        Me.ldv.TabIndex = 3
        '
        'Lmadv
        '
        Me.Lmadv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lmadv.AutoSize = True
        Me.Lmadv.Location = New System.Drawing.Point(67, 391)
        Me.Lmadv.Name = "Lmadv"
        Me.Lmadv.Size = New System.Drawing.Size(55, 13)
        Me.Lmadv.TabIndex = 2
        Me.Lmadv.Text = "Mã đơn vị"
        '
        'bthungt
        '
        Me.bthungt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthungt.Location = New System.Drawing.Point(586, 380)
        Me.bthungt.Margin = New System.Windows.Forms.Padding(2)
        Me.bthungt.Name = "bthungt"
        Me.bthungt.Size = New System.Drawing.Size(77, 31)
        Me.bthungt.TabIndex = 1
        Me.bthungt.Text = "Quay lại"
        Me.bthungt.UseVisualStyleBackColor = True
        '
        'dluoi
        '
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dluoi.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dluoi.EnableHeadersVisualStyles = False
        Me.dluoi.Location = New System.Drawing.Point(9, 9)
        Me.dluoi.Margin = New System.Windows.Forms.Padding(2)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.RowTemplate.Height = 28
        Me.dluoi.Size = New System.Drawing.Size(685, 355)
        Me.dluoi.TabIndex = 0
        '
        'nhap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(714, 428)
        Me.ControlBox = False
        Me.Controls.Add(Me.thung)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Bxoa)
        Me.Controls.Add(Me.ExitNow)
        Me.Controls.Add(Me.Bghi)
        Me.Controls.Add(Me.Last)
        Me.Controls.Add(Me.Forward)
        Me.Controls.Add(Me.Previous)
        Me.Controls.Add(Me.First)
        Me.Controls.Add(Me.Bthem)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Ltendv)
        Me.Controls.Add(Me.dv)
        Me.Controls.Add(Me.lfdonvi)
        Me.Controls.Add(Me.Bshowdata)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "nhap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "nhap"
        Me.thung.ResumeLayout(False)
        Me.thung.PerformLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
