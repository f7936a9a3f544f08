/*
 * Hosts an embedded web browser above a bottom panel whose radio buttons choose either a web page
 * or one of two external programs, and whose load button acts on that choice. Each radio handler
 * records its choice in tipo, and web options also put the page address in direccion. The load
 * button then switches on tipo to navigate the browser or to launch a program. Program paths are
 * kept in externo1.ogc and externo2.ogc: a launch reads its file, and a failed read or launch asks
 * the user for a path and writes it back. At load the application ends unless actual.ogc can be
 * read and is not empty.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Diagnostics;
using System.Runtime.CompilerServices;

namespace OGCU2006
{
	/// <summary>
	/// Every control field is reached through a property of the same name. The setters for buttons,
	/// labels and radio buttons detach the handler from the old control before attaching it to the
	/// new one, so each handler is wired as soon as InitializeComponent assigns the control.
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		[AccessedThroughProperty("Button2")] private Button _Button2;

		[AccessedThroughProperty("RadioButton7")] private RadioButton _RadioButton7;

		[AccessedThroughProperty("Label2")] private Label _Label2;

		[AccessedThroughProperty("Button3")] private Button _Button3;

		[AccessedThroughProperty("RadioButton6")] private RadioButton _RadioButton6;

		[AccessedThroughProperty("RadioButton5")] private RadioButton _RadioButton5;

		[AccessedThroughProperty("RadioButton4")] private RadioButton _RadioButton4;

		[AccessedThroughProperty("RadioButton3")] private RadioButton _RadioButton3;

		[AccessedThroughProperty("RadioButton2")] private RadioButton _RadioButton2;

		[AccessedThroughProperty("ToolTip1")] private ToolTip _ToolTip1;

		[AccessedThroughProperty("RadioButton1")] private RadioButton _RadioButton1;

		[AccessedThroughProperty("PictureBox1")] private PictureBox _PictureBox1;

		[AccessedThroughProperty("Button1")] private Button _Button1;

		[AccessedThroughProperty("Label1")] private Label _Label1;


		[AccessedThroughProperty("web1")] private AxSHDocVw.AxWebBrowser _web1;

		[AccessedThroughProperty("Panel1")] private Panel _Panel1;

		[AccessedThroughProperty("Panel2")] private Panel _Panel2;

		[AccessedThroughProperty("Button5")] private Button _Button5;

		[AccessedThroughProperty("Button4")] private Button _Button4;

		[AccessedThroughProperty("Panel3")] private Panel _Panel3;

		[AccessedThroughProperty("web")] private AxSHDocVw.AxWebBrowser _web;



		/// <summary>
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// Whole text of actual.ogc, read in Form1_Load; an empty or unreadable file ends the
		/// application.
		/// </summary>
		private string user;

		/// <summary>
		/// Page address of the selected web option; Button2_Click uses it only when tipo is 1.
		/// </summary>
		private string direccion;

		/// <summary>
		/// Path of the first external program, loaded from or saved to externo1.ogc, and also
		/// overwritten by whatever the path prompts return, including an empty string.
		/// </summary>
		private string pexterno1;

		/// <summary>
		/// Path of the second external program, kept in externo2.ogc the same way pexterno1 is kept
		/// in externo1.ogc.
		/// </summary>
		private string pexterno2;

		/// <summary>
		/// Action of the load button: 1 navigates to direccion, 2 runs the first external program,
		/// and 3 runs the second; any other value does nothing.
		/// </summary>
		private int tipo;

		/// <summary>
		/// Start page shown at load and by the start button.
		/// </summary>
		private string dir_inicio;

		/// <summary>
		/// The ActiveX browser control and the VisualBasic dialogs need a single-threaded apartment
		/// on the UI thread.
		/// </summary>
		[STAThread]
		public static void Main()
		{
			Application.Run(new Form1());
		}

		public Form1()
		{
			// Load is raised only when the form is first shown, after this constructor has
			// finished, so the handler can rely on the controls that InitializeComponent creates.
			Load += new EventHandler(Form1_Load);
			// These defaults must come before InitializeComponent. Checking RadioButton4 there
			// raises its CheckedChanged handler, which sets direccion to that option's address and
			// tipo to 1; resetting the fields afterwards would undo that initial choice.
			direccion = "";
			pexterno1 = "";
			pexterno2 = "";
			tipo = 0;
			dir_inicio = "http://www.ogcalc-help.example/ogcalculator/ayuda_alianza3.html";
			//
			// Required for Windows Form Designer support
			//
			InitializeComponent();
		}

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			// The container, which holds the tooltip, is disposed only on an explicit Dispose and
			// not from the finalizer.
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		internal virtual PictureBox PictureBox1 {
			get { return _PictureBox1; }
			// Synchronized makes each set take a lock on the form instance; the other control
			// properties are built the same way.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _PictureBox1 = value; }
		}

		internal virtual Button Button1 {
			get { return _Button1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Button1 != null) {_Button1.Click -= new System.EventHandler(Button1_Click);}
				// Between the detach and the attach the field holds the new control, so a null
				// value leaves no handler attached anywhere.
				_Button1 = value;
				if (_Button1 != null) {_Button1.Click += new System.EventHandler(Button1_Click);}
			}
		}


		internal virtual AxSHDocVw.AxWebBrowser web1 {
			get { return _web1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _web1 = value; }
		}

		internal virtual Panel Panel1 {
			get { return _Panel1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _Panel1 = value; }
		}

		internal virtual Panel Panel2 {
			get { return _Panel2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _Panel2 = value; }
		}

		internal virtual Panel Panel3 {
			get { return _Panel3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _Panel3 = value; }
		}

		/// <summary>
		/// The browser that Form1_Load, Button2_Click and Button3_Click navigate.
		/// </summary>
		internal virtual AxSHDocVw.AxWebBrowser web {
			get { return _web; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _web = value; }
		}

		internal virtual Button Button4 {
			get { return _Button4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Button4 != null) {_Button4.Click -= new System.EventHandler(Button4_Click);}
				_Button4 = value;
				if (_Button4 != null) {_Button4.Click += new System.EventHandler(Button4_Click);}
			}
		}

		internal virtual Button Button5 {
			get { return _Button5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Button5 != null) {_Button5.Click -= new System.EventHandler(Button5_Click);}
				_Button5 = value;
				if (_Button5 != null) {_Button5.Click += new System.EventHandler(Button5_Click);}
			}
		}

		internal virtual Label Label1 {
			get { return _Label1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Label1 != null) {_Label1.Click -= new System.EventHandler(Label1_Click);}
				_Label1 = value;
				if (_Label1 != null) {_Label1.Click += new System.EventHandler(Label1_Click);}
			}
		}

		internal virtual RadioButton RadioButton1 {
			get { return _RadioButton1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton1 != null) {_RadioButton1.CheckedChanged -= new System.EventHandler(RadioButton1_CheckedChanged);}
				_RadioButton1 = value;
				if (_RadioButton1 != null) {_RadioButton1.CheckedChanged += new System.EventHandler(RadioButton1_CheckedChanged);}
			}
		}

		internal virtual RadioButton RadioButton2 {
			get { return _RadioButton2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton2 != null) {_RadioButton2.CheckedChanged -= new System.EventHandler(RadioButton2_CheckedChanged);}
				_RadioButton2 = value;
				if (_RadioButton2 != null) {_RadioButton2.CheckedChanged += new System.EventHandler(RadioButton2_CheckedChanged);}
			}
		}

		internal virtual RadioButton RadioButton3 {
			get { return _RadioButton3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton3 != null) {_RadioButton3.CheckedChanged -= new System.EventHandler(RadioButton3_CheckedChanged);}
				_RadioButton3 = value;
				if (_RadioButton3 != null) {_RadioButton3.CheckedChanged += new System.EventHandler(RadioButton3_CheckedChanged);}
			}
		}

		internal virtual RadioButton RadioButton4 {
			get { return _RadioButton4; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton4 != null) {_RadioButton4.CheckedChanged -= new System.EventHandler(RadioButton4_CheckedChanged);}
				_RadioButton4 = value;
				if (_RadioButton4 != null) {_RadioButton4.CheckedChanged += new System.EventHandler(RadioButton4_CheckedChanged);}
			}
		}

		internal virtual RadioButton RadioButton5 {
			get { return _RadioButton5; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton5 != null) {_RadioButton5.CheckedChanged -= new System.EventHandler(RadioButton5_CheckedChanged);}
				_RadioButton5 = value;
				if (_RadioButton5 != null) {_RadioButton5.CheckedChanged += new System.EventHandler(RadioButton5_CheckedChanged);}
			}
		}

		internal virtual RadioButton RadioButton6 {
			get { return _RadioButton6; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton6 != null) {_RadioButton6.CheckedChanged -= new System.EventHandler(RadioButton6_CheckedChanged);}
				_RadioButton6 = value;
				if (_RadioButton6 != null) {_RadioButton6.CheckedChanged += new System.EventHandler(RadioButton6_CheckedChanged);}
			}
		}

		internal virtual Label Label2 {
			get { return _Label2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Label2 != null) {_Label2.Click -= new System.EventHandler(Label2_Click);}
				_Label2 = value;
				if (_Label2 != null) {_Label2.Click += new System.EventHandler(Label2_Click);}
			}
		}

		internal virtual RadioButton RadioButton7 {
			get { return _RadioButton7; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_RadioButton7 != null) {_RadioButton7.CheckedChanged -= new System.EventHandler(RadioButton7_CheckedChanged);}
				_RadioButton7 = value;
				if (_RadioButton7 != null) {_RadioButton7.CheckedChanged += new System.EventHandler(RadioButton7_CheckedChanged);}
			}
		}

		internal virtual Button Button2 {
			get { return _Button2; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Button2 != null) {_Button2.Click -= new System.EventHandler(Button2_Click);}
				_Button2 = value;
				if (_Button2 != null) {_Button2.Click += new System.EventHandler(Button2_Click);}
			}
		}


		internal virtual ToolTip ToolTip1 {
			get { return _ToolTip1; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { _ToolTip1 = value; }
		}

		internal virtual Button Button3 {
			get { return _Button3; }
			[MethodImpl(MethodImplOptions.Synchronized)]
			set { if (_Button3 != null) {_Button3.Click -= new System.EventHandler(Button3_Click);}
				_Button3 = value;
				if (_Button3 != null) {_Button3.Click += new System.EventHandler(Button3_Click);}
			}
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			components = new System.ComponentModel.Container();
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form1));
			this.PictureBox1 = new PictureBox();
			this.Button1 = new Button();
			Panel1 = new Panel();
			Button2 = new Button();
			Button4 = new Button();
			Button5 = new Button();
			Label1 = new Label();
			Label2 = new Label();
			RadioButton1 = new RadioButton();
			RadioButton2 = new RadioButton();
			RadioButton3 = new RadioButton();
			RadioButton4 = new RadioButton();
			RadioButton5 = new RadioButton();
			RadioButton6 = new RadioButton();
			RadioButton7 = new RadioButton();
			Button3 = new Button();
			Panel2 = new Panel();
			web = new AxSHDocVw.AxWebBrowser();
			Panel3 = new Panel();
			ToolTip1 = new ToolTip(components);
			Panel1.SuspendLayout();
			Panel2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)web).BeginInit();
			this.SuspendLayout();
			//
			//PictureBox1
			//
			this.PictureBox1.Anchor = ((AnchorStyles)(AnchorStyles.Bottom | AnchorStyles.Right));
			this.PictureBox1.Image = (System.Drawing.Image)resources.GetObject("PictureBox1.Image");
			this.PictureBox1.Location = new System.Drawing.Point(560, 16);
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(200, 144);
			this.PictureBox1.TabIndex = 1;
			this.PictureBox1.TabStop = false;
			//
			//Button1
			//
			this.Button1.Anchor = ((AnchorStyles)(AnchorStyles.Bottom | AnchorStyles.Right));
			this.Button1.BackColor = System.Drawing.Color.LightSteelBlue;
			this.Button1.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button1.FlatStyle = FlatStyle.Flat;
			this.Button1.Location = new System.Drawing.Point(560, 176);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(192, 23);
			this.Button1.TabIndex = 2;
			this.Button1.Text = "Cerrar utilidades";
			//
			//Panel1
			//
			Panel1.BorderStyle = BorderStyle.FixedSingle;
			Panel1.Controls.Add(Button2);
			Panel1.Controls.Add(Button1);
			Panel1.Controls.Add(Button4);
			Panel1.Controls.Add(Button5);
			Panel1.Controls.Add(Label1);
			Panel1.Controls.Add(Label2);
			Panel1.Controls.Add(RadioButton1);
			Panel1.Controls.Add(RadioButton2);
			Panel1.Controls.Add(RadioButton3);
			Panel1.Controls.Add(RadioButton4);
			Panel1.Controls.Add(RadioButton5);
			Panel1.Controls.Add(RadioButton6);
			Panel1.Controls.Add(RadioButton7);
			Panel1.Controls.Add(PictureBox1);
			Panel1.Controls.Add(Button3);
			Panel1.Dock = DockStyle.Bottom;
			Panel1.Location = new System.Drawing.Point(0, 334);
			Panel1.Name = "Panel1";
			Panel1.Size = new System.Drawing.Size(776, 216);
			Panel1.TabIndex = 3;
			//
			//Button2
			//
			Button2.Anchor = ((AnchorStyles)(AnchorStyles.Bottom | AnchorStyles.Left));
			Button2.BackColor = System.Drawing.Color.WhiteSmoke;
			Button2.Cursor = System.Windows.Forms.Cursors.Hand;
			Button2.FlatStyle = FlatStyle.Flat;
			Button2.Font = new System.Drawing.Font("Verdana", 9f, FontStyle.Bold, GraphicsUnit.Point, 0);
			Button2.Location = new System.Drawing.Point(168, 176);
			Button2.Name = "Button2";
			Button2.Size = new System.Drawing.Size(144, 24);
			Button2.TabIndex = 2;
			Button2.Text = "Cargar selección";
			//
			//Button4
			//
			Button4.Anchor = ((AnchorStyles)(AnchorStyles.Bottom | AnchorStyles.Right));
			Button4.BackColor = System.Drawing.Color.Gold;
			Button4.Cursor = System.Windows.Forms.Cursors.Hand;
			Button4.FlatStyle = FlatStyle.Flat;
			Button4.Font = new System.Drawing.Font("Verdana", 9f, FontStyle.Bold, GraphicsUnit.Point, 0);
			Button4.Location = new System.Drawing.Point(560, 152);
			Button4.Name = "Button4";
			Button4.Size = new System.Drawing.Size(88, 23);
			Button4.TabIndex = 2;
			Button4.Text = "Maximizar";
			//
			//Button5
			//
			Button5.Anchor = ((AnchorStyles)(AnchorStyles.Bottom | AnchorStyles.Right));
			Button5.BackColor = System.Drawing.Color.Gold;
			Button5.Cursor = System.Windows.Forms.Cursors.Hand;
			Button5.FlatStyle = FlatStyle.Flat;
			Button5.Font = new System.Drawing.Font("Verdana", 9f, FontStyle.Bold, GraphicsUnit.Point, 0);
			Button5.Location = new System.Drawing.Point(664, 152);
			Button5.Name = "Button5";
			Button5.Size = new System.Drawing.Size(88, 23);
			Button5.TabIndex = 2;
			Button5.Text = "Minimizar";
			//
			//Label1
			//
			Label1.BackColor = System.Drawing.Color.LightSlateGray;
			Label1.BorderStyle = BorderStyle.FixedSingle;
			Label1.Cursor = System.Windows.Forms.Cursors.Hand;
			Label1.ForeColor = System.Drawing.Color.WhiteSmoke;
			Label1.Location = new System.Drawing.Point(280, 128);
			Label1.Name = "Label1";
			Label1.Size = new System.Drawing.Size(32, 18);
			Label1.TabIndex = 14;
			Label1.Text = "....";
			Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			ToolTip1.SetToolTip(Label1, "Cambiar ruta de acceso..");
			//
			//Label2
			//
			Label2.BackColor = System.Drawing.Color.LightSlateGray;
			Label2.BorderStyle = BorderStyle.FixedSingle;
			Label2.Cursor = System.Windows.Forms.Cursors.Hand;
			Label2.ForeColor = System.Drawing.Color.WhiteSmoke;
			Label2.Location = new System.Drawing.Point(280, 152);
			Label2.Name = "Label2";
			Label2.Size = new System.Drawing.Size(32, 18);
			Label2.TabIndex = 13;
			Label2.Text = "....";
			Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			ToolTip1.SetToolTip(Label2, "Cambiar ruta de acceso..");
			//
			//RadioButton1
			//
			RadioButton1.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton1.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton1.Location = new System.Drawing.Point(16, 32);
			RadioButton1.Name = "RadioButton1";
			RadioButton1.Size = new System.Drawing.Size(296, 16);
			RadioButton1.TabIndex = 7;
			RadioButton1.Text = "Simulador de Batallas";
			//
			//RadioButton2
			//
			RadioButton2.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton2.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton2.Location = new System.Drawing.Point(16, 104);
			RadioButton2.Name = "RadioButton2";
			RadioButton2.Size = new System.Drawing.Size(296, 16);
			RadioButton2.TabIndex = 11;
			RadioButton2.Text = "Calculadora de Puntos";
			//
			//RadioButton3
			//
			RadioButton3.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton3.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton3.Location = new System.Drawing.Point(16, 80);
			RadioButton3.Name = "RadioButton3";
			RadioButton3.Size = new System.Drawing.Size(296, 16);
			RadioButton3.TabIndex = 9;
			RadioButton3.Text = "Compresor de Informes";
			//
			//RadioButton4
			//
			RadioButton4.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton4.Checked = true;
			RadioButton4.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton4.Location = new System.Drawing.Point(16, 8);
			RadioButton4.Name = "RadioButton4";
			RadioButton4.Size = new System.Drawing.Size(296, 16);
			RadioButton4.TabIndex = 6;
			RadioButton4.TabStop = true;
			RadioButton4.Text = "Norvel's OGame Calculator";
			//
			//RadioButton5
			//
			RadioButton5.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton5.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton5.Location = new System.Drawing.Point(16, 56);
			RadioButton5.Name = "RadioButton5";
			RadioButton5.Size = new System.Drawing.Size(296, 16);
			RadioButton5.TabIndex = 8;
			RadioButton5.Text = "Simulador de Misiles";
			//
			//RadioButton6
			//
			RadioButton6.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton6.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton6.Location = new System.Drawing.Point(16, 128);
			RadioButton6.Name = "RadioButton6";
			RadioButton6.Size = new System.Drawing.Size(296, 16);
			RadioButton6.TabIndex = 10;
			RadioButton6.Text = "CalculOGametro de Martín Lobo";
			//
			//RadioButton7
			//
			RadioButton7.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			RadioButton7.ForeColor = System.Drawing.Color.WhiteSmoke;
			RadioButton7.Location = new System.Drawing.Point(16, 152);
			RadioButton7.Name = "RadioButton7";
			RadioButton7.Size = new System.Drawing.Size(248, 16);
			RadioButton7.TabIndex = 12;
			RadioButton7.Text = "Aplicación Externa";
			//
			//Button3
			//
			Button3.Anchor = ((AnchorStyles)(AnchorStyles.Bottom | AnchorStyles.Left));
			Button3.BackColor = System.Drawing.Color.WhiteSmoke;
			Button3.Cursor = System.Windows.Forms.Cursors.Hand;
			Button3.FlatStyle = FlatStyle.Flat;
			Button3.Font = new System.Drawing.Font("Verdana", 9f, FontStyle.Bold, GraphicsUnit.Point, 0);
			Button3.Location = new System.Drawing.Point(16, 176);
			Button3.Name = "Button3";
			Button3.Size = new System.Drawing.Size(144, 24);
			Button3.TabIndex = 2;
			Button3.Text = "Inicio";
			//
			//Panel2
			//
			Panel2.BorderStyle = BorderStyle.FixedSingle;
			Panel2.Controls.Add(web);
			Panel2.Controls.Add(Panel3);
			Panel2.Dock = DockStyle.Fill;
			Panel2.Location = new System.Drawing.Point(0, 0);
			Panel2.Name = "Panel2";
			Panel2.Size = new System.Drawing.Size(776, 334);
			Panel2.TabIndex = 4;
			//
			//web
			//
			web.ContainingControl = this;
			web.Enabled = true;
			web.Location = new System.Drawing.Point(24, 56);
			web.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("web.OcxState")));
			web.Size = new System.Drawing.Size(300, 150);
			web.TabIndex = 2;
			//
			//Panel3
			//
			Panel3.BorderStyle = BorderStyle.FixedSingle;
			Panel3.Dock = DockStyle.Top;
			Panel3.Location = new System.Drawing.Point(0, 0);
			Panel3.Name = "Panel3";
			Panel3.Size = new System.Drawing.Size(774, 16);
			Panel3.TabIndex = 1;
			//
			//Form1
			//
			AutoScale = false;
			this.AutoScaleBaseSize = new System.Drawing.Size(7, 15);
			this.BackColor = System.Drawing.Color.FromArgb(29, 35, 47);
			this.ClientSize = new System.Drawing.Size(776, 550);
			this.Controls.Add(Panel2);
			this.Controls.Add(Panel1);
			this.Font = new System.Drawing.Font("Verdana", 9f, FontStyle.Bold, GraphicsUnit.Point, 0);
			this.FormBorderStyle = FormBorderStyle.FixedToolWindow;
			this.Icon = (System.Drawing.Icon)resources.GetObject("$this.Icon");
			this.MinimumSize = new System.Drawing.Size(776, 550);
			this.Name = "Form1";
			this.StartPosition = FormStartPosition.CenterScreen;
			this.Text = "   OGC2006 - Utilidades Externas";
			Panel1.ResumeLayout(false);
			Panel2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)web).EndInit();
			this.ResumeLayout(false);
		}
		#endregion

		/// <summary>
		/// Ends the whole application through EndApp rather than closing only this form.
		/// </summary>
		private void Button1_Click(System.Object sender, System.EventArgs e)
		{
			Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();

		}

		private void Form1_Load(System.Object sender, System.EventArgs e)
		{
			// Docking here replaces the designer's fixed 300x150 size, so the browser fills
			// Panel2.
			web.Dock = DockStyle.Fill;
			try {
				// The file is opened relative to the current working directory. If it is missing
				// or unreadable, control goes to the catch below; if it is empty, the check below
				// handles it. Both paths end the application.
				var reader = new System.IO.StreamReader("actual.ogc");
				user = reader.ReadToEnd();
				reader.Close();
				if (user == "") {
					Microsoft.VisualBasic.Interaction.MsgBox(
						"OGAME CALCULATOR 2006, no esta ejecutandose", Microsoft.VisualBasic.MsgBoxStyle.Critical,
						"Atención");
					Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
				}
			} catch (Exception) {
				Microsoft.VisualBasic.Interaction.MsgBox(
					"OGAME CALCULATOR 2006, no esta ejecutandose", Microsoft.VisualBasic.MsgBoxStyle.Critical,
					"Atención");
				Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
			}
			// Reached only when the file check passed, because EndApp does not return.
			web.Navigate(dir_inicio);
			WindowState = FormWindowState.Maximized;

		}

		private void Button4_Click(System.Object sender, System.EventArgs e)
		{
			WindowState = FormWindowState.Maximized;

		}

		private void Button5_Click(System.Object sender, System.EventArgs e)
		{
			WindowState = FormWindowState.Normal;

		}

		private void Button2_Click(System.Object sender, System.EventArgs e)
		{
			// Example: after RadioButton6 is checked, tipo is 2 and the click calls externo1; with
			// tipo 0, no case matches and the click does nothing.
			switch (tipo) {
				case 1:
					web.Navigate(direccion);
					break;
				case 2:
					externo1();
					break;
				case 3:
					externo2();
					break;
			}

		}

		public void externo1()
		{
			// The outer catch handles a missing or unreadable externo1.ogc, and the inner catch
			// handles a failed Process.Start. Both ask for a path and save it unless the prompt
			// returns an empty string, which is also what InputBox returns on Cancel. Neither
			// launches the new path, so the user clicks load again to run it.
			try {
				cargar_dir_calculogametro();
				try {
					// The whole text of externo1.ogc is used as the path unchanged, which is why
					// guardar_dir_calculogametro writes it without a line ending.
					Process.Start(pexterno1);
				} catch (Exception) {
					pexterno1 = Microsoft.VisualBasic.Interaction.InputBox(
						"Programa, no encontrado en la dirección por defecto. Introduce la dirección del archivo \'CalculOGametro.exe\'",
						"Programa No encontrado", "C:\\Archivos de programa\\CalculOGametro\\CalculOGametro.exe", -1, -1);
					if (pexterno1 == "") {
						Microsoft.VisualBasic.Interaction.MsgBox("Acción cancelada", Microsoft.VisualBasic.MsgBoxStyle.Information,
							"Aviso");
					} else {
						guardar_dir_calculogametro();
						Microsoft.VisualBasic.Interaction.MsgBox("Dirección actualizada con éxito",
							Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
					}
				}
			} catch (Exception) {
				pexterno1 = Microsoft.VisualBasic.Interaction.InputBox(
					"Programa, no encontrado en la dirección por defecto. Introduce la dirección del archivo \'CalculOGametro.exe\'",
					"Programa No encontrado", "C:\\Archivos de programa\\CalculOGametro\\CalculOGametro.exe", -1, -1);
				if (pexterno1 == "") {
					Microsoft.VisualBasic.Interaction.MsgBox("Acción cancelada", Microsoft.VisualBasic.MsgBoxStyle.Information,
						"Aviso");
				} else {
					guardar_dir_calculogametro();
					Microsoft.VisualBasic.Interaction.MsgBox("Dirección actualizada con éxito",
						Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
				}
			}
		}

		/// <summary>
		/// Throws if externo1.ogc cannot be opened; externo1 relies on that to fall into its path
		/// prompt.
		/// </summary>
		public void cargar_dir_calculogametro()
		{
			var reader = new System.IO.StreamReader("externo1.ogc");

			pexterno1 = reader.ReadToEnd();

			reader.Close();
		}

		/// <summary>
		/// Creates or overwrites externo1.ogc with pexterno1.
		/// </summary>
		public void guardar_dir_calculogametro()
		{
			// File number 1 is fixed. Access and share are the defaults, and -1 keeps the default
			// record length.
			Microsoft.VisualBasic.FileSystem.FileOpen(1, "externo1.ogc", Microsoft.VisualBasic.OpenMode.Output,
				Microsoft.VisualBasic.OpenAccess.Default, Microsoft.VisualBasic.OpenShare.Default, -1);
			// Print writes the text with no line ending, so a later ReadToEnd returns exactly the
			// saved path.
			Microsoft.VisualBasic.FileSystem.Print(1, pexterno1);

			// FileClose with no arguments closes every file opened through FileSystem, which frees
			// file number 1 for guardar_dir_externo2.
			Microsoft.VisualBasic.FileSystem.FileClose();

		}

		/// <summary>
		/// Same flow as externo1 for the second program and externo2.ogc; the prompt's default is a
		/// folder rather than a program file.
		/// </summary>
		public void externo2()
		{
			try {
				cargar_dir_externo2();
				try {
					Process.Start(pexterno2);
				} catch (Exception) {
					pexterno2 = Microsoft.VisualBasic.Interaction.InputBox(
						"Programa, no encontrado en la dirección por defecto. Introduce la dirección del archivo.",
						"Programa No encontrado", "C:\\Archivos de programa\\", -1, -1);
					if (pexterno2 == "") {
						Microsoft.VisualBasic.Interaction.MsgBox("Acción cancelada", Microsoft.VisualBasic.MsgBoxStyle.Information,
							"Aviso");
					} else {
						guardar_dir_externo2();
						Microsoft.VisualBasic.Interaction.MsgBox("Dirección actualizada con éxito",
							Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
					}
				}
			} catch (Exception) {
				pexterno2 = Microsoft.VisualBasic.Interaction.InputBox(
					"Programa, no encontrado en la dirección por defecto. Introduce la dirección del archivo.", "Programa No encontrado",
					"C:\\Archivos de programa\\", -1, -1);
				if (pexterno2 == "") {
					Microsoft.VisualBasic.Interaction.MsgBox("Acción cancelada", Microsoft.VisualBasic.MsgBoxStyle.Information,
						"Aviso");
				} else {
					guardar_dir_externo2();
					Microsoft.VisualBasic.Interaction.MsgBox("Dirección actualizada con éxito",
						Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
				}
			}
		}

		public void cargar_dir_externo2()
		{
			var reader = new System.IO.StreamReader("externo2.ogc");

			pexterno2 = reader.ReadToEnd();

			reader.Close();
		}

		public void guardar_dir_externo2()
		{
			// File number 1 can be reused because each save method closes it before returning.
			Microsoft.VisualBasic.FileSystem.FileOpen(1, "externo2.ogc", Microsoft.VisualBasic.OpenMode.Output,
				Microsoft.VisualBasic.OpenAccess.Default, Microsoft.VisualBasic.OpenShare.Default, -1);
			Microsoft.VisualBasic.FileSystem.Print(1, pexterno2);

			Microsoft.VisualBasic.FileSystem.FileClose();

		}

		/// <summary>
		/// Sets the first program's path directly, without trying to launch it. An empty result
		/// leaves externo1.ogc unchanged but still clears pexterno1; that does no harm, because
		/// externo1 reloads the path from the file before each launch.
		/// </summary>
		private void Label1_Click(System.Object sender, System.EventArgs e)
		{
			pexterno1 = Microsoft.VisualBasic.Interaction.InputBox(
				"Introduce la dirección del archivo \'CalculOGametro.exe\'", "Programa No encontrado", "C:\\Archivos de programa\\", -1,
				-1);
			if (pexterno1 == "") {
				Microsoft.VisualBasic.Interaction.MsgBox("Acción cancelada", Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
			} else {
				guardar_dir_calculogametro();
				Microsoft.VisualBasic.Interaction.MsgBox("Dirección actualizada con éxito",
					Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
			}

		}

		/// <summary>
		/// Sets the second program's path directly, with the same empty-result behavior as
		/// Label1_Click.
		/// </summary>
		private void Label2_Click(System.Object sender, System.EventArgs e)
		{
			pexterno2 = Microsoft.VisualBasic.Interaction.InputBox("Introduce la dirección del archivo.", "Programa No encontrado",
				"C:\\Archivos de programa\\", -1, -1);
			if (pexterno2 == "") {
				Microsoft.VisualBasic.Interaction.MsgBox("Acción cancelada", Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
			} else {
				guardar_dir_externo2();
				Microsoft.VisualBasic.Interaction.MsgBox("Dirección actualizada con éxito",
					Microsoft.VisualBasic.MsgBoxStyle.Information, "Aviso");
			}

		}

		/// <summary>
		/// Each option handler runs both when its button is checked and when it is unchecked, and
		/// does not test Checked. Web options set the page address and tipo 1.
		/// </summary>
		private void RadioButton4_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			direccion = "http://www.norvelcity.example/index.php?tag=calc";
			tipo = 1;

		}

		private void RadioButton1_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			direccion = "http://drago-sim.com/index.php?lang=spanish";
			tipo = 1;

		}

		private void RadioButton5_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			direccion = "http://ogtools.com/missile.php";
			tipo = 1;

		}

		private void RadioButton3_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			direccion = "http://www.mecahost.net/batallasOgame.php";
			tipo = 1;

		}

		private void RadioButton2_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			direccion = "http://ogpcalc.php5.cz/index.php";
			tipo = 1;

		}

		/// <summary>
		/// Leaves direccion as it was; Button2_Click reads direccion only when tipo is 1.
		/// </summary>
		private void RadioButton6_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			tipo = 2;
		}

		private void RadioButton7_CheckedChanged(System.Object sender, System.EventArgs e)
		{
			tipo = 3;

		}

		/// <summary>
		/// Goes back to the start page whatever the current selection; tipo and direccion stay as
		/// they are.
		/// </summary>
		private void Button3_Click(System.Object sender, System.EventArgs e)
		{
			web.Navigate(dir_inicio);

		}

	}

}
