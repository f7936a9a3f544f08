/*
 * Tests the utilities form OGCU2006.Form1, shown afresh for every test after actual.ogc is
 * written. Radio buttons choose a tool that Button2 opens. Web tools are checked through the
 * browser pane's address. External programs are checked through the path saved in externo1.ogc or
 * externo2.ogc, with a Dialogs instance answering the input boxes and recording the messages.
 * Steps that end the process run in a child process.
 */
using System;
using System.IO;
using System.Windows.Forms;
using Xunit;

namespace Modulos.Tests
{
	/// <summary>The utilities window OGCU2006 (U1 to U4).</summary>
	public class UtilidadesTests
	{
		readonly OGCU2006.Form1 f;

		public UtilidadesTests()
		{
			Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory;
			// Non-empty text lets the form open instead of ending.
			File.WriteAllText("actual.ogc", "pepe");
			f = new OGCU2006.Form1();
			f.Show();
		}

		[Fact]
		public void EndsWithoutALoggedInUser()
		{
			foreach (bool emptyFile in new[] { false, true })
			{
				// This reuses the help tests' folders, which works because the assembly turns off
				// parallel test runs.
				string output = Dialogs.RunChild(typeof(OGCU2006.Form1), AyudaTests.WithoutUser(emptyFile));
				Assert.Contains("MSG OGAME CALCULATOR 2006, no esta ejecutandose", output);
				Assert.DoesNotContain("END", output);
			}
		}

		[Fact]
		public void WebToolsAndStartPage()
		{
			Assert.Equal("http://www.ogcalc-help.example/ogcalculator/ayuda_alianza3.html", f.web.Text);
			// The checked radio button decides which address Button2 sends the pane to.
			f.RadioButton1.Checked = true;
			f.Button2.PerformClick();
			Assert.Equal("http://drago-sim.com/index.php?lang=spanish", f.web.Text);
			f.RadioButton5.Checked = true;
			f.Button2.PerformClick();
			Assert.Equal("http://ogtools.com/missile.php", f.web.Text);
			// Button3 sends the pane back to the start page.
			f.Button3.PerformClick();
			Assert.Equal("http://www.ogcalc-help.example/ogcalculator/ayuda_alianza3.html", f.web.Text);
			f.Hide();
		}

		[Fact]
		public void ExternalProgramAskedForSavedAndStarted()
		{
			// With no saved path, the first press asks for one.
			File.Delete("externo1.ogc");
			using (var d = new Dialogs())
			{
				f.RadioButton6.Checked = true;
				// The answer is queued before the click because the Dialogs timer fills the input
				// box while PerformClick waits in the modal loop.
				d.Inputs.Enqueue("/nowhere/CalculOGametro.exe");
				f.Button2.PerformClick();
				Assert.Equal("/nowhere/CalculOGametro.exe", File.ReadAllText("externo1.ogc"));
				// The second press asks again although externo1.ogc now exists. An empty answer
				// gives the cancel message and leaves the saved path as it was.
				d.Inputs.Enqueue("");
				f.Button2.PerformClick();
				Assert.Equal("Acción cancelada", d.Messages[d.Messages.Count - 1]);
				Assert.Equal("/nowhere/CalculOGametro.exe", File.ReadAllText("externo1.ogc"));
				// With a path that exists, the press neither asks nor shows a message, so the
				// queue stays empty and only the two earlier messages are recorded.
				File.WriteAllText("externo1.ogc", "/bin/true");
				f.Button2.PerformClick();
				Assert.Empty(d.Inputs);
				Assert.Equal(new[] { "Dirección actualizada con éxito", "Acción cancelada" }, d.Messages);
			}
			f.Hide();
		}

		[Fact]
		public void LabelsSetThePathDirectly()
		{
			File.Delete("externo2.ogc");
			using (var d = new Dialogs())
			{
				d.Inputs.Enqueue("/opt/otro.exe");
				// Label has no PerformClick, so the protected OnClick is called through
				// reflection; one answer is asked for, saved and confirmed.
				f.Label2.GetType().GetMethod("OnClick", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(f.Label2, new object[] { EventArgs.Empty });
				Assert.Equal("/opt/otro.exe", File.ReadAllText("externo2.ogc"));
				Assert.Equal("Dirección actualizada con éxito", Assert.Single(d.Messages));
			}
			f.Hide();
		}

		[Fact]
		public void WindowButtons()
		{
			f.Button5.PerformClick();
			Assert.Equal(FormWindowState.Normal, f.WindowState);
			f.Button4.PerformClick();
			Assert.Equal(FormWindowState.Maximized, f.WindowState);
			f.Hide();
			// Button1 ends the process, so it is checked in a child process.
			string output = Dialogs.RunChild(typeof(OGCU2006.Form1), Environment.CurrentDirectory, "Button1");
			Assert.Equal("CLICK Button1", output.Trim());
		}
	}
}
