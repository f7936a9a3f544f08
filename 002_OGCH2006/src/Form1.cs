/*
 * Shows a fixed tool window that hosts a WebBrowser ActiveX control above a bottom panel of
 * buttons that switch pages or window state. The constructor stores the page addresses in fields
 * and hooks the Load event. InitializeComponent then builds the controls, and each button property
 * setter wires its Click handler as the button is assigned. On load the form requires a non-empty
 * actual.ogc file in the working directory and ends the whole application otherwise; only then
 * does it open the start page and maximize.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace OGCH2006
{
	/// <summary>
	/// Descripción breve de Form1.
	/// </summary>
	public class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Browser control whose ActiveX state is loaded from the form's resources in
		/// InitializeComponent; every page shown goes through its Navigate method.
		/// </summary>
		private AxSHDocVw.AxWebBrowser _web1;
		internal virtual AxSHDocVw.AxWebBrowser web1
		{
			get
			{
				return this._web1;
			}
			// Synchronized locks on the form instance for the length of the setter, so concurrent
			// assignments to these control properties run one at a time.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._web1 = value;
			}
		}
		
		private System.Windows.Forms.PictureBox _PictureBox1;
		internal virtual System.Windows.Forms.PictureBox PictureBox1
		{
			get
			{
				return this._PictureBox1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._PictureBox1 = value;
			}
		}
		
		private System.Windows.Forms.Button _Button1;
		internal virtual System.Windows.Forms.Button Button1
		{
			get
			{
				return this._Button1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Detaching from the old button before replacing it stops a replaced button from
				// still running Button1_Click; assigning null only detaches.
				if (this._Button1 != null)
				{
					this._Button1.Click -= new System.EventHandler(this.Button1_Click);
				}
				this._Button1 = value;
				// Attaching here is how the handler gets wired, because InitializeComponent
				// assigns the new Button through this property rather than the field.
				if (this._Button1 != null)
				{
					this._Button1.Click += new System.EventHandler(this.Button1_Click);
				}
			}
		}
		
		private System.Windows.Forms.Button _Button2;
		internal virtual System.Windows.Forms.Button Button2
		{
			get
			{
				return this._Button2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// Same swap pattern as Button1: the old button loses Button2_Click before the new
				// one gains it, so the handler never fires twice.
				if (this._Button2 != null)
				{
					this._Button2.Click -= new System.EventHandler(this.Button2_Click);
				}
				this._Button2 = value;
				if (this._Button2 != null)
				{
					this._Button2.Click += new System.EventHandler(this.Button2_Click);
				}
			}
		}
		
		private System.Windows.Forms.Button _Button3;
		internal virtual System.Windows.Forms.Button Button3
		{
			get
			{
				return this._Button3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (this._Button3 != null)
				{
					this._Button3.Click -= new System.EventHandler(this.Button3_Click);
				}
				this._Button3 = value;
				if (this._Button3 != null)
				{
					this._Button3.Click += new System.EventHandler(this.Button3_Click);
				}
			}
		}
		
		private System.Windows.Forms.Panel _Panel1;
		internal virtual System.Windows.Forms.Panel Panel1
		{
			get
			{
				return this._Panel1;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Panel1 = value;
			}
		}
		
		private System.Windows.Forms.Panel _Panel2;
		internal virtual System.Windows.Forms.Panel Panel2
		{
			get
			{
				return this._Panel2;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Panel2 = value;
			}
		}
		
		private System.Windows.Forms.Button _Button4;
		internal virtual System.Windows.Forms.Button Button4
		{
			get
			{
				return this._Button4;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (this._Button4 != null)
				{
					this._Button4.Click -= new System.EventHandler(this.Button4_Click);
				}
				this._Button4 = value;
				if (this._Button4 != null)
				{
					this._Button4.Click += new System.EventHandler(this.Button4_Click);
				}
			}
		}
		
		private System.Windows.Forms.Button _Button5;
		internal virtual System.Windows.Forms.Button Button5
		{
			get
			{
				return this._Button5;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (this._Button5 != null)
				{
					this._Button5.Click -= new System.EventHandler(this.Button5_Click);
				}
				this._Button5 = value;
				if (this._Button5 != null)
				{
					this._Button5.Click += new System.EventHandler(this.Button5_Click);
				}
			}
		}
		
		private System.Windows.Forms.Panel _Panel3;
		internal virtual System.Windows.Forms.Panel Panel3
		{
			get
			{
				return this._Panel3;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Panel3 = value;
			}
		}
		/// <summary>
		/// Address opened by Button3, labelled "OGC 2006".
		/// </summary>
		private string dirayuda;
		private string foro;
		/// <summary>
		/// Holds the full text of actual.ogc after Form1_Load; only whether it is empty is tested.
		/// </summary>
		private string user;
		private string uso;
		/// <summary>
		/// Address opened by Button2, labelled "Foro Ogame".
		/// </summary>
		private string foro_def;
		/// <summary>
		/// Address opened by Button7, labelled "Ogame Server".
		/// </summary>
		private string ogameserver;
		/// <summary>
		/// Start page, opened when the form loads and again by Button6, labelled "Inicio".
		/// </summary>
		private string dir_inicio;
		
		private System.Windows.Forms.Button _Button6;
		internal virtual System.Windows.Forms.Button Button6
		{
			get
			{
				return this._Button6;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (this._Button6 != null)
				{
					this._Button6.Click -= new System.EventHandler(this.Button6_Click);
				}
				this._Button6 = value;
				if (this._Button6 != null)
				{
					this._Button6.Click += new System.EventHandler(this.Button6_Click);
				}
			}
		}
		
		private System.Windows.Forms.Button _Button7;
		internal virtual System.Windows.Forms.Button Button7
		{
			get
			{
				return this._Button7;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (this._Button7 != null)
				{
					this._Button7.Click -= new System.EventHandler(this.Button7_Click);
				}
				this._Button7 = value;
				if (this._Button7 != null)
				{
					this._Button7.Click += new System.EventHandler(this.Button7_Click);
				}
			}
		}
		
		/// <summary>
		/// Variable del diseñador requerida.
		/// </summary>
		private System.ComponentModel.IContainer components = null;
		
		/// <summary>
		/// The ActiveX browser control needs the UI thread to run in a single-threaded apartment,
		/// which this attribute sets for Main.
		/// </summary>
		[System.STAThread()]
		public static void Main ()
		{
			// Runs the message loop until the form closes or EndApp ends the process.
			Application.Run(new Form1());
		}

		public Form1() : base() 
		{
			// Load fires only when the form is first shown, after the constructor has set every
			// address field, so Form1_Load can rely on dir_inicio.
			this.Load += new System.EventHandler(this.Form1_Load);
			dirayuda = "http://www.ogcalc.example/docs/ogcayuda.pdf";
			foro_def = "http://board.ogame.com.es";
			ogameserver = "http://www.ogame-server.com/es.php";
			dir_inicio = "http://www.ogcalc.example/ogcalculator/ayuda_alianza2.html";
			// Builds the controls; assigning the buttons through their properties attaches their
			// Click handlers here.
			InitializeComponent();
			//Agregar cualquier inicialización después de la llamada a InitForm
		}
		
		//Limpiar los recursos que se estén utilizando.
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				// components stays null unless something assigns it; the check avoids calling
				// Dispose on null.
				if (!(components == null))
				{
					components.Dispose();
				}
			}
			// The base call disposes the child controls, including the browser.
			base.Dispose(disposing);
		}

		//NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
		//Puede modificarse utilizando el Diseñador de Windows Forms.
		//No lo modifique con el editor de código.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form1));
			this.web1 = new AxSHDocVw.AxWebBrowser();
			this.PictureBox1 = new System.Windows.Forms.PictureBox();
			this.Button1 = new System.Windows.Forms.Button();
			this.Button2 = new System.Windows.Forms.Button();
			this.Button3 = new System.Windows.Forms.Button();
			this.Panel1 = new System.Windows.Forms.Panel();
			this.Button4 = new System.Windows.Forms.Button();
			this.Button5 = new System.Windows.Forms.Button();
			this.Button6 = new System.Windows.Forms.Button();
			this.Panel2 = new System.Windows.Forms.Panel();
			this.Panel3 = new System.Windows.Forms.Panel();
			this.Button7 = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.web1)).BeginInit();
			this.Panel1.SuspendLayout();
			this.Panel2.SuspendLayout();
			this.SuspendLayout();
			//
			//web1
			//
			this.web1.ContainingControl = this;
			this.web1.Enabled = true;
			this.web1.Location = new System.Drawing.Point(24, 32);
			this.web1.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("web1.OcxState")));
			this.web1.Size = new System.Drawing.Size(552, 248);
			this.web1.TabIndex = 0;
			//
			//PictureBox1
			//
			this.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Bottom;
			this.PictureBox1.Image = ((System.Drawing.Image)(resources.GetObject("PictureBox1.Image")));
			this.PictureBox1.Location = new System.Drawing.Point(16, 16);
			this.PictureBox1.Name = "PictureBox1";
			this.PictureBox1.Size = new System.Drawing.Size(208, 112);
			this.PictureBox1.TabIndex = 1;
			this.PictureBox1.TabStop = false;
			//
			//Button1
			//
			this.Button1.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button1.BackColor = System.Drawing.Color.LightSteelBlue;
			this.Button1.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button1.Location = new System.Drawing.Point(512, 96);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(248, 23);
			this.Button1.TabIndex = 2;
			this.Button1.Text = "Cerrar ayuda";
			//
			//Button2
			//
			this.Button2.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button2.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Button2.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button2.Location = new System.Drawing.Point(640, 16);
			this.Button2.Name = "Button2";
			this.Button2.Size = new System.Drawing.Size(120, 23);
			this.Button2.TabIndex = 2;
			this.Button2.Text = "Foro Ogame";
			//
			//Button3
			//
			this.Button3.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button3.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Button3.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button3.Location = new System.Drawing.Point(512, 16);
			this.Button3.Name = "Button3";
			this.Button3.Size = new System.Drawing.Size(120, 23);
			this.Button3.TabIndex = 2;
			this.Button3.Text = "OGC 2006";
			//
			//Panel1
			//
			this.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel1.Controls.Add(this.PictureBox1);
			this.Panel1.Controls.Add(this.Button1);
			this.Panel1.Controls.Add(this.Button3);
			this.Panel1.Controls.Add(this.Button2);
			this.Panel1.Controls.Add(this.Button4);
			this.Panel1.Controls.Add(this.Button5);
			this.Panel1.Controls.Add(this.Button6);
			this.Panel1.Controls.Add(this.Button7);
			this.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.Panel1.Location = new System.Drawing.Point(0, 414);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(776, 136);
			this.Panel1.TabIndex = 3;
			//
			//Button4
			//
			this.Button4.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button4.BackColor = System.Drawing.Color.Gold;
			this.Button4.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button4.Location = new System.Drawing.Point(512, 72);
			this.Button4.Name = "Button4";
			this.Button4.Size = new System.Drawing.Size(104, 23);
			this.Button4.TabIndex = 2;
			this.Button4.Text = "Maximizar";
			//
			//Button5
			//
			this.Button5.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button5.BackColor = System.Drawing.Color.Gold;
			this.Button5.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button5.Location = new System.Drawing.Point(656, 72);
			this.Button5.Name = "Button5";
			this.Button5.Size = new System.Drawing.Size(104, 23);
			this.Button5.TabIndex = 2;
			this.Button5.Text = "Minimizar";
			//
			//Button6
			//
			this.Button6.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button6.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Button6.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button6.Location = new System.Drawing.Point(512, 40);
			this.Button6.Name = "Button6";
			this.Button6.Size = new System.Drawing.Size(120, 23);
			this.Button6.TabIndex = 2;
			this.Button6.Text = "Inicio";
			//
			//Panel2
			//
			this.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel2.Controls.Add(this.web1);
			this.Panel2.Controls.Add(this.Panel3);
			this.Panel2.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Panel2.Location = new System.Drawing.Point(0, 0);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(776, 414);
			this.Panel2.TabIndex = 4;
			//
			//Panel3
			//
			this.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel3.Dock = System.Windows.Forms.DockStyle.Top;
			this.Panel3.Location = new System.Drawing.Point(0, 0);
			this.Panel3.Name = "Panel3";
			this.Panel3.Size = new System.Drawing.Size(774, 16);
			this.Panel3.TabIndex = 1;
			//
			//Button7
			//
			this.Button7.Anchor = System.Windows.Forms.AnchorStyles.Right | System.Windows.Forms.AnchorStyles.Bottom;
			this.Button7.BackColor = System.Drawing.Color.WhiteSmoke;
			this.Button7.Cursor = System.Windows.Forms.Cursors.Hand;
			this.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
			this.Button7.Location = new System.Drawing.Point(640, 40);
			this.Button7.Name = "Button7";
			this.Button7.Size = new System.Drawing.Size(120, 23);
			this.Button7.TabIndex = 2;
			this.Button7.Text = "Ogame Server";
			//
			//Form1
			//
			this.AutoScale = false;
			this.AutoScaleBaseSize = new System.Drawing.Size(7, 15);
			this.BackColor = System.Drawing.Color.FromArgb(((System.Byte)(29)), ((System.Byte)(35)), ((System.Byte)(47)));
			this.ClientSize = new System.Drawing.Size(776, 550);
			this.Controls.Add(this.Panel2);
			this.Controls.Add(this.Panel1);
			this.Font = new System.Drawing.Font("Verdana", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.MinimumSize = new System.Drawing.Size(776, 550);
			this.Name = "Form1";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "   OGC2006 - Ayuda";
			((System.ComponentModel.ISupportInitialize)(this.web1)).EndInit();
			this.Panel1.ResumeLayout(false);
			this.Panel2.ResumeLayout(false);
			this.ResumeLayout(false);
		}

		#region Código generado por el Diseñador de Windows Forms
		
		/// <summary>
		/// Labelled "Cerrar ayuda", it ends the whole application through the Visual Basic runtime
		/// rather than just closing the form.
		/// </summary>
		private void Button1_Click(object sender, System.EventArgs e)
		{
			Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
		}
		
		private void Form1_Load(object sender, System.EventArgs e)
		{
			// Navigate takes these optional COM arguments by ref, so each needs its own local;
			// Missing.Value tells the control to use its defaults.
			object Flags = System.Reflection.Missing.Value;
			object TargetFrameName = System.Reflection.Missing.Value;
			object PostData = System.Reflection.Missing.Value;
			object Headers = System.Reflection.Missing.Value;
			// Fill docking overrides the fixed location and size from the designer. Panel3 sits
			// later in Panel2's control collection, so it is docked first and the browser fills
			// the rest of Panel2 below that 16-pixel strip.
			web1.Dock = System.Windows.Forms.DockStyle.Fill;
			System.IO.StreamReader a_text_file;
			try
			{
				// The path is relative, so the file is looked for in the current working
				// directory.
				a_text_file = new System.IO.StreamReader("actual.ogc");
				user = a_text_file.ReadToEnd();
				a_text_file.Close();
				// A file holding only spaces or a newline is not empty and passes this check.
				if (user == "")
				{
					Microsoft.VisualBasic.Interaction.MsgBox("OGAME CALCULATOR 2006, no esta ejecutandose", Microsoft.VisualBasic.MsgBoxStyle.Critical, "Atención");
					Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
				}
			}
			catch (System.Exception)
			{
				// Any failure to open or read the file, such as the file not existing, gets the
				// same message and exit as an empty file.
				Microsoft.VisualBasic.Interaction.MsgBox("OGAME CALCULATOR 2006, no esta ejecutandose", Microsoft.VisualBasic.MsgBoxStyle.Critical, "Atención");
				// EndApp terminates the process at once, so the navigation after the try block is
				// reached only when the marker check passed.
				Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
			}
			// Reached only when actual.ogc held some text; loads the start page into the browser.
			this.web1.Navigate(this.dir_inicio, ref Flags, ref TargetFrameName, ref PostData, ref Headers);
			// Maximizing after navigation gives the same window state that Button4 sets.
			this.WindowState = FormWindowState.Maximized;
		}
		
		
		private void Button3_Click(object sender, System.EventArgs e)
		{
			object Flags = System.Reflection.Missing.Value;
			object TargetFrameName = System.Reflection.Missing.Value;
			object PostData = System.Reflection.Missing.Value;
			object Headers = System.Reflection.Missing.Value;
			// Shows the address in dirayuda inside the embedded browser, replacing the current
			// page.
			this.web1.Navigate(this.dirayuda, ref Flags, ref TargetFrameName, ref PostData, ref Headers);
		}
		
		private void Button2_Click(object sender, System.EventArgs e)
		{
			object Flags = System.Reflection.Missing.Value;
			object TargetFrameName = System.Reflection.Missing.Value;
			object PostData = System.Reflection.Missing.Value;
			object Headers = System.Reflection.Missing.Value;
			// Shows the address in foro_def inside the embedded browser.
			this.web1.Navigate(this.foro_def, ref Flags, ref TargetFrameName, ref PostData, ref Headers);
		}
		
		private void Button4_Click(object sender, System.EventArgs e)
		{
			// Sets the same state Form1_Load sets at start.
			this.WindowState = FormWindowState.Maximized;
		}
		
		private void Button5_Click(object sender, System.EventArgs e)
		{
			// Restores the window to Normal size; no handler sets the Minimized state.
			this.WindowState = FormWindowState.Normal;
		}
		
		private void Button6_Click(object sender, System.EventArgs e)
		{
			object Flags = System.Reflection.Missing.Value;
			object TargetFrameName = System.Reflection.Missing.Value;
			object PostData = System.Reflection.Missing.Value;
			object Headers = System.Reflection.Missing.Value;
			// Reloads the start page Form1_Load opened, returning there from any other page.
			this.web1.Navigate(this.dir_inicio, ref Flags, ref TargetFrameName, ref PostData, ref Headers);
		}
		
		private void Button7_Click(object sender, System.EventArgs e)
		{
			object Flags = System.Reflection.Missing.Value;
			object TargetFrameName = System.Reflection.Missing.Value;
			object PostData = System.Reflection.Missing.Value;
			object Headers = System.Reflection.Missing.Value;
			// Shows the address in ogameserver inside the embedded browser.
			this.web1.Navigate(this.ogameserver, ref Flags, ref TargetFrameName, ref PostData, ref Headers);
		}

		#endregion
	}
}
