/*
 * Tests the help form OGCH2006.Form1 with a working directory where actual.ogc is written by
 * relative path. Steps that keep the form open are checked in-process by reading which address its
 * browser pane holds after each button click. Steps that end the process run the form's Main in a
 * child process through Dialogs.RunChild, and the test reads what that process echoed.
 */
using System;
using System.IO;
using System.Windows.Forms;
using Xunit;

namespace Modulos.Tests
{
	/// <summary>The help window OGCH2006 (H1, H2).</summary>
	public class AyudaTests
	{
		public AyudaTests()
		{
			// xUnit builds a new instance for every test, so every test starts in the test output
			// folder where actual.ogc is written.
			Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory;
		}

		/// <summary>A folder where the calculator has no user logged in: no actual.ogc, or an empty one.</summary>
		public static string WithoutUser(bool emptyFile)
		{
			// The bool turns into True or False in the name, so the missing-file and empty-file
			// cases get separate folders.
			string folder = Path.Combine(Path.GetTempPath(), "sinusuario" + emptyFile);
			Directory.CreateDirectory(folder);
			// File.Delete does nothing when the file is absent, so a folder left over from an
			// earlier run is reset the same way.
			File.Delete(Path.Combine(folder, "actual.ogc"));
			if (emptyFile) File.WriteAllText(Path.Combine(folder, "actual.ogc"), "");
			return folder;
		}

		[Fact]
		public void EndsWithoutALoggedInUser()
		{
			foreach (bool emptyFile in new[] { false, true })
			{
				// The dialog text comes back as an MSG line; no END line means Dialogs.Main never
				// got past the form's Main.
				string output = Dialogs.RunChild(typeof(OGCH2006.Form1), WithoutUser(emptyFile));
				Assert.Contains("MSG OGAME CALCULATOR 2006, no esta ejecutandose", output);
				Assert.DoesNotContain("END", output);
			}
		}

		[Fact]
		public void ButtonsLoadTheirPages()
		{
			// Non-empty text here lets the form open, unlike the WithoutUser folders.
			File.WriteAllText("actual.ogc", "pepe");
			var f = new OGCH2006.Form1();
			f.Show();
			// web1 shows as its Text the last address it was sent to, so this reads the start
			// page.
			Assert.Equal("http://www.ogcalc.example/ogcalculator/ayuda_alianza2.html", f.web1.Text);
			f.Button3.PerformClick();
			Assert.Equal("http://www.ogcalc.example/docs/ogcayuda.pdf", f.web1.Text);
			f.Button2.PerformClick();
			Assert.Equal("http://board.ogame.com.es", f.web1.Text);
			f.Button7.PerformClick();
			Assert.Equal("http://www.ogame-server.com/es.php", f.web1.Text);
			f.Button6.PerformClick();
			Assert.Equal("http://www.ogcalc.example/ogcalculator/ayuda_alianza2.html", f.web1.Text);
			f.Button5.PerformClick();
			Assert.Equal(FormWindowState.Normal, f.WindowState);
			f.Button4.PerformClick();
			Assert.Equal(FormWindowState.Maximized, f.WindowState);
			f.Hide();
		}

		[Fact]
		public void CloseEndsTheHelpWindow()
		{
			File.WriteAllText("actual.ogc", "pepe");
			// Only the CLICK line comes back: Button1 ends the process with no dialog and no END.
			string output = Dialogs.RunChild(typeof(OGCH2006.Form1), Environment.CurrentDirectory, "Button1");
			Assert.Equal("CLICK Button1", output.Trim());
		}
	}
}
