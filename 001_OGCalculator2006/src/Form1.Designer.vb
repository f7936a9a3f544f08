Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.categorias = New System.Windows.Forms.Panel
        Me.señal = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.bbloquear = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.fecha = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.seg = New System.Windows.Forms.Label
        Me.min = New System.Windows.Forms.Label
        Me.hor = New System.Windows.Forms.Label
        Me.Reloj = New System.Windows.Forms.Timer(Me.components)
        Me.pcalculator = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.portada = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.ainicial = New System.Windows.Forms.Label
        Me.imglogo = New System.Windows.Forms.PictureBox
        Me.segurity_icon = New System.Windows.Forms.PictureBox
        Me.prod_hora = New System.Windows.Forms.TabPage
        Me.extras2 = New System.Windows.Forms.Panel
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Button33 = New System.Windows.Forms.Button
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.extras = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Button31 = New System.Windows.Forms.Button
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.sumaf = New System.Windows.Forms.TextBox
        Me.MAXe = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.suma2 = New System.Windows.Forms.TextBox
        Me.suma1 = New System.Windows.Forms.TextBox
        Me.e_final = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Button23 = New System.Windows.Forms.Button
        Me.cdeuterio = New System.Windows.Forms.TextBox
        Me.ccristal = New System.Windows.Forms.TextBox
        Me.cmetal = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cfusion = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.energia = New System.Windows.Forms.TextBox
        Me.deuterio = New System.Windows.Forms.TextBox
        Me.cristal = New System.Windows.Forms.TextBox
        Me.metal = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.fusion = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.nfusion = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button25 = New System.Windows.Forms.Button
        Me.nenergia = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.ndeuterio = New System.Windows.Forms.TextBox
        Me.ncristal = New System.Windows.Forms.TextBox
        Me.nmetal = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.satelites = New System.Windows.Forms.TabPage
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.psatelites = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cant_sat = New System.Windows.Forms.TextBox
        Me.tMAX = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.psatelite = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button34 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button35 = New System.Windows.Forms.Button
        Me.Cos_niv = New System.Windows.Forms.TabPage
        Me.Button39 = New System.Windows.Forms.Button
        Me.deu5 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.cristal4 = New System.Windows.Forms.TextBox
        Me.cristal3 = New System.Windows.Forms.TextBox
        Me.cristal2 = New System.Windows.Forms.TextBox
        Me.cristal1 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.cristal5 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.metal4 = New System.Windows.Forms.TextBox
        Me.metal3 = New System.Windows.Forms.TextBox
        Me.metal2 = New System.Windows.Forms.TextBox
        Me.metal1 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.metal5 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button40 = New System.Windows.Forms.Button
        Me.nnfusion = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button41 = New System.Windows.Forms.Button
        Me.nnenergia = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.nndeuterio = New System.Windows.Forms.TextBox
        Me.nncristal = New System.Windows.Forms.TextBox
        Me.nnmetal = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Cos_niv2 = New System.Windows.Forms.TabPage
        Me.Label124 = New System.Windows.Forms.Label
        Me.cristaF1 = New System.Windows.Forms.TextBox
        Me.metaF1 = New System.Windows.Forms.TextBox
        Me.deuteriF1 = New System.Windows.Forms.TextBox
        Me.crista2 = New System.Windows.Forms.TextBox
        Me.meta2 = New System.Windows.Forms.TextBox
        Me.deuteri2 = New System.Windows.Forms.TextBox
        Me.crista1 = New System.Windows.Forms.TextBox
        Me.meta1 = New System.Windows.Forms.TextBox
        Me.deuteri1 = New System.Windows.Forms.TextBox
        Me.ayuda_edificios = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label100 = New System.Windows.Forms.Label
        Me.nivI1 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Button45 = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.nivF1 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Button46 = New System.Windows.Forms.Button
        Me.Label91 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Cos_niv5 = New System.Windows.Forms.TabPage
        Me.graviton = New System.Windows.Forms.Label
        Me.cristaF2 = New System.Windows.Forms.TextBox
        Me.metaF2 = New System.Windows.Forms.TextBox
        Me.deuteriF2 = New System.Windows.Forms.TextBox
        Me.crista8 = New System.Windows.Forms.TextBox
        Me.meta8 = New System.Windows.Forms.TextBox
        Me.deuteri8 = New System.Windows.Forms.TextBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.crista7 = New System.Windows.Forms.TextBox
        Me.meta7 = New System.Windows.Forms.TextBox
        Me.deuteri7 = New System.Windows.Forms.TextBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.ayuda_tech = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.nivI2 = New System.Windows.Forms.TextBox
        Me.niv5 = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Button47 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Button48 = New System.Windows.Forms.Button
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Cos_niv3 = New System.Windows.Forms.TabPage
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label139 = New System.Windows.Forms.Label
        Me.lcompra1e = New System.Windows.Forms.ListBox
        Me.lcompra1d = New System.Windows.Forms.ListBox
        Me.lcompra1b = New System.Windows.Forms.ListBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.lcompra1a = New System.Windows.Forms.ListBox
        Me.lcompra1c = New System.Windows.Forms.ListBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.crista6 = New System.Windows.Forms.TextBox
        Me.meta6 = New System.Windows.Forms.TextBox
        Me.deuteri6 = New System.Windows.Forms.TextBox
        Me.crista5 = New System.Windows.Forms.TextBox
        Me.meta5 = New System.Windows.Forms.TextBox
        Me.deuteri5 = New System.Windows.Forms.TextBox
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Label120 = New System.Windows.Forms.Label
        Me.ac2 = New System.Windows.Forms.TextBox
        Me.ac1 = New System.Windows.Forms.TextBox
        Me.ac3 = New System.Windows.Forms.TextBox
        Me.ayuda_naves = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Button51 = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.niv4 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Button52 = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Cos_niv4 = New System.Windows.Forms.TabPage
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.lcompra2e = New System.Windows.Forms.ListBox
        Me.lcompra2d = New System.Windows.Forms.ListBox
        Me.lcompra2b = New System.Windows.Forms.ListBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.lcompra2a = New System.Windows.Forms.ListBox
        Me.crista4 = New System.Windows.Forms.TextBox
        Me.meta4 = New System.Windows.Forms.TextBox
        Me.deuteri4 = New System.Windows.Forms.TextBox
        Me.crista3 = New System.Windows.Forms.TextBox
        Me.meta3 = New System.Windows.Forms.TextBox
        Me.deuteri3 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Label121 = New System.Windows.Forms.Label
        Me.ac5 = New System.Windows.Forms.TextBox
        Me.ac4 = New System.Windows.Forms.TextBox
        Me.ac6 = New System.Windows.Forms.TextBox
        Me.ayuda_def = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Button55 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.niv3 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Button56 = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.lcompra2c = New System.Windows.Forms.ListBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.others = New System.Windows.Forms.TabPage
        Me.Label134 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.alca = New System.Windows.Forms.Label
        Me.Button57 = New System.Windows.Forms.Button
        Me.nphalanx = New System.Windows.Forms.TextBox
        Me.alcance2 = New System.Windows.Forms.TextBox
        Me.nimpulso = New System.Windows.Forms.TextBox
        Me.Button58 = New System.Windows.Forms.Button
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.alcance1 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Button59 = New System.Windows.Forms.Button
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Button60 = New System.Windows.Forms.Button
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.alliance = New System.Windows.Forms.TabPage
        Me.Button17 = New System.Windows.Forms.Button
        Me.popciones = New System.Windows.Forms.Panel
        Me.tselection = New System.Windows.Forms.TextBox
        Me.texdir = New System.Windows.Forms.TextBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.help = New System.Windows.Forms.TabPage
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.mensaje = New System.Windows.Forms.RichTextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.OGAMETAB = New System.Windows.Forms.TabControl
        Me.tabpage1 = New System.Windows.Forms.TabPage
        Me.web_ogame1 = New AxSHDocVw.AxWebBrowser
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.web_ogame2 = New AxSHDocVw.AxWebBrowser
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.web_ogame3 = New AxSHDocVw.AxWebBrowser
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.web_ogame4 = New AxSHDocVw.AxWebBrowser
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.web_ogame5 = New AxSHDocVw.AxWebBrowser
        Me.navegacion = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.url = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.AxWebBrowser2 = New AxSHDocVw.AxWebBrowser
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.actualizar = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AxWebBrowser3 = New AxSHDocVw.AxWebBrowser
        Me.AxWebBrowser4 = New AxSHDocVw.AxWebBrowser
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.aviso_inicial = New System.Windows.Forms.Timer(Me.components)
        Me.categorias.SuspendLayout()
        Me.pcalculator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.portada.SuspendLayout()
        Me.prod_hora.SuspendLayout()
        Me.extras2.SuspendLayout()
        Me.extras.SuspendLayout()
        Me.satelites.SuspendLayout()
        Me.Cos_niv.SuspendLayout()
        Me.Cos_niv2.SuspendLayout()
        Me.Cos_niv5.SuspendLayout()
        Me.Cos_niv3.SuspendLayout()
        Me.Cos_niv4.SuspendLayout()
        Me.others.SuspendLayout()
        Me.alliance.SuspendLayout()
        Me.popciones.SuspendLayout()
        Me.help.SuspendLayout()
        Me.OGAMETAB.SuspendLayout()
        Me.tabpage1.SuspendLayout()
        CType(Me.web_ogame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.web_ogame2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.web_ogame3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.web_ogame4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.web_ogame5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navegacion.SuspendLayout()
        CType(Me.AxWebBrowser2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.AxWebBrowser3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWebBrowser4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'categorias
        '
        Me.categorias.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.categorias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.categorias.Controls.Add(Me.señal)
        Me.categorias.Controls.Add(Me.Button1)
        Me.categorias.Controls.Add(Me.Button2)
        Me.categorias.Controls.Add(Me.Button3)
        Me.categorias.Controls.Add(Me.bbloquear)
        Me.categorias.Controls.Add(Me.Button4)
        Me.categorias.Controls.Add(Me.Button9)
        Me.categorias.Controls.Add(Me.Button21)
        Me.categorias.Controls.Add(Me.Button10)
        Me.categorias.Controls.Add(Me.Button12)
        Me.categorias.Controls.Add(Me.Button16)
        Me.categorias.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.categorias.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.categorias.Location = New System.Drawing.Point(0, 705)
        Me.categorias.Name = "categorias"
        Me.categorias.Size = New System.Drawing.Size(1024, 51)
        Me.categorias.TabIndex = 9
        '
        'señal
        '
        Me.señal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.señal.BackColor = System.Drawing.Color.Firebrick
        Me.señal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.señal.Location = New System.Drawing.Point(990, 17)
        Me.señal.Name = "señal"
        Me.señal.Size = New System.Drawing.Size(15, 15)
        Me.señal.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(6, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 35)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OGCalculator"
        Me.ToolTip1.SetToolTip(Me.Button1, "OGAME CALCULATOR 2006")
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Location = New System.Drawing.Point(583, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 35)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "OGAME"
        Me.ToolTip1.SetToolTip(Me.Button2, "Acceso a OGAME (España)")
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Location = New System.Drawing.Point(668, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 35)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Internet"
        Me.ToolTip1.SetToolTip(Me.Button3, "Acceso a Internet")
        '
        'bbloquear
        '
        Me.bbloquear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bbloquear.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.bbloquear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bbloquear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bbloquear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbloquear.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bbloquear.Location = New System.Drawing.Point(824, 7)
        Me.bbloquear.Name = "bbloquear"
        Me.bbloquear.Size = New System.Drawing.Size(189, 35)
        Me.bbloquear.TabIndex = 8
        Me.bbloquear.Text = "     Bloqueo desactivado"
        Me.bbloquear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.bbloquear, "Activa / Desactiva el bloqueo de seguridad")
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.Location = New System.Drawing.Point(228, 7)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 35)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Utilidades"
        Me.ToolTip1.SetToolTip(Me.Button4, "Utilidades para OGAME (ONLINE)")
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.Location = New System.Drawing.Point(409, 7)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(84, 35)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "Alianza"
        Me.ToolTip1.SetToolTip(Me.Button9, "Acceso a la página de tu alianza")
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button21.Location = New System.Drawing.Point(498, 7)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(81, 35)
        Me.Button21.TabIndex = 5
        Me.Button21.Text = "Foro"
        Me.ToolTip1.SetToolTip(Me.Button21, "Acceso al foro predefinido")
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.Location = New System.Drawing.Point(320, 7)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(84, 35)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Notas"
        Me.ToolTip1.SetToolTip(Me.Button10, "Permite almacenar tus propias notas, asi como coordenadas colonizables, escombro" & _
                "s, informes de espionaje, atacantes etc..")
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button12.Location = New System.Drawing.Point(116, 7)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(107, 35)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Consejos y Tácticas"
        Me.ToolTip1.SetToolTip(Me.Button12, "Diversos consejos destinados tanto a los novatos, como a los jugadores mas veter" & _
                "anos")
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button16.Location = New System.Drawing.Point(752, 7)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(59, 35)
        Me.Button16.TabIndex = 21
        Me.Button16.Text = "Ayuda"
        Me.ToolTip1.SetToolTip(Me.Button16, "Aprende a manejar OGAME Calculator 2006")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.Location = New System.Drawing.Point(152, 14)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(98, 27)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Opciones"
        Me.ToolTip1.SetToolTip(Me.Button7, "Permite configurar las direcciones predeterminadas del programa")
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Location = New System.Drawing.Point(6, 14)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(138, 27)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Salir del programa"
        Me.ToolTip1.SetToolTip(Me.Button5, "Salir de OGAME CALCULATOR 2006")
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.Location = New System.Drawing.Point(258, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(138, 27)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Acerca de.."
        Me.ToolTip1.SetToolTip(Me.Button6, "Acerca de OGAME CALCULATOR 2006")
        '
        'fecha
        '
        Me.fecha.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fecha.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.fecha.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fecha.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.fecha.Location = New System.Drawing.Point(563, 14)
        Me.fecha.Name = "fecha"
        Me.fecha.Size = New System.Drawing.Size(154, 27)
        Me.fecha.TabIndex = 44
        Me.fecha.Text = "00/00/0000"
        Me.fecha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.fecha, "Fecha actual")
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Label58.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label58.Location = New System.Drawing.Point(801, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 27)
        Me.Label58.TabIndex = 42
        Me.Label58.Text = ":"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label58, "Hora actual")
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label42.Location = New System.Drawing.Point(761, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 27)
        Me.Label42.TabIndex = 43
        Me.Label42.Text = ":"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label42, "Hora actual")
        '
        'seg
        '
        Me.seg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seg.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.seg.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seg.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.seg.Location = New System.Drawing.Point(804, 14)
        Me.seg.Name = "seg"
        Me.seg.Size = New System.Drawing.Size(43, 27)
        Me.seg.TabIndex = 39
        Me.seg.Text = "00"
        Me.seg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.seg, "Hora actual")
        '
        'min
        '
        Me.min.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.min.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.min.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.min.Location = New System.Drawing.Point(766, 14)
        Me.min.Name = "min"
        Me.min.Size = New System.Drawing.Size(43, 27)
        Me.min.TabIndex = 40
        Me.min.Text = "00"
        Me.min.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.min, "Hora actual")
        '
        'hor
        '
        Me.hor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hor.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.hor.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hor.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.hor.Location = New System.Drawing.Point(725, 14)
        Me.hor.Name = "hor"
        Me.hor.Size = New System.Drawing.Size(43, 27)
        Me.hor.TabIndex = 41
        Me.hor.Text = "00"
        Me.hor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.hor, "Hora actual")
        '
        'Reloj
        '
        Me.Reloj.Enabled = True
        Me.Reloj.Interval = 1000
        '
        'pcalculator
        '
        Me.pcalculator.Controls.Add(Me.TabControl1)
        Me.pcalculator.Controls.Add(Me.OGAMETAB)
        Me.pcalculator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pcalculator.Location = New System.Drawing.Point(0, 56)
        Me.pcalculator.Name = "pcalculator"
        Me.pcalculator.Size = New System.Drawing.Size(1024, 609)
        Me.pcalculator.TabIndex = 45
        Me.pcalculator.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.portada)
        Me.TabControl1.Controls.Add(Me.prod_hora)
        Me.TabControl1.Controls.Add(Me.satelites)
        Me.TabControl1.Controls.Add(Me.Cos_niv)
        Me.TabControl1.Controls.Add(Me.Cos_niv2)
        Me.TabControl1.Controls.Add(Me.Cos_niv5)
        Me.TabControl1.Controls.Add(Me.Cos_niv3)
        Me.TabControl1.Controls.Add(Me.Cos_niv4)
        Me.TabControl1.Controls.Add(Me.others)
        Me.TabControl1.Controls.Add(Me.alliance)
        Me.TabControl1.Controls.Add(Me.help)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1024, 609)
        Me.TabControl1.TabIndex = 18
        '
        'portada
        '
        Me.portada.BackColor = System.Drawing.Color.WhiteSmoke
        Me.portada.Controls.Add(Me.PictureBox2)
        Me.portada.Controls.Add(Me.PictureBox4)
        Me.portada.Controls.Add(Me.PictureBox3)
        Me.portada.Controls.Add(Me.PictureBox1)
        Me.portada.Controls.Add(Me.Label75)
        Me.portada.Controls.Add(Me.Label76)
        Me.portada.Controls.Add(Me.Label74)
        Me.portada.Controls.Add(Me.Label73)
        Me.portada.Controls.Add(Me.Label72)
        Me.portada.Controls.Add(Me.ainicial)
        Me.portada.Controls.Add(Me.imglogo)
        Me.portada.Controls.Add(Me.segurity_icon)
        Me.portada.Location = New System.Drawing.Point(4, 25)
        Me.portada.Name = "portada"
        Me.portada.Size = New System.Drawing.Size(1016, 580)
        Me.portada.TabIndex = 10
        Me.portada.Text = "Portada"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(920, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 59
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Estado actual del Servidor de OGAME")
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(16, 396)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 58
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Desarrollado con Microsoft Visual Studio .NET")
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(16, 484)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 57
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Esta aplicación esta 100% libre de virus, spyware, adware, malware etc..")
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(664, 472)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Cargar página web..")
        '
        'Label75
        '
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label75.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label75.Location = New System.Drawing.Point(496, 464)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(368, 24)
        Me.Label75.TabIndex = 54
        Me.Label75.Text = "Sample Studio"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label75, "Cargar página web..")
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label76.Location = New System.Drawing.Point(496, 432)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(368, 24)
        Me.Label76.TabIndex = 53
        Me.Label76.Text = "J.Q.P. aka ""Nova"""
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.Firebrick
        Me.Label74.Location = New System.Drawing.Point(312, 464)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(229, 24)
        Me.Label74.TabIndex = 52
        Me.Label74.Text = "Página web:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.Firebrick
        Me.Label73.Location = New System.Drawing.Point(312, 432)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(229, 24)
        Me.Label73.TabIndex = 51
        Me.Label73.Text = "Programa desarrollado por:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub


#End Region

End Class
