using System;
using System.IO;
using Xunit;

namespace Modulos.Tests
{
	public class AyudaTests
	{
		public AyudaTests()
		{
			Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory;
		}

		[Fact]
		public void OpensTheHelpStartPage()
		{
			File.WriteAllText("actual.ogc", "pepe");
			var f = new OGCH2006.Form1();
			f.Show();
			Assert.Equal("http://www.ogcalc.example/ogcalculator/ayuda_alianza2.html", f.web1.Text);
			f.Hide();
		}
	}
}
