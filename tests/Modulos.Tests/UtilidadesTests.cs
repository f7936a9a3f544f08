using System;
using System.IO;
using Xunit;

namespace Modulos.Tests
{
	public class UtilidadesTests
	{
		public UtilidadesTests()
		{
			Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory;
		}

		[Fact]
		public void OpensTheUtilitiesStartPage()
		{
			File.WriteAllText("actual.ogc", "pepe");
			var f = new OGCU2006.Form1();
			f.Show();
			Assert.Equal("http://www.ogcalc-help.example/ogcalculator/ayuda_alianza3.html", f.web.Text);
			f.Hide();
		}
	}
}
