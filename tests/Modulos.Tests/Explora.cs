using System;
using System.IO;
using Xunit;

namespace Modulos.Tests
{
	public class Explora
	{
		[Fact]
		public void X()
		{
			Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory;
			File.WriteAllText("actual.ogc", "pepe");
			var f = new OGCU2006.Form1();
			f.Show();
			foreach (var rb in new[] { f.RadioButton1, f.RadioButton2, f.RadioButton3, f.RadioButton5, f.RadioButton4 })
			{
				rb.Checked = true;
				f.Button2.PerformClick();
				Console.WriteLine(rb.Text + " => " + f.web.Text);
			}
			File.Delete("externo1.ogc");
			using (var d = new Dialogs())
			{
				d.Inputs.Enqueue("/bin/true");
				f.RadioButton6.Checked = true;
				f.Button2.PerformClick();
				Console.WriteLine("rb6 => " + f.web.Text + " msgs " + string.Join("|", d.Messages) + " file " + File.ReadAllText("externo1.ogc"));
			}
		}
	}
}
