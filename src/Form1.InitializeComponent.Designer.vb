Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.prz = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.stc = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.time = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.omi = New System.Windows.Forms.TextBox()
        Me.oh = New System.Windows.Forms.TextBox()
        Me.pm = New System.Windows.Forms.TextBox()
        Me.ph = New System.Windows.Forms.TextBox()
        Me.peron = New System.Windows.Forms.TextBox()
        Me.wyw = New System.Windows.Forms.Button()
        Me.kon = New System.Windows.Forms.CheckBox()
        Me.pocz = New System.Windows.Forms.CheckBox()
        Me.del = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.tor = New System.Windows.Forms.MaskedTextBox()
        Me.wop = New System.Windows.Forms.Button()
        Me.czysc = New System.Windows.Forms.Button()
        Me.wysw = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.zero_rj = New System.Windows.Forms.RadioButton()
        Me.p9 = New System.Windows.Forms.RadioButton()
        Me.p10 = New System.Windows.Forms.RadioButton()
        Me.p8 = New System.Windows.Forms.RadioButton()
        Me.p6 = New System.Windows.Forms.RadioButton()
        Me.p7 = New System.Windows.Forms.RadioButton()
        Me.p5 = New System.Windows.Forms.RadioButton()
        Me.p4 = New System.Windows.Forms.RadioButton()
        Me.p3 = New System.Windows.Forms.RadioButton()
        Me.p2 = New System.Windows.Forms.RadioButton()
        Me.p1 = New System.Windows.Forms.RadioButton()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.opi = New System.Windows.Forms.ComboBox()
        Me.oi = New System.Windows.Forms.RadioButton()
        Me.om = New System.Windows.Forms.RadioButton()
        Me.opm = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pos = New System.Windows.Forms.TextBox()
        Me.cel = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ur = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.pl10 = New System.Windows.Forms.TextBox()
        Me.t10 = New System.Windows.Forms.TextBox()
        Me.o10 = New System.Windows.Forms.TextBox()
        Me.om10 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.oh10 = New System.Windows.Forms.TextBox()
        Me.pm10 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ph10 = New System.Windows.Forms.TextBox()
        Me.r10 = New System.Windows.Forms.TextBox()
        Me.v10 = New System.Windows.Forms.TextBox()
        Me.c10 = New System.Windows.Forms.TextBox()
        Me.n10 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.pl9 = New System.Windows.Forms.TextBox()
        Me.t9 = New System.Windows.Forms.TextBox()
        Me.o9 = New System.Windows.Forms.TextBox()
        Me.om9 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.oh9 = New System.Windows.Forms.TextBox()
        Me.pm9 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ph9 = New System.Windows.Forms.TextBox()
        Me.r9 = New System.Windows.Forms.TextBox()
        Me.v9 = New System.Windows.Forms.TextBox()
        Me.c9 = New System.Windows.Forms.TextBox()
        Me.n9 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pl8 = New System.Windows.Forms.TextBox()
        Me.t8 = New System.Windows.Forms.TextBox()
        Me.o8 = New System.Windows.Forms.TextBox()
        Me.om8 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.oh8 = New System.Windows.Forms.TextBox()
        Me.pm8 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ph8 = New System.Windows.Forms.TextBox()
        Me.r8 = New System.Windows.Forms.TextBox()
        Me.v8 = New System.Windows.Forms.TextBox()
        Me.c8 = New System.Windows.Forms.TextBox()
        Me.n8 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.pl7 = New System.Windows.Forms.TextBox()
        Me.t7 = New System.Windows.Forms.TextBox()
        Me.o7 = New System.Windows.Forms.TextBox()
        Me.om7 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.oh7 = New System.Windows.Forms.TextBox()
        Me.pm7 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ph7 = New System.Windows.Forms.TextBox()
        Me.r7 = New System.Windows.Forms.TextBox()
        Me.v7 = New System.Windows.Forms.TextBox()
        Me.c7 = New System.Windows.Forms.TextBox()
        Me.n7 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.pl6 = New System.Windows.Forms.TextBox()
        Me.t6 = New System.Windows.Forms.TextBox()
        Me.o6 = New System.Windows.Forms.TextBox()
        Me.om6 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.oh6 = New System.Windows.Forms.TextBox()
        Me.pm6 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ph6 = New System.Windows.Forms.TextBox()
        Me.r6 = New System.Windows.Forms.TextBox()
        Me.v6 = New System.Windows.Forms.TextBox()
        Me.c6 = New System.Windows.Forms.TextBox()
        Me.n6 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.pl5 = New System.Windows.Forms.TextBox()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.o5 = New System.Windows.Forms.TextBox()
        Me.om5 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.oh5 = New System.Windows.Forms.TextBox()
        Me.pm5 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ph5 = New System.Windows.Forms.TextBox()
        Me.r5 = New System.Windows.Forms.TextBox()
        Me.v5 = New System.Windows.Forms.TextBox()
        Me.c5 = New System.Windows.Forms.TextBox()
        Me.n5 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.pl4 = New System.Windows.Forms.TextBox()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.o4 = New System.Windows.Forms.TextBox()
        Me.om4 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.oh4 = New System.Windows.Forms.TextBox()
        Me.pm4 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ph4 = New System.Windows.Forms.TextBox()
        Me.r4 = New System.Windows.Forms.TextBox()
        Me.v4 = New System.Windows.Forms.TextBox()
        Me.c4 = New System.Windows.Forms.TextBox()
        Me.n4 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pl3 = New System.Windows.Forms.TextBox()
        Me.t3 = New System.Windows.Forms.TextBox()
        Me.o3 = New System.Windows.Forms.TextBox()
        Me.om3 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.oh3 = New System.Windows.Forms.TextBox()
        Me.pm3 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ph3 = New System.Windows.Forms.TextBox()
        Me.r3 = New System.Windows.Forms.TextBox()
        Me.v3 = New System.Windows.Forms.TextBox()
        Me.c3 = New System.Windows.Forms.TextBox()
        Me.n3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pl2 = New System.Windows.Forms.TextBox()
        Me.t2 = New System.Windows.Forms.TextBox()
        Me.o2 = New System.Windows.Forms.TextBox()
        Me.om2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.oh2 = New System.Windows.Forms.TextBox()
        Me.pm2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ph2 = New System.Windows.Forms.TextBox()
        Me.r2 = New System.Windows.Forms.TextBox()
        Me.v2 = New System.Windows.Forms.TextBox()
        Me.c2 = New System.Windows.Forms.TextBox()
        Me.n2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pl1 = New System.Windows.Forms.TextBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.o1 = New System.Windows.Forms.TextBox()
        Me.om1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.oh1 = New System.Windows.Forms.TextBox()
        Me.pm1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ph1 = New System.Windows.Forms.TextBox()
        Me.r1 = New System.Windows.Forms.TextBox()
        Me.v1 = New System.Windows.Forms.TextBox()
        Me.n1 = New System.Windows.Forms.TextBox()
        Me.c1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mgf = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.time2 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.przew = New System.Windows.Forms.TextBox()
        Me.g_r = New System.Windows.Forms.ComboBox()
        Me.gen_zapow = New System.Windows.Forms.TabControl()
        Me.gtab1 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.g_op = New System.Windows.Forms.RichTextBox()
        Me.g_clr_op = New System.Windows.Forms.Button()
        Me.g_gen_op = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.g_wagnum = New System.Windows.Forms.CheckBox()
        Me.g_wagsyp = New System.Windows.Forms.TextBox()
        Me.g_waglez = New System.Windows.Forms.TextBox()
        Me.g_wagrest = New System.Windows.Forms.TextBox()
        Me.g_wagon2k = New System.Windows.Forms.TextBox()
        Me.g_wag1k = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.g_wzpn = New System.Windows.Forms.TextBox()
        Me.g_nzs = New System.Windows.Forms.CheckBox()
        Me.g_rez = New System.Windows.Forms.CheckBox()
        Me.g_wzp = New System.Windows.Forms.CheckBox()
        Me.g_pkw = New System.Windows.Forms.TextBox()
        Me.g_pk = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.g_end = New System.Windows.Forms.CheckBox()
        Me.g_rdy = New System.Windows.Forms.RadioButton()
        Me.g_stop = New System.Windows.Forms.RadioButton()
        Me.g_wyj = New System.Windows.Forms.CheckBox()
        Me.g_prz = New System.Windows.Forms.RadioButton()
        Me.g_odj = New System.Windows.Forms.RadioButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.g_pomin_rd = New System.Windows.Forms.RadioButton()
        Me.g_in_wiad = New System.Windows.Forms.TextBox()
        Me.g_inn = New System.Windows.Forms.RadioButton()
        Me.g_icb = New System.Windows.Forms.RadioButton()
        Me.g_irb = New System.Windows.Forms.RadioButton()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.g_bus_st = New System.Windows.Forms.RichTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.g_op_zm = New System.Windows.Forms.RadioButton()
        Me.g_op_zw = New System.Windows.Forms.RadioButton()
        Me.g_op_op = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.g_op_prz = New System.Windows.Forms.RadioButton()
        Me.g_op_odj = New System.Windows.Forms.RadioButton()
        Me.g_op_clr = New System.Windows.Forms.Button()
        Me.g_op_gen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.g_zap_op = New System.Windows.Forms.RichTextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.g_clr = New System.Windows.Forms.Button()
        Me.g_potw = New System.Windows.Forms.Button()
        Me.g_wyb = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pgr = New System.Windows.Forms.RadioButton()
        Me.zero_gr = New System.Windows.Forms.RadioButton()
        Me.pg9 = New System.Windows.Forms.RadioButton()
        Me.pg10 = New System.Windows.Forms.RadioButton()
        Me.pg8 = New System.Windows.Forms.RadioButton()
        Me.pg6 = New System.Windows.Forms.RadioButton()
        Me.pg7 = New System.Windows.Forms.RadioButton()
        Me.pg5 = New System.Windows.Forms.RadioButton()
        Me.pg4 = New System.Windows.Forms.RadioButton()
        Me.pg3 = New System.Windows.Forms.RadioButton()
        Me.pg2 = New System.Windows.Forms.RadioButton()
        Me.pg1 = New System.Windows.Forms.RadioButton()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.g_name = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.g_pe = New System.Windows.Forms.TextBox()
        Me.g_t = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.g_sp = New System.Windows.Forms.TextBox()
        Me.g_om = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.g_oh = New System.Windows.Forms.TextBox()
        Me.g_pm = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.g_ph = New System.Windows.Forms.TextBox()
        Me.g_p = New System.Windows.Forms.TextBox()
        Me.g_n = New System.Windows.Forms.TextBox()
        Me.g_cel = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PlikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UstawStacjęToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapiszToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZmieńToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UkryjPragotronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.koniec = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomocToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.info = New System.Windows.Forms.ToolStripMenuItem()
        Me.omz = New System.Windows.Forms.Label()
        Me.ohz = New System.Windows.Forms.Label()
        Me.pmz = New System.Windows.Forms.Label()
        Me.phz = New System.Windows.Forms.Label()
        Me.czas = New System.Windows.Forms.Timer(Me.components)
        Me.prg = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.prg_lista = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PokażPragotronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.zamknij = New System.Windows.Forms.ToolStripMenuItem()
        Me.stacja = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.un = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.prz.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.opm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mgf.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gen_zapow.SuspendLayout()
        Me.gtab1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.prg_lista.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.prz)
        Me.TabControl1.Controls.Add(Me.mgf)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1344, 609)
        Me.TabControl1.TabIndex = 0
        '
        'prz
        '
        Me.prz.Controls.Add(Me.GroupBox3)
        Me.prz.Controls.Add(Me.Panel2)
        Me.prz.Controls.Add(Me.GroupBox1)
        Me.prz.Controls.Add(Me.Label44)
        Me.prz.Controls.Add(Me.pl10)
        Me.prz.Controls.Add(Me.t10)
        Me.prz.Controls.Add(Me.o10)
        Me.prz.Controls.Add(Me.om10)
        Me.prz.Controls.Add(Me.Label45)
        Me.prz.Controls.Add(Me.oh10)
        Me.prz.Controls.Add(Me.pm10)
        Me.prz.Controls.Add(Me.Label46)
        Me.prz.Controls.Add(Me.ph10)
        Me.prz.Controls.Add(Me.r10)
        Me.prz.Controls.Add(Me.v10)
        Me.prz.Controls.Add(Me.c10)
        Me.prz.Controls.Add(Me.n10)
        Me.prz.Controls.Add(Me.Label41)
        Me.prz.Controls.Add(Me.pl9)
        Me.prz.Controls.Add(Me.t9)
        Me.prz.Controls.Add(Me.o9)
        Me.prz.Controls.Add(Me.om9)
        Me.prz.Controls.Add(Me.Label42)
        Me.prz.Controls.Add(Me.oh9)
        Me.prz.Controls.Add(Me.pm9)
        Me.prz.Controls.Add(Me.Label43)
        Me.prz.Controls.Add(Me.ph9)
        Me.prz.Controls.Add(Me.r9)
        Me.prz.Controls.Add(Me.v9)
        Me.prz.Controls.Add(Me.c9)
        Me.prz.Controls.Add(Me.n9)
        Me.prz.Controls.Add(Me.Label38)
        Me.prz.Controls.Add(Me.pl8)
        Me.prz.Controls.Add(Me.t8)
        Me.prz.Controls.Add(Me.o8)
        Me.prz.Controls.Add(Me.om8)
        Me.prz.Controls.Add(Me.Label39)
        Me.prz.Controls.Add(Me.oh8)
        Me.prz.Controls.Add(Me.pm8)
        Me.prz.Controls.Add(Me.Label40)
        Me.prz.Controls.Add(Me.ph8)
        Me.prz.Controls.Add(Me.r8)
        Me.prz.Controls.Add(Me.v8)
        Me.prz.Controls.Add(Me.c8)
        Me.prz.Controls.Add(Me.n8)
        Me.prz.Controls.Add(Me.Label35)
        Me.prz.Controls.Add(Me.pl7)
        Me.prz.Controls.Add(Me.t7)
        Me.prz.Controls.Add(Me.o7)
        Me.prz.Controls.Add(Me.om7)
        Me.prz.Controls.Add(Me.Label36)
        Me.prz.Controls.Add(Me.oh7)
        Me.prz.Controls.Add(Me.pm7)
        Me.prz.Controls.Add(Me.Label37)
        Me.prz.Controls.Add(Me.ph7)
        Me.prz.Controls.Add(Me.r7)
        Me.prz.Controls.Add(Me.v7)
        Me.prz.Controls.Add(Me.c7)
        Me.prz.Controls.Add(Me.n7)
        Me.prz.Controls.Add(Me.Label32)
        Me.prz.Controls.Add(Me.pl6)
        Me.prz.Controls.Add(Me.t6)
        Me.prz.Controls.Add(Me.o6)
        Me.prz.Controls.Add(Me.om6)
        Me.prz.Controls.Add(Me.Label33)
        Me.prz.Controls.Add(Me.oh6)
        Me.prz.Controls.Add(Me.pm6)
        Me.prz.Controls.Add(Me.Label34)
        Me.prz.Controls.Add(Me.ph6)
        Me.prz.Controls.Add(Me.r6)
        Me.prz.Controls.Add(Me.v6)
        Me.prz.Controls.Add(Me.c6)
        Me.prz.Controls.Add(Me.n6)
        Me.prz.Controls.Add(Me.Label29)
        Me.prz.Controls.Add(Me.pl5)
        Me.prz.Controls.Add(Me.t5)
        Me.prz.Controls.Add(Me.o5)
        Me.prz.Controls.Add(Me.om5)
        Me.prz.Controls.Add(Me.Label30)
        Me.prz.Controls.Add(Me.oh5)
        Me.prz.Controls.Add(Me.pm5)
        Me.prz.Controls.Add(Me.Label31)
        Me.prz.Controls.Add(Me.ph5)
        Me.prz.Controls.Add(Me.r5)
        Me.prz.Controls.Add(Me.v5)
        Me.prz.Controls.Add(Me.c5)
        Me.prz.Controls.Add(Me.n5)
        Me.prz.Controls.Add(Me.Label26)
        Me.prz.Controls.Add(Me.pl4)
        Me.prz.Controls.Add(Me.t4)
        Me.prz.Controls.Add(Me.o4)
        Me.prz.Controls.Add(Me.om4)
        Me.prz.Controls.Add(Me.Label27)
        Me.prz.Controls.Add(Me.oh4)
        Me.prz.Controls.Add(Me.pm4)
        Me.prz.Controls.Add(Me.Label28)
        Me.prz.Controls.Add(Me.ph4)
        Me.prz.Controls.Add(Me.r4)
        Me.prz.Controls.Add(Me.v4)
        Me.prz.Controls.Add(Me.c4)
        Me.prz.Controls.Add(Me.n4)
        Me.prz.Controls.Add(Me.Label23)
        Me.prz.Controls.Add(Me.pl3)
        Me.prz.Controls.Add(Me.t3)
        Me.prz.Controls.Add(Me.o3)
        Me.prz.Controls.Add(Me.om3)
        Me.prz.Controls.Add(Me.Label24)
        Me.prz.Controls.Add(Me.oh3)
        Me.prz.Controls.Add(Me.pm3)
        Me.prz.Controls.Add(Me.Label25)
        Me.prz.Controls.Add(Me.ph3)
        Me.prz.Controls.Add(Me.r3)
        Me.prz.Controls.Add(Me.v3)
        Me.prz.Controls.Add(Me.c3)
        Me.prz.Controls.Add(Me.n3)
        Me.prz.Controls.Add(Me.Label20)
        Me.prz.Controls.Add(Me.pl2)
        Me.prz.Controls.Add(Me.t2)
        Me.prz.Controls.Add(Me.o2)
        Me.prz.Controls.Add(Me.om2)
        Me.prz.Controls.Add(Me.Label21)
        Me.prz.Controls.Add(Me.oh2)
        Me.prz.Controls.Add(Me.pm2)
        Me.prz.Controls.Add(Me.Label22)
        Me.prz.Controls.Add(Me.ph2)
        Me.prz.Controls.Add(Me.r2)
        Me.prz.Controls.Add(Me.v2)
        Me.prz.Controls.Add(Me.c2)
        Me.prz.Controls.Add(Me.n2)
        Me.prz.Controls.Add(Me.Label19)
        Me.prz.Controls.Add(Me.pl1)
        Me.prz.Controls.Add(Me.t1)
        Me.prz.Controls.Add(Me.Label18)
        Me.prz.Controls.Add(Me.Label17)
        Me.prz.Controls.Add(Me.Label16)
        Me.prz.Controls.Add(Me.o1)
        Me.prz.Controls.Add(Me.om1)
        Me.prz.Controls.Add(Me.Label15)
        Me.prz.Controls.Add(Me.oh1)
        Me.prz.Controls.Add(Me.pm1)
        Me.prz.Controls.Add(Me.Label14)
        Me.prz.Controls.Add(Me.ph1)
        Me.prz.Controls.Add(Me.r1)
        Me.prz.Controls.Add(Me.v1)
        Me.prz.Controls.Add(Me.n1)
        Me.prz.Controls.Add(Me.c1)
        Me.prz.Controls.Add(Me.Label7)
        Me.prz.Controls.Add(Me.Label6)
        Me.prz.Controls.Add(Me.Label5)
        Me.prz.Controls.Add(Me.Label4)
        Me.prz.Controls.Add(Me.Label3)
        Me.prz.Controls.Add(Me.Label2)
        Me.prz.Controls.Add(Me.Label1)
        Me.prz.Location = New System.Drawing.Point(4, 22)
        Me.prz.Name = "prz"
        Me.prz.Padding = New System.Windows.Forms.Padding(3)
        Me.prz.Size = New System.Drawing.Size(1336, 583)
        Me.prz.TabIndex = 0
        Me.prz.Text = "Rozkład jazdy"
        Me.prz.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.stc)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(1010, 462)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(320, 45)
        Me.GroupBox3.TabIndex = 151
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ustawienia"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 19)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 16)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Stacja:"
        '
        'stc
        '
        Me.stc.Enabled = False
        Me.stc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.stc.ForeColor = System.Drawing.Color.Black
        Me.stc.Location = New System.Drawing.Point(58, 16)
        Me.stc.Name = "stc"
        Me.stc.Size = New System.Drawing.Size(256, 22)
        Me.stc.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Blue
        Me.Panel2.Controls.Add(Me.time)
        Me.Panel2.Location = New System.Drawing.Point(1010, 506)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 74)
        Me.Panel2.TabIndex = 152
        '
        'time
        '
        Me.time.AutoSize = True
        Me.time.BackColor = System.Drawing.Color.Blue
        Me.time.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.time.ForeColor = System.Drawing.Color.White
        Me.time.Location = New System.Drawing.Point(14, -3)
        Me.time.Name = "time"
        Me.time.Size = New System.Drawing.Size(292, 73)
        Me.time.TabIndex = 0
        Me.time.Text = "00:00:00"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.un)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.omi)
        Me.GroupBox1.Controls.Add(Me.oh)
        Me.GroupBox1.Controls.Add(Me.pm)
        Me.GroupBox1.Controls.Add(Me.ph)
        Me.GroupBox1.Controls.Add(Me.peron)
        Me.GroupBox1.Controls.Add(Me.wyw)
        Me.GroupBox1.Controls.Add(Me.kon)
        Me.GroupBox1.Controls.Add(Me.pocz)
        Me.GroupBox1.Controls.Add(Me.del)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.tor)
        Me.GroupBox1.Controls.Add(Me.wop)
        Me.GroupBox1.Controls.Add(Me.czysc)
        Me.GroupBox1.Controls.Add(Me.wysw)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.opi)
        Me.GroupBox1.Controls.Add(Me.oi)
        Me.GroupBox1.Controls.Add(Me.om)
        Me.GroupBox1.Controls.Add(Me.opm)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.pos)
        Me.GroupBox1.Controls.Add(Me.cel)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ur)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 462)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1013, 118)
        Me.GroupBox1.TabIndex = 150
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wprowadzanie pociągów"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(934, 39)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(11, 16)
        Me.Label76.TabIndex = 153
        Me.Label76.Text = ":"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(624, 41)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(11, 16)
        Me.Label75.TabIndex = 39
        Me.Label75.Text = ":"
        '
        'omi
        '
        Me.omi.Location = New System.Drawing.Point(950, 35)
        Me.omi.MaxLength = 2
        Me.omi.Name = "omi"
        Me.omi.Size = New System.Drawing.Size(28, 22)
        Me.omi.TabIndex = 38
        '
        'oh
        '
        Me.oh.Location = New System.Drawing.Point(902, 35)
        Me.oh.MaxLength = 2
        Me.oh.Name = "oh"
        Me.oh.Size = New System.Drawing.Size(26, 22)
        Me.oh.TabIndex = 37
        '
        'pm
        '
        Me.pm.Location = New System.Drawing.Point(641, 38)
        Me.pm.MaxLength = 2
        Me.pm.Name = "pm"
        Me.pm.Size = New System.Drawing.Size(28, 22)
        Me.pm.TabIndex = 36
        '
        'ph
        '
        Me.ph.Location = New System.Drawing.Point(594, 39)
        Me.ph.MaxLength = 2
        Me.ph.Name = "ph"
        Me.ph.Size = New System.Drawing.Size(28, 22)
        Me.ph.TabIndex = 35
        '
        'peron
        '
        Me.peron.Location = New System.Drawing.Point(442, 85)
        Me.peron.MaxLength = 3
        Me.peron.Name = "peron"
        Me.peron.Size = New System.Drawing.Size(26, 22)
        Me.peron.TabIndex = 34
        '
        'wyw
        '
        Me.wyw.Location = New System.Drawing.Point(474, 89)
        Me.wyw.Name = "wyw"
        Me.wyw.Size = New System.Drawing.Size(108, 23)
        Me.wyw.TabIndex = 33
        Me.wyw.Text = "Wywołaj poc."
        Me.wyw.UseVisualStyleBackColor = True
        '
        'kon
        '
        Me.kon.AutoSize = True
        Me.kon.Location = New System.Drawing.Point(893, 65)
        Me.kon.Name = "kon"
        Me.kon.Size = New System.Drawing.Size(85, 20)
        Me.kon.TabIndex = 28
        Me.kon.Text = "Kończący"
        Me.kon.UseVisualStyleBackColor = True
        '
        'pocz
        '
        Me.pocz.AutoSize = True
        Me.pocz.Location = New System.Drawing.Point(574, 69)
        Me.pocz.Name = "pocz"
        Me.pocz.Size = New System.Drawing.Size(106, 20)
        Me.pocz.TabIndex = 27
        Me.pocz.Text = "Uruchamiany"
        Me.pocz.UseVisualStyleBackColor = True
        '
        'del
        '
        Me.del.Location = New System.Drawing.Point(696, 89)
        Me.del.Name = "del"
        Me.del.Size = New System.Drawing.Size(90, 23)
        Me.del.TabIndex = 26
        Me.del.Text = "Usuń poc."
        Me.del.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(410, 66)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(69, 16)
        Me.Label48.TabIndex = 25
        Me.Label48.Text = "Tor/Peron"
        '
        'tor
        '
        Me.tor.Location = New System.Drawing.Point(413, 85)
        Me.tor.Mask = "00"
        Me.tor.Name = "tor"
        Me.tor.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tor.Size = New System.Drawing.Size(22, 22)
        Me.tor.TabIndex = 23
        '
        'wop
        '
        Me.wop.Location = New System.Drawing.Point(896, 89)
        Me.wop.Name = "wop"
        Me.wop.Size = New System.Drawing.Size(99, 23)
        Me.wop.TabIndex = 22
        Me.wop.Text = "Wyśw. opóź."
        Me.wop.UseVisualStyleBackColor = True
        '
        'czysc
        '
        Me.czysc.Location = New System.Drawing.Point(588, 89)
        Me.czysc.Name = "czysc"
        Me.czysc.Size = New System.Drawing.Size(102, 23)
        Me.czysc.TabIndex = 21
        Me.czysc.Text = "Wyczyść pola"
        Me.czysc.UseVisualStyleBackColor = True
        '
        'wysw
        '
        Me.wysw.Location = New System.Drawing.Point(792, 89)
        Me.wysw.Name = "wysw"
        Me.wysw.Size = New System.Drawing.Size(98, 23)
        Me.wysw.TabIndex = 20
        Me.wysw.Text = "Wyświetl poc."
        Me.wysw.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.zero_rj)
        Me.Panel1.Controls.Add(Me.p9)
        Me.Panel1.Controls.Add(Me.p10)
        Me.Panel1.Controls.Add(Me.p8)
        Me.Panel1.Controls.Add(Me.p6)
        Me.Panel1.Controls.Add(Me.p7)
        Me.Panel1.Controls.Add(Me.p5)
        Me.Panel1.Controls.Add(Me.p4)
        Me.Panel1.Controls.Add(Me.p3)
        Me.Panel1.Controls.Add(Me.p2)
        Me.Panel1.Controls.Add(Me.p1)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Location = New System.Drawing.Point(8, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(396, 46)
        Me.Panel1.TabIndex = 19
        '
        'zero_rj
        '
        Me.zero_rj.AutoSize = True
        Me.zero_rj.Checked = True
        Me.zero_rj.Location = New System.Drawing.Point(3, 2)
        Me.zero_rj.Name = "zero_rj"
        Me.zero_rj.Size = New System.Drawing.Size(14, 13)
        Me.zero_rj.TabIndex = 30
        Me.zero_rj.TabStop = True
        Me.zero_rj.UseVisualStyleBackColor = True
        '
        'p9
        '
        Me.p9.AutoSize = True
        Me.p9.Location = New System.Drawing.Point(314, 23)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(33, 20)
        Me.p9.TabIndex = 29
        Me.p9.Text = "9"
        Me.p9.UseVisualStyleBackColor = True
        '
        'p10
        '
        Me.p10.AutoSize = True
        Me.p10.Location = New System.Drawing.Point(353, 23)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(40, 20)
        Me.p10.TabIndex = 28
        Me.p10.Text = "10"
        Me.p10.UseVisualStyleBackColor = True
        '
        'p8
        '
        Me.p8.AutoSize = True
        Me.p8.Location = New System.Drawing.Point(276, 23)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(33, 20)
        Me.p8.TabIndex = 27
        Me.p8.Text = "8"
        Me.p8.UseVisualStyleBackColor = True
        '
        'p6
        '
        Me.p6.AutoSize = True
        Me.p6.Location = New System.Drawing.Point(198, 23)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(33, 20)
        Me.p6.TabIndex = 26
        Me.p6.Text = "6"
        Me.p6.UseVisualStyleBackColor = True
        '
        'p7
        '
        Me.p7.AutoSize = True
        Me.p7.Location = New System.Drawing.Point(237, 23)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(33, 20)
        Me.p7.TabIndex = 25
        Me.p7.Text = "7"
        Me.p7.UseVisualStyleBackColor = True
        '
        'p5
        '
        Me.p5.AutoSize = True
        Me.p5.Location = New System.Drawing.Point(159, 23)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(33, 20)
        Me.p5.TabIndex = 24
        Me.p5.Text = "5"
        Me.p5.UseVisualStyleBackColor = True
        '
        'p4
        '
        Me.p4.AutoSize = True
        Me.p4.Location = New System.Drawing.Point(120, 23)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(33, 20)
        Me.p4.TabIndex = 23
        Me.p4.Text = "4"
        Me.p4.UseVisualStyleBackColor = True
        '
        'p3
        '
        Me.p3.AutoSize = True
        Me.p3.Location = New System.Drawing.Point(81, 23)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(33, 20)
        Me.p3.TabIndex = 22
        Me.p3.Text = "3"
        Me.p3.UseVisualStyleBackColor = True
        '
        'p2
        '
        Me.p2.AutoSize = True
        Me.p2.Location = New System.Drawing.Point(42, 23)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(33, 20)
        Me.p2.TabIndex = 21
        Me.p2.Text = "2"
        Me.p2.UseVisualStyleBackColor = True
        '
        'p1
        '
        Me.p1.AutoSize = True
        Me.p1.Location = New System.Drawing.Point(3, 23)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(33, 20)
        Me.p1.TabIndex = 20
        Me.p1.Text = "1"
        Me.p1.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(165, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 16)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Pozycja"
        '
        'opi
        '
        Me.opi.Enabled = False
        Me.opi.FormattingEnabled = True
        Me.opi.Items.AddRange(New Object() {"", "Więcej niż 300 min", "Nieokreślone", "Odwołany", "Zm. trasa", "Kom. zastępcza"})
        Me.opi.Location = New System.Drawing.Point(767, 37)
        Me.opi.Name = "opi"
        Me.opi.Size = New System.Drawing.Size(96, 24)
        Me.opi.TabIndex = 17
        '
        'oi
        '
        Me.oi.AutoSize = True
        Me.oi.Location = New System.Drawing.Point(778, 17)
        Me.oi.Name = "oi"
        Me.oi.Size = New System.Drawing.Size(51, 20)
        Me.oi.TabIndex = 16
        Me.oi.Text = "inne"
        Me.oi.UseVisualStyleBackColor = True
        '
        'om
        '
        Me.om.AutoSize = True
        Me.om.Checked = True
        Me.om.Location = New System.Drawing.Point(702, 17)
        Me.om.Name = "om"
        Me.om.Size = New System.Drawing.Size(47, 20)
        Me.om.TabIndex = 15
        Me.om.TabStop = True
        Me.om.Text = "min"
        Me.om.UseVisualStyleBackColor = True
        '
        'opm
        '
        Me.opm.Location = New System.Drawing.Point(702, 38)
        Me.opm.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.opm.Name = "opm"
        Me.opm.Size = New System.Drawing.Size(59, 22)
        Me.opm.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(918, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 16)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Odjazd"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(604, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 16)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Przyjazd"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(254, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 16)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Stacja początkowa"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(427, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Stacja docelowa"
        '
        'pos
        '
        Me.pos.Location = New System.Drawing.Point(214, 38)
        Me.pos.Name = "pos"
        Me.pos.Size = New System.Drawing.Size(186, 22)
        Me.pos.TabIndex = 5
        '
        'cel
        '
        Me.cel.Location = New System.Drawing.Point(406, 36)
        Me.cel.Name = "cel"
        Me.cel.Size = New System.Drawing.Size(159, 22)
        Me.cel.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(134, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Numer"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(30, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Rodzaj"
        '
        'ur
        '
        Me.ur.FormattingEnabled = True
        Me.ur.Items.AddRange(New Object() {"", "R", "IR", "Os.", "Posp.", "Przysp.", "TLK", "IC", "Ex", "EIC", "EC", "EN", "EIP", "Dodatkowy", "Nadzwyczajny", "Kolonijny", "Turystyczny", "KD", "KS", "KW", "KM", "ŁKA", "KML", "SKM"})
        Me.ur.Location = New System.Drawing.Point(11, 38)
        Me.ur.Name = "ur"
        Me.ur.Size = New System.Drawing.Size(91, 24)
        Me.ur.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(1261, 405)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 20)
        Me.Label44.TabIndex = 149
        Me.Label44.Text = "10"
        '
        'pl10
        '
        Me.pl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl10.Location = New System.Drawing.Point(1166, 406)
        Me.pl10.Name = "pl10"
        Me.pl10.ReadOnly = True
        Me.pl10.Size = New System.Drawing.Size(23, 21)
        Me.pl10.TabIndex = 148
        '
        't10
        '
        Me.t10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t10.Location = New System.Drawing.Point(1104, 406)
        Me.t10.Name = "t10"
        Me.t10.ReadOnly = True
        Me.t10.Size = New System.Drawing.Size(23, 21)
        Me.t10.TabIndex = 147
        '
        'o10
        '
        Me.o10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o10.Location = New System.Drawing.Point(850, 406)
        Me.o10.Name = "o10"
        Me.o10.ReadOnly = True
        Me.o10.Size = New System.Drawing.Size(116, 21)
        Me.o10.TabIndex = 146
        '
        'om10
        '
        Me.om10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om10.Location = New System.Drawing.Point(1046, 406)
        Me.om10.Name = "om10"
        Me.om10.ReadOnly = True
        Me.om10.Size = New System.Drawing.Size(23, 21)
        Me.om10.TabIndex = 145
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(1029, 409)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 16)
        Me.Label45.TabIndex = 144
        Me.Label45.Text = ":"
        '
        'oh10
        '
        Me.oh10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh10.Location = New System.Drawing.Point(1004, 406)
        Me.oh10.Name = "oh10"
        Me.oh10.ReadOnly = True
        Me.oh10.Size = New System.Drawing.Size(23, 21)
        Me.oh10.TabIndex = 143
        '
        'pm10
        '
        Me.pm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm10.Location = New System.Drawing.Point(775, 406)
        Me.pm10.Name = "pm10"
        Me.pm10.ReadOnly = True
        Me.pm10.Size = New System.Drawing.Size(23, 21)
        Me.pm10.TabIndex = 142
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(762, 409)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 16)
        Me.Label46.TabIndex = 141
        Me.Label46.Text = ":"
        '
        'ph10
        '
        Me.ph10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph10.Location = New System.Drawing.Point(733, 406)
        Me.ph10.Name = "ph10"
        Me.ph10.ReadOnly = True
        Me.ph10.Size = New System.Drawing.Size(23, 21)
        Me.ph10.TabIndex = 140
        '
        'r10
        '
        Me.r10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r10.Location = New System.Drawing.Point(609, 406)
        Me.r10.Name = "r10"
        Me.r10.ReadOnly = True
        Me.r10.Size = New System.Drawing.Size(75, 21)
        Me.r10.TabIndex = 139
        '
        'v10
        '
        Me.v10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v10.Location = New System.Drawing.Point(84, 406)
        Me.v10.Name = "v10"
        Me.v10.ReadOnly = True
        Me.v10.Size = New System.Drawing.Size(270, 21)
        Me.v10.TabIndex = 138
        '
        'c10
        '
        Me.c10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c10.Location = New System.Drawing.Point(360, 406)
        Me.c10.Name = "c10"
        Me.c10.ReadOnly = True
        Me.c10.Size = New System.Drawing.Size(243, 21)
        Me.c10.TabIndex = 137
        '
        'n10
        '
        Me.n10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n10.Location = New System.Drawing.Point(8, 406)
        Me.n10.Name = "n10"
        Me.n10.ReadOnly = True
        Me.n10.Size = New System.Drawing.Size(70, 21)
        Me.n10.TabIndex = 136
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(1261, 364)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 20)
        Me.Label41.TabIndex = 135
        Me.Label41.Text = "9"
        '
        'pl9
        '
        Me.pl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl9.Location = New System.Drawing.Point(1166, 365)
        Me.pl9.Name = "pl9"
        Me.pl9.ReadOnly = True
        Me.pl9.Size = New System.Drawing.Size(23, 21)
        Me.pl9.TabIndex = 134
        '
        't9
        '
        Me.t9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t9.Location = New System.Drawing.Point(1104, 365)
        Me.t9.Name = "t9"
        Me.t9.ReadOnly = True
        Me.t9.Size = New System.Drawing.Size(23, 21)
        Me.t9.TabIndex = 133
        '
        'o9
        '
        Me.o9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o9.Location = New System.Drawing.Point(850, 365)
        Me.o9.Name = "o9"
        Me.o9.ReadOnly = True
        Me.o9.Size = New System.Drawing.Size(116, 21)
        Me.o9.TabIndex = 132
        '
        'om9
        '
        Me.om9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om9.Location = New System.Drawing.Point(1046, 365)
        Me.om9.Name = "om9"
        Me.om9.ReadOnly = True
        Me.om9.Size = New System.Drawing.Size(23, 21)
        Me.om9.TabIndex = 131
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(1029, 368)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 16)
        Me.Label42.TabIndex = 130
        Me.Label42.Text = ":"
        '
        'oh9
        '
        Me.oh9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh9.Location = New System.Drawing.Point(1004, 365)
        Me.oh9.Name = "oh9"
        Me.oh9.ReadOnly = True
        Me.oh9.Size = New System.Drawing.Size(23, 21)
        Me.oh9.TabIndex = 129
        '
        'pm9
        '
        Me.pm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm9.Location = New System.Drawing.Point(775, 365)
        Me.pm9.Name = "pm9"
        Me.pm9.ReadOnly = True
        Me.pm9.Size = New System.Drawing.Size(23, 21)
        Me.pm9.TabIndex = 128
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(762, 368)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 16)
        Me.Label43.TabIndex = 127
        Me.Label43.Text = ":"
        '
        'ph9
        '
        Me.ph9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph9.Location = New System.Drawing.Point(733, 365)
        Me.ph9.Name = "ph9"
        Me.ph9.ReadOnly = True
        Me.ph9.Size = New System.Drawing.Size(23, 21)
        Me.ph9.TabIndex = 126
        '
        'r9
        '
        Me.r9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r9.Location = New System.Drawing.Point(609, 365)
        Me.r9.Name = "r9"
        Me.r9.ReadOnly = True
        Me.r9.Size = New System.Drawing.Size(75, 21)
        Me.r9.TabIndex = 125
        '
        'v9
        '
        Me.v9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v9.Location = New System.Drawing.Point(84, 365)
        Me.v9.Name = "v9"
        Me.v9.ReadOnly = True
        Me.v9.Size = New System.Drawing.Size(270, 21)
        Me.v9.TabIndex = 124
        '
        'c9
        '
        Me.c9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c9.Location = New System.Drawing.Point(360, 365)
        Me.c9.Name = "c9"
        Me.c9.ReadOnly = True
        Me.c9.Size = New System.Drawing.Size(243, 21)
        Me.c9.TabIndex = 123
        '
        'n9
        '
        Me.n9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n9.Location = New System.Drawing.Point(8, 365)
        Me.n9.Name = "n9"
        Me.n9.ReadOnly = True
        Me.n9.Size = New System.Drawing.Size(70, 21)
        Me.n9.TabIndex = 122
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(1261, 324)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 20)
        Me.Label38.TabIndex = 121
        Me.Label38.Text = "8"
        '
        'pl8
        '
        Me.pl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl8.Location = New System.Drawing.Point(1166, 325)
        Me.pl8.Name = "pl8"
        Me.pl8.ReadOnly = True
        Me.pl8.Size = New System.Drawing.Size(23, 21)
        Me.pl8.TabIndex = 120
        '
        't8
        '
        Me.t8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t8.Location = New System.Drawing.Point(1104, 325)
        Me.t8.Name = "t8"
        Me.t8.ReadOnly = True
        Me.t8.Size = New System.Drawing.Size(23, 21)
        Me.t8.TabIndex = 119
        '
        'o8
        '
        Me.o8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o8.Location = New System.Drawing.Point(850, 325)
        Me.o8.Name = "o8"
        Me.o8.ReadOnly = True
        Me.o8.Size = New System.Drawing.Size(116, 21)
        Me.o8.TabIndex = 118
        '
        'om8
        '
        Me.om8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om8.Location = New System.Drawing.Point(1046, 325)
        Me.om8.Name = "om8"
        Me.om8.ReadOnly = True
        Me.om8.Size = New System.Drawing.Size(23, 21)
        Me.om8.TabIndex = 117
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(1029, 328)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 16)
        Me.Label39.TabIndex = 116
        Me.Label39.Text = ":"
        '
        'oh8
        '
        Me.oh8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh8.Location = New System.Drawing.Point(1004, 325)
        Me.oh8.Name = "oh8"
        Me.oh8.ReadOnly = True
        Me.oh8.Size = New System.Drawing.Size(23, 21)
        Me.oh8.TabIndex = 115
        '
        'pm8
        '
        Me.pm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm8.Location = New System.Drawing.Point(775, 325)
        Me.pm8.Name = "pm8"
        Me.pm8.ReadOnly = True
        Me.pm8.Size = New System.Drawing.Size(23, 21)
        Me.pm8.TabIndex = 114
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(762, 328)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(11, 16)
        Me.Label40.TabIndex = 113
        Me.Label40.Text = ":"
        '
        'ph8
        '
        Me.ph8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph8.Location = New System.Drawing.Point(733, 325)
        Me.ph8.Name = "ph8"
        Me.ph8.ReadOnly = True
        Me.ph8.Size = New System.Drawing.Size(23, 21)
        Me.ph8.TabIndex = 112
        '
        'r8
        '
        Me.r8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r8.Location = New System.Drawing.Point(609, 325)
        Me.r8.Name = "r8"
        Me.r8.ReadOnly = True
        Me.r8.Size = New System.Drawing.Size(75, 21)
        Me.r8.TabIndex = 111
        '
        'v8
        '
        Me.v8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v8.Location = New System.Drawing.Point(84, 325)
        Me.v8.Name = "v8"
        Me.v8.ReadOnly = True
        Me.v8.Size = New System.Drawing.Size(270, 21)
        Me.v8.TabIndex = 110
        '
        'c8
        '
        Me.c8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c8.Location = New System.Drawing.Point(360, 325)
        Me.c8.Name = "c8"
        Me.c8.ReadOnly = True
        Me.c8.Size = New System.Drawing.Size(243, 21)
        Me.c8.TabIndex = 109
        '
        'n8
        '
        Me.n8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n8.Location = New System.Drawing.Point(8, 325)
        Me.n8.Name = "n8"
        Me.n8.ReadOnly = True
        Me.n8.Size = New System.Drawing.Size(70, 21)
        Me.n8.TabIndex = 108
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(1261, 284)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 20)
        Me.Label35.TabIndex = 107
        Me.Label35.Text = "7"
        '
        'pl7
        '
        Me.pl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl7.Location = New System.Drawing.Point(1166, 285)
        Me.pl7.Name = "pl7"
        Me.pl7.ReadOnly = True
        Me.pl7.Size = New System.Drawing.Size(23, 21)
        Me.pl7.TabIndex = 106
        '
        't7
        '
        Me.t7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t7.Location = New System.Drawing.Point(1104, 285)
        Me.t7.Name = "t7"
        Me.t7.ReadOnly = True
        Me.t7.Size = New System.Drawing.Size(23, 21)
        Me.t7.TabIndex = 105
        '
        'o7
        '
        Me.o7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o7.Location = New System.Drawing.Point(850, 285)
        Me.o7.Name = "o7"
        Me.o7.ReadOnly = True
        Me.o7.Size = New System.Drawing.Size(116, 21)
        Me.o7.TabIndex = 104
        '
        'om7
        '
        Me.om7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om7.Location = New System.Drawing.Point(1046, 285)
        Me.om7.Name = "om7"
        Me.om7.ReadOnly = True
        Me.om7.Size = New System.Drawing.Size(23, 21)
        Me.om7.TabIndex = 103
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(1029, 288)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 16)
        Me.Label36.TabIndex = 102
        Me.Label36.Text = ":"
        '
        'oh7
        '
        Me.oh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh7.Location = New System.Drawing.Point(1004, 285)
        Me.oh7.Name = "oh7"
        Me.oh7.ReadOnly = True
        Me.oh7.Size = New System.Drawing.Size(23, 21)
        Me.oh7.TabIndex = 101
        '
        'pm7
        '
        Me.pm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm7.Location = New System.Drawing.Point(775, 285)
        Me.pm7.Name = "pm7"
        Me.pm7.ReadOnly = True
        Me.pm7.Size = New System.Drawing.Size(23, 21)
        Me.pm7.TabIndex = 100
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(762, 288)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 16)
        Me.Label37.TabIndex = 99
        Me.Label37.Text = ":"
        '
        'ph7
        '
        Me.ph7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph7.Location = New System.Drawing.Point(733, 285)
        Me.ph7.Name = "ph7"
        Me.ph7.ReadOnly = True
        Me.ph7.Size = New System.Drawing.Size(23, 21)
        Me.ph7.TabIndex = 98
        '
        'r7
        '
        Me.r7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r7.Location = New System.Drawing.Point(609, 285)
        Me.r7.Name = "r7"
        Me.r7.ReadOnly = True
        Me.r7.Size = New System.Drawing.Size(75, 21)
        Me.r7.TabIndex = 97
        '
        'v7
        '
        Me.v7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v7.Location = New System.Drawing.Point(84, 285)
        Me.v7.Name = "v7"
        Me.v7.ReadOnly = True
        Me.v7.Size = New System.Drawing.Size(270, 21)
        Me.v7.TabIndex = 96
        '
        'c7
        '
        Me.c7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c7.Location = New System.Drawing.Point(360, 285)
        Me.c7.Name = "c7"
        Me.c7.ReadOnly = True
        Me.c7.Size = New System.Drawing.Size(243, 21)
        Me.c7.TabIndex = 95
        '
        'n7
        '
        Me.n7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n7.Location = New System.Drawing.Point(8, 285)
        Me.n7.Name = "n7"
        Me.n7.ReadOnly = True
        Me.n7.Size = New System.Drawing.Size(70, 21)
        Me.n7.TabIndex = 94
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(1261, 245)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 20)
        Me.Label32.TabIndex = 93
        Me.Label32.Text = "6"
        '
        'pl6
        '
        Me.pl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl6.Location = New System.Drawing.Point(1166, 246)
        Me.pl6.Name = "pl6"
        Me.pl6.ReadOnly = True
        Me.pl6.Size = New System.Drawing.Size(23, 21)
        Me.pl6.TabIndex = 92
        '
        't6
        '
        Me.t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t6.Location = New System.Drawing.Point(1104, 246)
        Me.t6.Name = "t6"
        Me.t6.ReadOnly = True
        Me.t6.Size = New System.Drawing.Size(23, 21)
        Me.t6.TabIndex = 91
        '
        'o6
        '
        Me.o6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o6.Location = New System.Drawing.Point(850, 246)
        Me.o6.Name = "o6"
        Me.o6.ReadOnly = True
        Me.o6.Size = New System.Drawing.Size(116, 21)
        Me.o6.TabIndex = 90
        '
        'om6
        '
        Me.om6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om6.Location = New System.Drawing.Point(1046, 246)
        Me.om6.Name = "om6"
        Me.om6.ReadOnly = True
        Me.om6.Size = New System.Drawing.Size(23, 21)
        Me.om6.TabIndex = 89
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(1029, 249)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 16)
        Me.Label33.TabIndex = 88
        Me.Label33.Text = ":"
        '
        'oh6
        '
        Me.oh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh6.Location = New System.Drawing.Point(1004, 246)
        Me.oh6.Name = "oh6"
        Me.oh6.ReadOnly = True
        Me.oh6.Size = New System.Drawing.Size(23, 21)
        Me.oh6.TabIndex = 87
        '
        'pm6
        '
        Me.pm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm6.Location = New System.Drawing.Point(775, 246)
        Me.pm6.Name = "pm6"
        Me.pm6.ReadOnly = True
        Me.pm6.Size = New System.Drawing.Size(23, 21)
        Me.pm6.TabIndex = 86
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(762, 249)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 16)
        Me.Label34.TabIndex = 85
        Me.Label34.Text = ":"
        '
        'ph6
        '
        Me.ph6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph6.Location = New System.Drawing.Point(733, 246)
        Me.ph6.Name = "ph6"
        Me.ph6.ReadOnly = True
        Me.ph6.Size = New System.Drawing.Size(23, 21)
        Me.ph6.TabIndex = 84
        '
        'r6
        '
        Me.r6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r6.Location = New System.Drawing.Point(609, 246)
        Me.r6.Name = "r6"
        Me.r6.ReadOnly = True
        Me.r6.Size = New System.Drawing.Size(75, 21)
        Me.r6.TabIndex = 83
        '
        'v6
        '
        Me.v6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v6.Location = New System.Drawing.Point(84, 246)
        Me.v6.Name = "v6"
        Me.v6.ReadOnly = True
        Me.v6.Size = New System.Drawing.Size(270, 21)
        Me.v6.TabIndex = 82
        '
        'c6
        '
        Me.c6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c6.Location = New System.Drawing.Point(360, 246)
        Me.c6.Name = "c6"
        Me.c6.ReadOnly = True
        Me.c6.Size = New System.Drawing.Size(243, 21)
        Me.c6.TabIndex = 81
        '
        'n6
        '
        Me.n6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n6.Location = New System.Drawing.Point(8, 246)
        Me.n6.Name = "n6"
        Me.n6.ReadOnly = True
        Me.n6.Size = New System.Drawing.Size(70, 21)
        Me.n6.TabIndex = 80
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(1261, 206)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 20)
        Me.Label29.TabIndex = 79
        Me.Label29.Text = "5"
        '
        'pl5
        '
        Me.pl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl5.Location = New System.Drawing.Point(1166, 207)
        Me.pl5.Name = "pl5"
        Me.pl5.ReadOnly = True
        Me.pl5.Size = New System.Drawing.Size(23, 21)
        Me.pl5.TabIndex = 78
        '
        't5
        '
        Me.t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t5.Location = New System.Drawing.Point(1104, 207)
        Me.t5.Name = "t5"
        Me.t5.ReadOnly = True
        Me.t5.Size = New System.Drawing.Size(23, 21)
        Me.t5.TabIndex = 77
        '
        'o5
        '
        Me.o5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o5.Location = New System.Drawing.Point(850, 207)
        Me.o5.Name = "o5"
        Me.o5.ReadOnly = True
        Me.o5.Size = New System.Drawing.Size(116, 21)
        Me.o5.TabIndex = 76
        '
        'om5
        '
        Me.om5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om5.Location = New System.Drawing.Point(1046, 207)
        Me.om5.Name = "om5"
        Me.om5.ReadOnly = True
        Me.om5.Size = New System.Drawing.Size(23, 21)
        Me.om5.TabIndex = 75
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(1029, 210)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 16)
        Me.Label30.TabIndex = 74
        Me.Label30.Text = ":"
        '
        'oh5
        '
        Me.oh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh5.Location = New System.Drawing.Point(1004, 207)
        Me.oh5.Name = "oh5"
        Me.oh5.ReadOnly = True
        Me.oh5.Size = New System.Drawing.Size(23, 21)
        Me.oh5.TabIndex = 73
        '
        'pm5
        '
        Me.pm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm5.Location = New System.Drawing.Point(775, 207)
        Me.pm5.Name = "pm5"
        Me.pm5.ReadOnly = True
        Me.pm5.Size = New System.Drawing.Size(23, 21)
        Me.pm5.TabIndex = 72
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(762, 210)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(11, 16)
        Me.Label31.TabIndex = 71
        Me.Label31.Text = ":"
        '
        'ph5
        '
        Me.ph5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph5.Location = New System.Drawing.Point(733, 207)
        Me.ph5.Name = "ph5"
        Me.ph5.ReadOnly = True
        Me.ph5.Size = New System.Drawing.Size(23, 21)
        Me.ph5.TabIndex = 70
        '
        'r5
        '
        Me.r5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r5.Location = New System.Drawing.Point(609, 207)
        Me.r5.Name = "r5"
        Me.r5.ReadOnly = True
        Me.r5.Size = New System.Drawing.Size(75, 21)
        Me.r5.TabIndex = 69
        '
        'v5
        '
        Me.v5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v5.Location = New System.Drawing.Point(84, 207)
        Me.v5.Name = "v5"
        Me.v5.ReadOnly = True
        Me.v5.Size = New System.Drawing.Size(270, 21)
        Me.v5.TabIndex = 68
        '
        'c5
        '
        Me.c5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c5.Location = New System.Drawing.Point(360, 207)
        Me.c5.Name = "c5"
        Me.c5.ReadOnly = True
        Me.c5.Size = New System.Drawing.Size(243, 21)
        Me.c5.TabIndex = 67
        '
        'n5
        '
        Me.n5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n5.Location = New System.Drawing.Point(8, 207)
        Me.n5.Name = "n5"
        Me.n5.ReadOnly = True
        Me.n5.Size = New System.Drawing.Size(70, 21)
        Me.n5.TabIndex = 66
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(1261, 163)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 20)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "4"
        '
        'pl4
        '
        Me.pl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl4.Location = New System.Drawing.Point(1166, 164)
        Me.pl4.Name = "pl4"
        Me.pl4.ReadOnly = True
        Me.pl4.Size = New System.Drawing.Size(23, 21)
        Me.pl4.TabIndex = 64
        '
        't4
        '
        Me.t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t4.Location = New System.Drawing.Point(1104, 164)
        Me.t4.Name = "t4"
        Me.t4.ReadOnly = True
        Me.t4.Size = New System.Drawing.Size(23, 21)
        Me.t4.TabIndex = 63
        '
        'o4
        '
        Me.o4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o4.Location = New System.Drawing.Point(850, 164)
        Me.o4.Name = "o4"
        Me.o4.ReadOnly = True
        Me.o4.Size = New System.Drawing.Size(116, 21)
        Me.o4.TabIndex = 62
        '
        'om4
        '
        Me.om4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om4.Location = New System.Drawing.Point(1046, 164)
        Me.om4.Name = "om4"
        Me.om4.ReadOnly = True
        Me.om4.Size = New System.Drawing.Size(23, 21)
        Me.om4.TabIndex = 61
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(1029, 167)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 16)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = ":"
        '
        'oh4
        '
        Me.oh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh4.Location = New System.Drawing.Point(1004, 164)
        Me.oh4.Name = "oh4"
        Me.oh4.ReadOnly = True
        Me.oh4.Size = New System.Drawing.Size(23, 21)
        Me.oh4.TabIndex = 59
        '
        'pm4
        '
        Me.pm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm4.Location = New System.Drawing.Point(775, 164)
        Me.pm4.Name = "pm4"
        Me.pm4.ReadOnly = True
        Me.pm4.Size = New System.Drawing.Size(23, 21)
        Me.pm4.TabIndex = 58
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(762, 167)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 16)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = ":"
        '
        'ph4
        '
        Me.ph4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph4.Location = New System.Drawing.Point(733, 164)
        Me.ph4.Name = "ph4"
        Me.ph4.ReadOnly = True
        Me.ph4.Size = New System.Drawing.Size(23, 21)
        Me.ph4.TabIndex = 56
        '
        'r4
        '
        Me.r4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r4.Location = New System.Drawing.Point(609, 164)
        Me.r4.Name = "r4"
        Me.r4.ReadOnly = True
        Me.r4.Size = New System.Drawing.Size(75, 21)
        Me.r4.TabIndex = 55
        '
        'v4
        '
        Me.v4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v4.Location = New System.Drawing.Point(84, 164)
        Me.v4.Name = "v4"
        Me.v4.ReadOnly = True
        Me.v4.Size = New System.Drawing.Size(270, 21)
        Me.v4.TabIndex = 54
        '
        'c4
        '
        Me.c4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c4.Location = New System.Drawing.Point(360, 164)
        Me.c4.Name = "c4"
        Me.c4.ReadOnly = True
        Me.c4.Size = New System.Drawing.Size(243, 21)
        Me.c4.TabIndex = 53
        '
        'n4
        '
        Me.n4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n4.Location = New System.Drawing.Point(8, 164)
        Me.n4.Name = "n4"
        Me.n4.ReadOnly = True
        Me.n4.Size = New System.Drawing.Size(70, 21)
        Me.n4.TabIndex = 52
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(1261, 126)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 20)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "3"
        '
        'pl3
        '
        Me.pl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl3.Location = New System.Drawing.Point(1166, 127)
        Me.pl3.Name = "pl3"
        Me.pl3.ReadOnly = True
        Me.pl3.Size = New System.Drawing.Size(23, 21)
        Me.pl3.TabIndex = 50
        '
        't3
        '
        Me.t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t3.Location = New System.Drawing.Point(1104, 127)
        Me.t3.Name = "t3"
        Me.t3.ReadOnly = True
        Me.t3.Size = New System.Drawing.Size(23, 21)
        Me.t3.TabIndex = 49
        '
        'o3
        '
        Me.o3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o3.Location = New System.Drawing.Point(850, 127)
        Me.o3.Name = "o3"
        Me.o3.ReadOnly = True
        Me.o3.Size = New System.Drawing.Size(116, 21)
        Me.o3.TabIndex = 48
        '
        'om3
        '
        Me.om3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om3.Location = New System.Drawing.Point(1046, 127)
        Me.om3.Name = "om3"
        Me.om3.ReadOnly = True
        Me.om3.Size = New System.Drawing.Size(23, 21)
        Me.om3.TabIndex = 47
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(1029, 130)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(11, 16)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = ":"
        '
        'oh3
        '
        Me.oh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh3.Location = New System.Drawing.Point(1004, 127)
        Me.oh3.Name = "oh3"
        Me.oh3.ReadOnly = True
        Me.oh3.Size = New System.Drawing.Size(23, 21)
        Me.oh3.TabIndex = 45
        '
        'pm3
        '
        Me.pm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm3.Location = New System.Drawing.Point(775, 127)
        Me.pm3.Name = "pm3"
        Me.pm3.ReadOnly = True
        Me.pm3.Size = New System.Drawing.Size(23, 21)
        Me.pm3.TabIndex = 44
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(762, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 16)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = ":"
        '
        'ph3
        '
        Me.ph3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph3.Location = New System.Drawing.Point(733, 127)
        Me.ph3.Name = "ph3"
        Me.ph3.ReadOnly = True
        Me.ph3.Size = New System.Drawing.Size(23, 21)
        Me.ph3.TabIndex = 42
        '
        'r3
        '
        Me.r3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r3.Location = New System.Drawing.Point(609, 127)
        Me.r3.Name = "r3"
        Me.r3.ReadOnly = True
        Me.r3.Size = New System.Drawing.Size(75, 21)
        Me.r3.TabIndex = 41
        '
        'v3
        '
        Me.v3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v3.Location = New System.Drawing.Point(84, 127)
        Me.v3.Name = "v3"
        Me.v3.ReadOnly = True
        Me.v3.Size = New System.Drawing.Size(270, 21)
        Me.v3.TabIndex = 40
        '
        'c3
        '
        Me.c3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c3.Location = New System.Drawing.Point(360, 127)
        Me.c3.Name = "c3"
        Me.c3.ReadOnly = True
        Me.c3.Size = New System.Drawing.Size(243, 21)
        Me.c3.TabIndex = 39
        '
        'n3
        '
        Me.n3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n3.Location = New System.Drawing.Point(8, 127)
        Me.n3.Name = "n3"
        Me.n3.ReadOnly = True
        Me.n3.Size = New System.Drawing.Size(70, 21)
        Me.n3.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(1261, 87)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 20)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "2"
        '
        'pl2
        '
        Me.pl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl2.Location = New System.Drawing.Point(1166, 88)
        Me.pl2.Name = "pl2"
        Me.pl2.ReadOnly = True
        Me.pl2.Size = New System.Drawing.Size(23, 21)
        Me.pl2.TabIndex = 36
        '
        't2
        '
        Me.t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t2.Location = New System.Drawing.Point(1104, 88)
        Me.t2.Name = "t2"
        Me.t2.ReadOnly = True
        Me.t2.Size = New System.Drawing.Size(23, 21)
        Me.t2.TabIndex = 35
        '
        'o2
        '
        Me.o2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o2.Location = New System.Drawing.Point(850, 88)
        Me.o2.Name = "o2"
        Me.o2.ReadOnly = True
        Me.o2.Size = New System.Drawing.Size(116, 21)
        Me.o2.TabIndex = 34
        '
        'om2
        '
        Me.om2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om2.Location = New System.Drawing.Point(1046, 88)
        Me.om2.Name = "om2"
        Me.om2.ReadOnly = True
        Me.om2.Size = New System.Drawing.Size(23, 21)
        Me.om2.TabIndex = 33
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(1029, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 16)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = ":"
        '
        'oh2
        '
        Me.oh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh2.Location = New System.Drawing.Point(1004, 88)
        Me.oh2.Name = "oh2"
        Me.oh2.ReadOnly = True
        Me.oh2.Size = New System.Drawing.Size(23, 21)
        Me.oh2.TabIndex = 31
        '
        'pm2
        '
        Me.pm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm2.Location = New System.Drawing.Point(775, 88)
        Me.pm2.Name = "pm2"
        Me.pm2.ReadOnly = True
        Me.pm2.Size = New System.Drawing.Size(23, 21)
        Me.pm2.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(762, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 16)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = ":"
        '
        'ph2
        '
        Me.ph2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph2.Location = New System.Drawing.Point(733, 88)
        Me.ph2.Name = "ph2"
        Me.ph2.ReadOnly = True
        Me.ph2.Size = New System.Drawing.Size(23, 21)
        Me.ph2.TabIndex = 28
        '
        'r2
        '
        Me.r2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r2.Location = New System.Drawing.Point(609, 88)
        Me.r2.Name = "r2"
        Me.r2.ReadOnly = True
        Me.r2.Size = New System.Drawing.Size(75, 21)
        Me.r2.TabIndex = 27
        '
        'v2
        '
        Me.v2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v2.Location = New System.Drawing.Point(84, 88)
        Me.v2.Name = "v2"
        Me.v2.ReadOnly = True
        Me.v2.Size = New System.Drawing.Size(270, 21)
        Me.v2.TabIndex = 26
        '
        'c2
        '
        Me.c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c2.Location = New System.Drawing.Point(360, 88)
        Me.c2.Name = "c2"
        Me.c2.ReadOnly = True
        Me.c2.Size = New System.Drawing.Size(243, 21)
        Me.c2.TabIndex = 25
        '
        'n2
        '
        Me.n2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n2.Location = New System.Drawing.Point(8, 88)
        Me.n2.Name = "n2"
        Me.n2.ReadOnly = True
        Me.n2.Size = New System.Drawing.Size(70, 21)
        Me.n2.TabIndex = 24
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(1261, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 20)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "1"
        '
        'pl1
        '
        Me.pl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pl1.Location = New System.Drawing.Point(1166, 46)
        Me.pl1.Name = "pl1"
        Me.pl1.ReadOnly = True
        Me.pl1.Size = New System.Drawing.Size(23, 21)
        Me.pl1.TabIndex = 22
        '
        't1
        '
        Me.t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.t1.Location = New System.Drawing.Point(1104, 46)
        Me.t1.Name = "t1"
        Me.t1.ReadOnly = True
        Me.t1.Size = New System.Drawing.Size(23, 21)
        Me.t1.TabIndex = 21
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(1230, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 25)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Pozycja"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(1149, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 25)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Peron"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(1099, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 25)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Tor"
        '
        'o1
        '
        Me.o1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.o1.Location = New System.Drawing.Point(850, 46)
        Me.o1.Name = "o1"
        Me.o1.ReadOnly = True
        Me.o1.Size = New System.Drawing.Size(116, 21)
        Me.o1.TabIndex = 17
        '
        'om1
        '
        Me.om1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.om1.Location = New System.Drawing.Point(1046, 46)
        Me.om1.Name = "om1"
        Me.om1.ReadOnly = True
        Me.om1.Size = New System.Drawing.Size(23, 21)
        Me.om1.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(1029, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = ":"
        '
        'oh1
        '
        Me.oh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.oh1.Location = New System.Drawing.Point(1004, 46)
        Me.oh1.Name = "oh1"
        Me.oh1.ReadOnly = True
        Me.oh1.Size = New System.Drawing.Size(23, 21)
        Me.oh1.TabIndex = 14
        '
        'pm1
        '
        Me.pm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pm1.Location = New System.Drawing.Point(775, 46)
        Me.pm1.Name = "pm1"
        Me.pm1.ReadOnly = True
        Me.pm1.Size = New System.Drawing.Size(23, 21)
        Me.pm1.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(762, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 16)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = ":"
        '
        'ph1
        '
        Me.ph1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ph1.Location = New System.Drawing.Point(733, 46)
        Me.ph1.Name = "ph1"
        Me.ph1.ReadOnly = True
        Me.ph1.Size = New System.Drawing.Size(23, 21)
        Me.ph1.TabIndex = 11
        '
        'r1
        '
        Me.r1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.r1.Location = New System.Drawing.Point(609, 46)
        Me.r1.Name = "r1"
        Me.r1.ReadOnly = True
        Me.r1.Size = New System.Drawing.Size(75, 21)
        Me.r1.TabIndex = 10
        '
        'v1
        '
        Me.v1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.v1.Location = New System.Drawing.Point(84, 46)
        Me.v1.Name = "v1"
        Me.v1.ReadOnly = True
        Me.v1.Size = New System.Drawing.Size(270, 21)
        Me.v1.TabIndex = 9
        '
        'n1
        '
        Me.n1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.n1.Location = New System.Drawing.Point(8, 46)
        Me.n1.Name = "n1"
        Me.n1.ReadOnly = True
        Me.n1.Size = New System.Drawing.Size(70, 21)
        Me.n1.TabIndex = 7
        '
        'c1
        '
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.c1.Location = New System.Drawing.Point(360, 46)
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.Size = New System.Drawing.Size(243, 21)
        Me.c1.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(999, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 25)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Odjazd"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(845, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 25)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Opóźnienie"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(719, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Przyjazd"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(605, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Rodzaj"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(124, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Stacja początkowa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(399, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Stacja docelowa"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Numer"
        '
        'mgf
        '
        Me.mgf.Controls.Add(Me.Panel3)
        Me.mgf.Controls.Add(Me.TabControl2)
        Me.mgf.Location = New System.Drawing.Point(4, 22)
        Me.mgf.Name = "mgf"
        Me.mgf.Padding = New System.Windows.Forms.Padding(3)
        Me.mgf.Size = New System.Drawing.Size(1336, 583)
        Me.mgf.TabIndex = 1
        Me.mgf.Text = "Zapowiedzi pociągów"
        Me.mgf.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Blue
        Me.Panel3.Controls.Add(Me.time2)
        Me.Panel3.Location = New System.Drawing.Point(1013, 503)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(320, 74)
        Me.Panel3.TabIndex = 153
        '
        'time2
        '
        Me.time2.AutoSize = True
        Me.time2.BackColor = System.Drawing.Color.Blue
        Me.time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.time2.ForeColor = System.Drawing.Color.White
        Me.time2.Location = New System.Drawing.Point(14, -3)
        Me.time2.Name = "time2"
        Me.time2.Size = New System.Drawing.Size(292, 73)
        Me.time2.TabIndex = 0
        Me.time2.Text = "00:00:00"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Location = New System.Drawing.Point(8, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1308, 491)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.przew)
        Me.TabPage2.Controls.Add(Me.g_r)
        Me.TabPage2.Controls.Add(Me.gen_zapow)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.g_name)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Controls.Add(Me.g_pe)
        Me.TabPage2.Controls.Add(Me.g_t)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.g_sp)
        Me.TabPage2.Controls.Add(Me.g_om)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.g_oh)
        Me.TabPage2.Controls.Add(Me.g_pm)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.g_ph)
        Me.TabPage2.Controls.Add(Me.g_p)
        Me.TabPage2.Controls.Add(Me.g_n)
        Me.TabPage2.Controls.Add(Me.g_cel)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1300, 465)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Generator zapowiedzi"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label54.Location = New System.Drawing.Point(971, 88)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(159, 25)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "Nazwa pociągu"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(693, 88)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(212, 25)
        Me.Label50.TabIndex = 53
        Me.Label50.Text = "Pełna nazwa rodzaju"
        '
        'przew
        '
        Me.przew.Enabled = False
        Me.przew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.przew.Location = New System.Drawing.Point(675, 115)
        Me.przew.Name = "przew"
        Me.przew.ReadOnly = True
        Me.przew.Size = New System.Drawing.Size(243, 21)
        Me.przew.TabIndex = 52
        '
        'g_r
        '
        Me.g_r.Enabled = False
        Me.g_r.FormattingEnabled = True
        Me.g_r.Items.AddRange(New Object() {"", "R", "IR", "Os.", "Posp.", "Przysp.", "TLK", "IC", "Ex", "EIC", "EC", "EN", "EIP", "Dodatkowy", "Nadzwyczajny", "Kolonijny", "Turystyczny", "KD", "KS", "KW", "KM", "ŁKA", "KML", "SKM"})
        Me.g_r.Location = New System.Drawing.Point(752, 43)
        Me.g_r.Name = "g_r"
        Me.g_r.Size = New System.Drawing.Size(83, 21)
        Me.g_r.TabIndex = 51
        '
        'gen_zapow
        '
        Me.gen_zapow.Controls.Add(Me.gtab1)
        Me.gen_zapow.Controls.Add(Me.TabPage4)
        Me.gen_zapow.Location = New System.Drawing.Point(10, 184)
        Me.gen_zapow.Name = "gen_zapow"
        Me.gen_zapow.SelectedIndex = 0
        Me.gen_zapow.Size = New System.Drawing.Size(1284, 275)
        Me.gen_zapow.TabIndex = 49
        '
        'gtab1
        '
        Me.gtab1.Controls.Add(Me.GroupBox12)
        Me.gtab1.Controls.Add(Me.g_clr_op)
        Me.gtab1.Controls.Add(Me.g_gen_op)
        Me.gtab1.Controls.Add(Me.GroupBox11)
        Me.gtab1.Controls.Add(Me.GroupBox10)
        Me.gtab1.Controls.Add(Me.GroupBox9)
        Me.gtab1.Location = New System.Drawing.Point(4, 22)
        Me.gtab1.Name = "gtab1"
        Me.gtab1.Padding = New System.Windows.Forms.Padding(3)
        Me.gtab1.Size = New System.Drawing.Size(1276, 249)
        Me.gtab1.TabIndex = 0
        Me.gtab1.Text = "Odjazdy, przyjazdy"
        Me.gtab1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.g_op)
        Me.GroupBox12.Location = New System.Drawing.Point(744, 14)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(526, 199)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Zapowiedź"
        '
        'g_op
        '
        Me.g_op.AutoWordSelection = True
        Me.g_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_op.Location = New System.Drawing.Point(6, 19)
        Me.g_op.Name = "g_op"
        Me.g_op.ReadOnly = True
        Me.g_op.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.g_op.Size = New System.Drawing.Size(514, 174)
        Me.g_op.TabIndex = 0
        Me.g_op.Text = ""
        '
        'g_clr_op
        '
        Me.g_clr_op.Location = New System.Drawing.Point(884, 220)
        Me.g_clr_op.Name = "g_clr_op"
        Me.g_clr_op.Size = New System.Drawing.Size(134, 23)
        Me.g_clr_op.TabIndex = 4
        Me.g_clr_op.Text = "Wyczyść zapowiedź"
        Me.g_clr_op.UseVisualStyleBackColor = True
        '
        'g_gen_op
        '
        Me.g_gen_op.Location = New System.Drawing.Point(744, 220)
        Me.g_gen_op.Name = "g_gen_op"
        Me.g_gen_op.Size = New System.Drawing.Size(134, 23)
        Me.g_gen_op.TabIndex = 3
        Me.g_gen_op.Text = "Generuj zapowiedź"
        Me.g_gen_op.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.g_wagnum)
        Me.GroupBox11.Controls.Add(Me.g_wagsyp)
        Me.GroupBox11.Controls.Add(Me.g_waglez)
        Me.GroupBox11.Controls.Add(Me.g_wagrest)
        Me.GroupBox11.Controls.Add(Me.g_wagon2k)
        Me.GroupBox11.Controls.Add(Me.g_wag1k)
        Me.GroupBox11.Controls.Add(Me.Label82)
        Me.GroupBox11.Controls.Add(Me.Label81)
        Me.GroupBox11.Controls.Add(Me.Label80)
        Me.GroupBox11.Controls.Add(Me.Label79)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Enabled = False
        Me.GroupBox11.Location = New System.Drawing.Point(300, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(418, 237)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Numery wagonów"
        '
        'g_wagnum
        '
        Me.g_wagnum.AutoSize = True
        Me.g_wagnum.Location = New System.Drawing.Point(6, 213)
        Me.g_wagnum.Name = "g_wagnum"
        Me.g_wagnum.Size = New System.Drawing.Size(154, 17)
        Me.g_wagnum.TabIndex = 10
        Me.g_wagnum.Text = "Uwzględnij przy zapowiedzi"
        Me.g_wagnum.UseVisualStyleBackColor = True
        '
        'g_wagsyp
        '
        Me.g_wagsyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_wagsyp.Location = New System.Drawing.Point(239, 188)
        Me.g_wagsyp.Name = "g_wagsyp"
        Me.g_wagsyp.Size = New System.Drawing.Size(173, 22)
        Me.g_wagsyp.TabIndex = 9
        '
        'g_waglez
        '
        Me.g_waglez.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_waglez.Location = New System.Drawing.Point(239, 145)
        Me.g_waglez.Name = "g_waglez"
        Me.g_waglez.Size = New System.Drawing.Size(173, 22)
        Me.g_waglez.TabIndex = 8
        '
        'g_wagrest
        '
        Me.g_wagrest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_wagrest.Location = New System.Drawing.Point(239, 103)
        Me.g_wagrest.Name = "g_wagrest"
        Me.g_wagrest.Size = New System.Drawing.Size(173, 22)
        Me.g_wagrest.TabIndex = 7
        '
        'g_wagon2k
        '
        Me.g_wagon2k.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_wagon2k.Location = New System.Drawing.Point(239, 64)
        Me.g_wagon2k.Name = "g_wagon2k"
        Me.g_wagon2k.Size = New System.Drawing.Size(173, 22)
        Me.g_wagon2k.TabIndex = 6
        '
        'g_wag1k
        '
        Me.g_wag1k.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_wag1k.Location = New System.Drawing.Point(239, 15)
        Me.g_wag1k.Name = "g_wag1k"
        Me.g_wag1k.Size = New System.Drawing.Size(173, 22)
        Me.g_wag1k.TabIndex = 5
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 191)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(116, 16)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "Wagony sypialne:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 148)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(60, 16)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "Kuszetki:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 106)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(138, 16)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Wagon restauracyjny:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(6, 67)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(110, 16)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Wagony 2. klasy:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.Location = New System.Drawing.Point(6, 22)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(110, 16)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Wagony 1. klasy:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.g_wzpn)
        Me.GroupBox10.Controls.Add(Me.g_nzs)
        Me.GroupBox10.Controls.Add(Me.g_rez)
        Me.GroupBox10.Controls.Add(Me.g_wzp)
        Me.GroupBox10.Controls.Add(Me.g_pkw)
        Me.GroupBox10.Controls.Add(Me.g_pk)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 131)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(288, 112)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Dodatkowe"
        '
        'g_wzpn
        '
        Me.g_wzpn.Location = New System.Drawing.Point(143, 40)
        Me.g_wzpn.Name = "g_wzpn"
        Me.g_wzpn.Size = New System.Drawing.Size(82, 20)
        Me.g_wzpn.TabIndex = 5
        '
        'g_nzs
        '
        Me.g_nzs.AutoSize = True
        Me.g_nzs.Location = New System.Drawing.Point(6, 88)
        Me.g_nzs.Name = "g_nzs"
        Me.g_nzs.Size = New System.Drawing.Size(222, 17)
        Me.g_nzs.TabIndex = 4
        Me.g_nzs.Text = "Nie zatrzymuje się na wszystkich stacjach"
        Me.g_nzs.UseVisualStyleBackColor = True
        '
        'g_rez
        '
        Me.g_rez.AutoSize = True
        Me.g_rez.Location = New System.Drawing.Point(6, 65)
        Me.g_rez.Name = "g_rez"
        Me.g_rez.Size = New System.Drawing.Size(179, 17)
        Me.g_rez.TabIndex = 3
        Me.g_rez.Text = "Obowiązkowa rezerwacja miejsc"
        Me.g_rez.UseVisualStyleBackColor = True
        '
        'g_wzp
        '
        Me.g_wzp.AutoSize = True
        Me.g_wzp.Location = New System.Drawing.Point(6, 42)
        Me.g_wzp.Name = "g_wzp"
        Me.g_wzp.Size = New System.Drawing.Size(139, 17)
        Me.g_wzp.TabIndex = 2
        Me.g_wzp.Text = "Wagony poza peronem:"
        Me.g_wzp.UseVisualStyleBackColor = True
        '
        'g_pkw
        '
        Me.g_pkw.Location = New System.Drawing.Point(189, 17)
        Me.g_pkw.Name = "g_pkw"
        Me.g_pkw.Size = New System.Drawing.Size(65, 20)
        Me.g_pkw.TabIndex = 1
        '
        'g_pk
        '
        Me.g_pk.AutoSize = True
        Me.g_pk.Location = New System.Drawing.Point(6, 19)
        Me.g_pk.Name = "g_pk"
        Me.g_pk.Size = New System.Drawing.Size(177, 17)
        Me.g_pk.TabIndex = 0
        Me.g_pk.Text = "Przesyłki konduktorskie wagon:"
        Me.g_pk.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.g_end)
        Me.GroupBox9.Controls.Add(Me.g_rdy)
        Me.GroupBox9.Controls.Add(Me.g_stop)
        Me.GroupBox9.Controls.Add(Me.g_wyj)
        Me.GroupBox9.Controls.Add(Me.g_prz)
        Me.GroupBox9.Controls.Add(Me.g_odj)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(288, 119)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Informacje o pociągu"
        '
        'g_end
        '
        Me.g_end.AutoSize = True
        Me.g_end.Location = New System.Drawing.Point(99, 44)
        Me.g_end.Name = "g_end"
        Me.g_end.Size = New System.Drawing.Size(84, 17)
        Me.g_end.TabIndex = 7
        Me.g_end.Text = "Kończy bieg"
        Me.g_end.UseVisualStyleBackColor = True
        '
        'g_rdy
        '
        Me.g_rdy.AutoSize = True
        Me.g_rdy.Location = New System.Drawing.Point(96, 90)
        Me.g_rdy.Name = "g_rdy"
        Me.g_rdy.Size = New System.Drawing.Size(116, 17)
        Me.g_rdy.TabIndex = 6
        Me.g_rdy.TabStop = True
        Me.g_rdy.Text = "Gotowy do odjazdu"
        Me.g_rdy.UseVisualStyleBackColor = True
        '
        'g_stop
        '
        Me.g_stop.AutoSize = True
        Me.g_stop.Location = New System.Drawing.Point(6, 90)
        Me.g_stop.Name = "g_stop"
        Me.g_stop.Size = New System.Drawing.Size(58, 17)
        Me.g_stop.TabIndex = 5
        Me.g_stop.TabStop = True
        Me.g_stop.Text = "Stoi na"
        Me.g_stop.UseVisualStyleBackColor = True
        '
        'g_wyj
        '
        Me.g_wyj.AutoSize = True
        Me.g_wyj.Location = New System.Drawing.Point(99, 67)
        Me.g_wyj.Name = "g_wyj"
        Me.g_wyj.Size = New System.Drawing.Size(141, 17)
        Me.g_wyj.TabIndex = 4
        Me.g_wyj.Text = "Wyjątkowo na tor/peron"
        Me.g_wyj.UseVisualStyleBackColor = True
        '
        'g_prz
        '
        Me.g_prz.AutoSize = True
        Me.g_prz.Location = New System.Drawing.Point(6, 67)
        Me.g_prz.Name = "g_prz"
        Me.g_prz.Size = New System.Drawing.Size(87, 17)
        Me.g_prz.TabIndex = 1
        Me.g_prz.TabStop = True
        Me.g_prz.Text = "Przyjedzie na"
        Me.g_prz.UseVisualStyleBackColor = True
        '
        'g_odj
        '
        Me.g_odj.AutoSize = True
        Me.g_odj.Location = New System.Drawing.Point(6, 44)
        Me.g_odj.Name = "g_odj"
        Me.g_odj.Size = New System.Drawing.Size(74, 17)
        Me.g_odj.TabIndex = 0
        Me.g_odj.TabStop = True
        Me.g_odj.Text = "Odjedzie z"
        Me.g_odj.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.g_op_clr)
        Me.TabPage4.Controls.Add(Me.g_op_gen)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1276, 249)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Opóźnienia"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.g_pomin_rd)
        Me.GroupBox6.Controls.Add(Me.g_in_wiad)
        Me.GroupBox6.Controls.Add(Me.g_inn)
        Me.GroupBox6.Controls.Add(Me.g_icb)
        Me.GroupBox6.Controls.Add(Me.g_irb)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.g_bus_st)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Location = New System.Drawing.Point(297, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(447, 146)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Komunikacja zastępcza"
        '
        'g_pomin_rd
        '
        Me.g_pomin_rd.AutoSize = True
        Me.g_pomin_rd.Location = New System.Drawing.Point(5, 117)
        Me.g_pomin_rd.Name = "g_pomin_rd"
        Me.g_pomin_rd.Size = New System.Drawing.Size(85, 17)
        Me.g_pomin_rd.TabIndex = 7
        Me.g_pomin_rd.TabStop = True
        Me.g_pomin_rd.Text = "Pomiń rodzaj"
        Me.g_pomin_rd.UseVisualStyleBackColor = True
        '
        'g_in_wiad
        '
        Me.g_in_wiad.Location = New System.Drawing.Point(241, 93)
        Me.g_in_wiad.Name = "g_in_wiad"
        Me.g_in_wiad.Size = New System.Drawing.Size(200, 20)
        Me.g_in_wiad.TabIndex = 6
        '
        'g_inn
        '
        Me.g_inn.AutoSize = True
        Me.g_inn.Location = New System.Drawing.Point(190, 94)
        Me.g_inn.Name = "g_inn"
        Me.g_inn.Size = New System.Drawing.Size(45, 17)
        Me.g_inn.TabIndex = 5
        Me.g_inn.TabStop = True
        Me.g_inn.Text = "Inny"
        Me.g_inn.UseVisualStyleBackColor = True
        '
        'g_icb
        '
        Me.g_icb.AutoSize = True
        Me.g_icb.Location = New System.Drawing.Point(101, 94)
        Me.g_icb.Name = "g_icb"
        Me.g_icb.Size = New System.Drawing.Size(83, 17)
        Me.g_icb.TabIndex = 4
        Me.g_icb.TabStop = True
        Me.g_icb.Text = "Intercity Bus"
        Me.g_icb.UseVisualStyleBackColor = True
        '
        'g_irb
        '
        Me.g_irb.AutoSize = True
        Me.g_irb.Location = New System.Drawing.Point(5, 94)
        Me.g_irb.Name = "g_irb"
        Me.g_irb.Size = New System.Drawing.Size(90, 17)
        Me.g_irb.TabIndex = 3
        Me.g_irb.TabStop = True
        Me.g_irb.Text = "Interregio Bus"
        Me.g_irb.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 78)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 13)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Rodzaj autobusu:"
        '
        'g_bus_st
        '
        Me.g_bus_st.Location = New System.Drawing.Point(110, 21)
        Me.g_bus_st.Name = "g_bus_st"
        Me.g_bus_st.Size = New System.Drawing.Size(331, 48)
        Me.g_bus_st.TabIndex = 1
        Me.g_bus_st.Text = ""
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 19)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(98, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Odjazd autobusu z:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.g_op_zm)
        Me.GroupBox5.Controls.Add(Me.g_op_zw)
        Me.GroupBox5.Controls.Add(Me.g_op_op)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 61)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(288, 91)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Informacje o opóźnieniu"
        '
        'g_op_zm
        '
        Me.g_op_zm.AutoSize = True
        Me.g_op_zm.Location = New System.Drawing.Point(2, 65)
        Me.g_op_zm.Name = "g_op_zm"
        Me.g_op_zm.Size = New System.Drawing.Size(129, 17)
        Me.g_op_zm.TabIndex = 2
        Me.g_op_zm.TabStop = True
        Me.g_op_zm.Text = "Zmniejszył opóźnienie"
        Me.g_op_zm.UseVisualStyleBackColor = True
        '
        'g_op_zw
        '
        Me.g_op_zw.AutoSize = True
        Me.g_op_zw.Location = New System.Drawing.Point(3, 42)
        Me.g_op_zw.Name = "g_op_zw"
        Me.g_op_zw.Size = New System.Drawing.Size(127, 17)
        Me.g_op_zw.TabIndex = 1
        Me.g_op_zw.TabStop = True
        Me.g_op_zw.Text = "Zwiększył opóźnienie"
        Me.g_op_zw.UseVisualStyleBackColor = True
        '
        'g_op_op
        '
        Me.g_op_op.AutoSize = True
        Me.g_op_op.Location = New System.Drawing.Point(3, 19)
        Me.g_op_op.Name = "g_op_op"
        Me.g_op_op.Size = New System.Drawing.Size(200, 17)
        Me.g_op_op.TabIndex = 0
        Me.g_op_op.TabStop = True
        Me.g_op_op.Text = "Jest opóźniony/odwołany/kom. zast."
        Me.g_op_op.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.g_op_prz)
        Me.GroupBox4.Controls.Add(Me.g_op_odj)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 49)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Informacje o pociągu"
        '
        'g_op_prz
        '
        Me.g_op_prz.AutoSize = True
        Me.g_op_prz.Location = New System.Drawing.Point(36, 26)
        Me.g_op_prz.Name = "g_op_prz"
        Me.g_op_prz.Size = New System.Drawing.Size(75, 17)
        Me.g_op_prz.TabIndex = 1
        Me.g_op_prz.TabStop = True
        Me.g_op_prz.Text = "Przyjeżdża"
        Me.g_op_prz.UseVisualStyleBackColor = True
        '
        'g_op_odj
        '
        Me.g_op_odj.AutoSize = True
        Me.g_op_odj.Location = New System.Drawing.Point(117, 26)
        Me.g_op_odj.Name = "g_op_odj"
        Me.g_op_odj.Size = New System.Drawing.Size(69, 17)
        Me.g_op_odj.TabIndex = 0
        Me.g_op_odj.TabStop = True
        Me.g_op_odj.Text = "Odjeżdża"
        Me.g_op_odj.UseVisualStyleBackColor = True
        '
        'g_op_clr
        '
        Me.g_op_clr.Location = New System.Drawing.Point(884, 220)
        Me.g_op_clr.Name = "g_op_clr"
        Me.g_op_clr.Size = New System.Drawing.Size(134, 23)
        Me.g_op_clr.TabIndex = 8
        Me.g_op_clr.Text = "Wyczyść zapowiedź"
        Me.g_op_clr.UseVisualStyleBackColor = True
        '
        'g_op_gen
        '
        Me.g_op_gen.Location = New System.Drawing.Point(744, 220)
        Me.g_op_gen.Name = "g_op_gen"
        Me.g_op_gen.Size = New System.Drawing.Size(134, 23)
        Me.g_op_gen.TabIndex = 7
        Me.g_op_gen.Text = "Generuj zapowiedź"
        Me.g_op_gen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.g_zap_op)
        Me.GroupBox2.Location = New System.Drawing.Point(744, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(526, 199)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zapowiedź"
        '
        'g_zap_op
        '
        Me.g_zap_op.AutoWordSelection = True
        Me.g_zap_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_zap_op.Location = New System.Drawing.Point(6, 19)
        Me.g_zap_op.Name = "g_zap_op"
        Me.g_zap_op.ReadOnly = True
        Me.g_zap_op.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.g_zap_op.Size = New System.Drawing.Size(514, 174)
        Me.g_zap_op.TabIndex = 0
        Me.g_zap_op.Text = ""
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.g_clr)
        Me.GroupBox8.Controls.Add(Me.g_potw)
        Me.GroupBox8.Controls.Add(Me.g_wyb)
        Me.GroupBox8.Controls.Add(Me.Panel4)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 73)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(581, 76)
        Me.GroupBox8.TabIndex = 47
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Wybór pociągu"
        '
        'g_clr
        '
        Me.g_clr.Location = New System.Drawing.Point(408, 39)
        Me.g_clr.Name = "g_clr"
        Me.g_clr.Size = New System.Drawing.Size(75, 23)
        Me.g_clr.TabIndex = 49
        Me.g_clr.Text = "Wyczyść"
        Me.g_clr.UseVisualStyleBackColor = True
        '
        'g_potw
        '
        Me.g_potw.Enabled = False
        Me.g_potw.Location = New System.Drawing.Point(492, 14)
        Me.g_potw.Name = "g_potw"
        Me.g_potw.Size = New System.Drawing.Size(75, 23)
        Me.g_potw.TabIndex = 48
        Me.g_potw.Text = "Potwierdź"
        Me.g_potw.UseVisualStyleBackColor = True
        '
        'g_wyb
        '
        Me.g_wyb.Location = New System.Drawing.Point(408, 14)
        Me.g_wyb.Name = "g_wyb"
        Me.g_wyb.Size = New System.Drawing.Size(78, 23)
        Me.g_wyb.TabIndex = 47
        Me.g_wyb.Text = "Wybierz"
        Me.g_wyb.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.pgr)
        Me.Panel4.Controls.Add(Me.zero_gr)
        Me.Panel4.Controls.Add(Me.pg9)
        Me.Panel4.Controls.Add(Me.pg10)
        Me.Panel4.Controls.Add(Me.pg8)
        Me.Panel4.Controls.Add(Me.pg6)
        Me.Panel4.Controls.Add(Me.pg7)
        Me.Panel4.Controls.Add(Me.pg5)
        Me.Panel4.Controls.Add(Me.pg4)
        Me.Panel4.Controls.Add(Me.pg3)
        Me.Panel4.Controls.Add(Me.pg2)
        Me.Panel4.Controls.Add(Me.pg1)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Location = New System.Drawing.Point(6, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(396, 46)
        Me.Panel4.TabIndex = 46
        '
        'pgr
        '
        Me.pgr.AutoSize = True
        Me.pgr.Location = New System.Drawing.Point(276, 3)
        Me.pgr.Name = "pgr"
        Me.pgr.Size = New System.Drawing.Size(113, 17)
        Me.pgr.TabIndex = 31
        Me.pgr.TabStop = True
        Me.pgr.Text = "Wprowadź ręcznie"
        Me.pgr.UseVisualStyleBackColor = True
        '
        'zero_gr
        '
        Me.zero_gr.AutoSize = True
        Me.zero_gr.Checked = True
        Me.zero_gr.Location = New System.Drawing.Point(3, 2)
        Me.zero_gr.Name = "zero_gr"
        Me.zero_gr.Size = New System.Drawing.Size(14, 13)
        Me.zero_gr.TabIndex = 30
        Me.zero_gr.TabStop = True
        Me.zero_gr.UseVisualStyleBackColor = True
        '
        'pg9
        '
        Me.pg9.AutoSize = True
        Me.pg9.Location = New System.Drawing.Point(314, 23)
        Me.pg9.Name = "pg9"
        Me.pg9.Size = New System.Drawing.Size(31, 17)
        Me.pg9.TabIndex = 29
        Me.pg9.Text = "9"
        Me.pg9.UseVisualStyleBackColor = True
        '
        'pg10
        '
        Me.pg10.AutoSize = True
        Me.pg10.Location = New System.Drawing.Point(353, 23)
        Me.pg10.Name = "pg10"
        Me.pg10.Size = New System.Drawing.Size(37, 17)
        Me.pg10.TabIndex = 28
        Me.pg10.Text = "10"
        Me.pg10.UseVisualStyleBackColor = True
        '
        'pg8
        '
        Me.pg8.AutoSize = True
        Me.pg8.Location = New System.Drawing.Point(276, 23)
        Me.pg8.Name = "pg8"
        Me.pg8.Size = New System.Drawing.Size(31, 17)
        Me.pg8.TabIndex = 27
        Me.pg8.Text = "8"
        Me.pg8.UseVisualStyleBackColor = True
        '
        'pg6
        '
        Me.pg6.AutoSize = True
        Me.pg6.Location = New System.Drawing.Point(198, 23)
        Me.pg6.Name = "pg6"
        Me.pg6.Size = New System.Drawing.Size(31, 17)
        Me.pg6.TabIndex = 26
        Me.pg6.Text = "6"
        Me.pg6.UseVisualStyleBackColor = True
        '
        'pg7
        '
        Me.pg7.AutoSize = True
        Me.pg7.Location = New System.Drawing.Point(237, 23)
        Me.pg7.Name = "pg7"
        Me.pg7.Size = New System.Drawing.Size(31, 17)
        Me.pg7.TabIndex = 25
        Me.pg7.Text = "7"
        Me.pg7.UseVisualStyleBackColor = True
        '
        'pg5
        '
        Me.pg5.AutoSize = True
        Me.pg5.Location = New System.Drawing.Point(159, 23)
        Me.pg5.Name = "pg5"
        Me.pg5.Size = New System.Drawing.Size(31, 17)
        Me.pg5.TabIndex = 24
        Me.pg5.Text = "5"
        Me.pg5.UseVisualStyleBackColor = True
        '
        'pg4
        '
        Me.pg4.AutoSize = True
        Me.pg4.Location = New System.Drawing.Point(120, 23)
        Me.pg4.Name = "pg4"
        Me.pg4.Size = New System.Drawing.Size(31, 17)
        Me.pg4.TabIndex = 23
        Me.pg4.Text = "4"
        Me.pg4.UseVisualStyleBackColor = True
        '
        'pg3
        '
        Me.pg3.AutoSize = True
        Me.pg3.Location = New System.Drawing.Point(81, 23)
        Me.pg3.Name = "pg3"
        Me.pg3.Size = New System.Drawing.Size(31, 17)
        Me.pg3.TabIndex = 22
        Me.pg3.Text = "3"
        Me.pg3.UseVisualStyleBackColor = True
        '
        'pg2
        '
        Me.pg2.AutoSize = True
        Me.pg2.Location = New System.Drawing.Point(42, 23)
        Me.pg2.Name = "pg2"
        Me.pg2.Size = New System.Drawing.Size(31, 17)
        Me.pg2.TabIndex = 21
        Me.pg2.Text = "2"
        Me.pg2.UseVisualStyleBackColor = True
        '
        'pg1
        '
        Me.pg1.AutoSize = True
        Me.pg1.Location = New System.Drawing.Point(3, 23)
        Me.pg1.Name = "pg1"
        Me.pg1.Size = New System.Drawing.Size(31, 17)
        Me.pg1.TabIndex = 20
        Me.pg1.Text = "1"
        Me.pg1.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(117, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(124, 13)
        Me.Label74.TabIndex = 18
        Me.Label74.Text = "Pozycja z rozkładu jazdy"
        '
        'g_name
        '
        Me.g_name.Location = New System.Drawing.Point(947, 118)
        Me.g_name.Name = "g_name"
        Me.g_name.Size = New System.Drawing.Size(211, 20)
        Me.g_name.TabIndex = 2
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(6, 45)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(125, 20)
        Me.Label73.TabIndex = 45
        Me.Label73.Text = "Wybrany pociąg:"
        '
        'g_pe
        '
        Me.g_pe.Enabled = False
        Me.g_pe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_pe.Location = New System.Drawing.Point(1245, 46)
        Me.g_pe.MaxLength = 3
        Me.g_pe.Name = "g_pe"
        Me.g_pe.Size = New System.Drawing.Size(23, 21)
        Me.g_pe.TabIndex = 44
        '
        'g_t
        '
        Me.g_t.Enabled = False
        Me.g_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_t.Location = New System.Drawing.Point(1184, 45)
        Me.g_t.MaxLength = 2
        Me.g_t.Name = "g_t"
        Me.g_t.Size = New System.Drawing.Size(23, 21)
        Me.g_t.TabIndex = 43
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(1229, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(69, 25)
        Me.Label62.TabIndex = 42
        Me.Label62.Text = "Peron"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(1179, 3)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 25)
        Me.Label63.TabIndex = 41
        Me.Label63.Text = "Tor"
        '
        'g_sp
        '
        Me.g_sp.Enabled = False
        Me.g_sp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_sp.Location = New System.Drawing.Point(951, 46)
        Me.g_sp.Name = "g_sp"
        Me.g_sp.Size = New System.Drawing.Size(116, 21)
        Me.g_sp.TabIndex = 40
        '
        'g_om
        '
        Me.g_om.Enabled = False
        Me.g_om.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_om.Location = New System.Drawing.Point(1136, 46)
        Me.g_om.MaxLength = 2
        Me.g_om.Name = "g_om"
        Me.g_om.Size = New System.Drawing.Size(23, 21)
        Me.g_om.TabIndex = 39
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(1119, 49)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(11, 16)
        Me.Label64.TabIndex = 38
        Me.Label64.Text = ":"
        '
        'g_oh
        '
        Me.g_oh.Enabled = False
        Me.g_oh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_oh.Location = New System.Drawing.Point(1090, 46)
        Me.g_oh.MaxLength = 2
        Me.g_oh.Name = "g_oh"
        Me.g_oh.Size = New System.Drawing.Size(23, 21)
        Me.g_oh.TabIndex = 37
        '
        'g_pm
        '
        Me.g_pm.Enabled = False
        Me.g_pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_pm.Location = New System.Drawing.Point(895, 46)
        Me.g_pm.MaxLength = 2
        Me.g_pm.Name = "g_pm"
        Me.g_pm.Size = New System.Drawing.Size(23, 21)
        Me.g_pm.TabIndex = 36
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.Location = New System.Drawing.Point(878, 49)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(11, 16)
        Me.Label65.TabIndex = 35
        Me.Label65.Text = ":"
        '
        'g_ph
        '
        Me.g_ph.Enabled = False
        Me.g_ph.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_ph.Location = New System.Drawing.Point(849, 46)
        Me.g_ph.MaxLength = 2
        Me.g_ph.Name = "g_ph"
        Me.g_ph.Size = New System.Drawing.Size(23, 21)
        Me.g_ph.TabIndex = 34
        '
        'g_p
        '
        Me.g_p.Enabled = False
        Me.g_p.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_p.Location = New System.Drawing.Point(244, 43)
        Me.g_p.Name = "g_p"
        Me.g_p.Size = New System.Drawing.Size(252, 21)
        Me.g_p.TabIndex = 32
        '
        'g_n
        '
        Me.g_n.Enabled = False
        Me.g_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_n.Location = New System.Drawing.Point(160, 43)
        Me.g_n.MaxLength = 6
        Me.g_n.Name = "g_n"
        Me.g_n.Size = New System.Drawing.Size(70, 21)
        Me.g_n.TabIndex = 30
        '
        'g_cel
        '
        Me.g_cel.Enabled = False
        Me.g_cel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.g_cel.Location = New System.Drawing.Point(502, 43)
        Me.g_cel.Name = "g_cel"
        Me.g_cel.Size = New System.Drawing.Size(232, 21)
        Me.g_cel.TabIndex = 31
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label66.Location = New System.Drawing.Point(1085, 3)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 25)
        Me.Label66.TabIndex = 29
        Me.Label66.Text = "Odjazd"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.Location = New System.Drawing.Point(946, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(121, 25)
        Me.Label67.TabIndex = 28
        Me.Label67.Text = "Opóźnienie"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.Location = New System.Drawing.Point(841, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(95, 25)
        Me.Label68.TabIndex = 27
        Me.Label68.Text = "Przyjazd"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.Location = New System.Drawing.Point(756, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(79, 25)
        Me.Label69.TabIndex = 26
        Me.Label69.Text = "Rodzaj"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.Location = New System.Drawing.Point(280, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(192, 25)
        Me.Label70.TabIndex = 25
        Me.Label70.Text = "Stacja początkowa"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(525, 3)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(169, 25)
        Me.Label71.TabIndex = 24
        Me.Label71.Text = "Stacja docelowa"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(158, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(75, 25)
        Me.Label72.TabIndex = 23
        Me.Label72.Text = "Numer"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlikToolStripMenuItem, Me.PomocToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1344, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PlikToolStripMenuItem
        '
        Me.PlikToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UstawStacjęToolStripMenuItem, Me.ToolStripSeparator2, Me.UkryjPragotronToolStripMenuItem, Me.koniec})
        Me.PlikToolStripMenuItem.Name = "PlikToolStripMenuItem"
        Me.PlikToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.PlikToolStripMenuItem.Text = "Plik"
        '
        'UstawStacjęToolStripMenuItem
        '
        Me.UstawStacjęToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZapiszToolStripMenuItem, Me.ZmieńToolStripMenuItem})
        Me.UstawStacjęToolStripMenuItem.Name = "UstawStacjęToolStripMenuItem"
        Me.UstawStacjęToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.UstawStacjęToolStripMenuItem.Text = "Ustaw nazwę stacji"
        '
        'ZapiszToolStripMenuItem
        '
        Me.ZapiszToolStripMenuItem.Name = "ZapiszToolStripMenuItem"
        Me.ZapiszToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZapiszToolStripMenuItem.Text = "Zapisz"
        '
        'ZmieńToolStripMenuItem
        '
        Me.ZmieńToolStripMenuItem.Name = "ZmieńToolStripMenuItem"
        Me.ZmieńToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZmieńToolStripMenuItem.Text = "Zmień"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(169, 6)
        '
        'UkryjPragotronToolStripMenuItem
        '
        Me.UkryjPragotronToolStripMenuItem.Name = "UkryjPragotronToolStripMenuItem"
        Me.UkryjPragotronToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.UkryjPragotronToolStripMenuItem.Text = "Ukryj Pragotron"
        '
        'koniec
        '
        Me.koniec.Name = "koniec"
        Me.koniec.Size = New System.Drawing.Size(172, 22)
        Me.koniec.Text = "Zakończ [Alt+F4]"
        '
        'PomocToolStripMenuItem
        '
        Me.PomocToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PomocToolStripMenuItem1, Me.info})
        Me.PomocToolStripMenuItem.Name = "PomocToolStripMenuItem"
        Me.PomocToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.PomocToolStripMenuItem.Text = "Pomoc"
        '
        'PomocToolStripMenuItem1
        '
        Me.PomocToolStripMenuItem1.Name = "PomocToolStripMenuItem1"
        Me.PomocToolStripMenuItem1.Size = New System.Drawing.Size(141, 22)
        Me.PomocToolStripMenuItem1.Text = "Pomoc"
        '
        'info
        '
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(141, 22)
        Me.info.Text = "O programie"
        '
        'omz
        '
        Me.omz.AutoSize = True
        Me.omz.Location = New System.Drawing.Point(893, 639)
        Me.omz.Name = "omz"
        Me.omz.Size = New System.Drawing.Size(10, 13)
        Me.omz.TabIndex = 32
        Me.omz.Text = "-"
        Me.omz.Visible = False
        '
        'ohz
        '
        Me.ohz.AutoSize = True
        Me.ohz.Location = New System.Drawing.Point(875, 639)
        Me.ohz.Name = "ohz"
        Me.ohz.Size = New System.Drawing.Size(10, 13)
        Me.ohz.TabIndex = 31
        Me.ohz.Text = "-"
        Me.ohz.Visible = False
        '
        'pmz
        '
        Me.pmz.AutoSize = True
        Me.pmz.Location = New System.Drawing.Point(859, 639)
        Me.pmz.Name = "pmz"
        Me.pmz.Size = New System.Drawing.Size(10, 13)
        Me.pmz.TabIndex = 30
        Me.pmz.Text = "-"
        Me.pmz.Visible = False
        '
        'phz
        '
        Me.phz.AutoSize = True
        Me.phz.Location = New System.Drawing.Point(841, 639)
        Me.phz.Name = "phz"
        Me.phz.Size = New System.Drawing.Size(10, 13)
        Me.phz.TabIndex = 29
        Me.phz.Text = "-"
        Me.phz.Visible = False
        '
        'prg
        '
        Me.prg.ContextMenuStrip = Me.prg_lista
        Me.prg.Icon = CType(resources.GetObject("prg.Icon"), System.Drawing.Icon)
        Me.prg.Text = "Pragotron jest uruchomiony"
        Me.prg.Visible = True
        '
        'prg_lista
        '
        Me.prg_lista.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PokażPragotronToolStripMenuItem, Me.zamknij})
        Me.prg_lista.Name = "prg_lista"
        Me.prg_lista.Size = New System.Drawing.Size(162, 48)
        Me.prg_lista.Text = "Pragotron"
        '
        'PokażPragotronToolStripMenuItem
        '
        Me.PokażPragotronToolStripMenuItem.Name = "PokażPragotronToolStripMenuItem"
        Me.PokażPragotronToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PokażPragotronToolStripMenuItem.Text = "Pokaż Pragotron"
        '
        'zamknij
        '
        Me.zamknij.Name = "zamknij"
        Me.zamknij.Size = New System.Drawing.Size(161, 22)
        Me.zamknij.Text = "Zamknij"
        '
        'stacja
        '
        Me.stacja.AutoSize = True
        Me.stacja.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.stacja.Location = New System.Drawing.Point(79, 639)
        Me.stacja.Name = "stacja"
        Me.stacja.Size = New System.Drawing.Size(27, 20)
        Me.stacja.TabIndex = 33
        Me.stacja.Text = "---"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 639)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 20)
        Me.Label61.TabIndex = 34
        Me.Label61.Text = "Stacja:"
        '
        'un
        '
        Me.un.Location = New System.Drawing.Point(108, 38)
        Me.un.MaxLength = 6
        Me.un.Name = "un"
        Me.un.Size = New System.Drawing.Size(100, 22)
        Me.un.TabIndex = 154
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1344, 661)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.stacja)
        Me.Controls.Add(Me.pmz)
        Me.Controls.Add(Me.phz)
        Me.Controls.Add(Me.omz)
        Me.Controls.Add(Me.ohz)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Pragotron"
        Me.TabControl1.ResumeLayout(False)
        Me.prz.ResumeLayout(False)
        Me.prz.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.opm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mgf.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.gen_zapow.ResumeLayout(False)
        Me.gtab1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.prg_lista.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
