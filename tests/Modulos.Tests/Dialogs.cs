using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace Modulos.Tests
{
	/// <summary>
	/// Test helper: answers the modal MsgBox and InputBox dialogs that the handlers open, so that no
	/// test waits for a person. In a child process it echoes each dialog to standard output, for the
	/// test that started it to read.
	/// </summary>
	public class Dialogs : IDisposable
	{
		public readonly List<string> Messages = new List<string>();
		public readonly Queue<string> Inputs = new Queue<string>();
		public bool Echo;
		readonly List<Form> seen = new List<Form>();
		readonly System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 50 };

		public Dialogs()
		{
			timer.Tick += delegate
			{
				// Only the last modal window opened: the one in front, waiting for an answer.
				Form f = Application.OpenForms.Cast<Form>().LastOrDefault(v => v.Modal && v.Visible);
				if (f != null && !seen.Contains(f))
				{
					seen.Add(f);
					if (f.GetType().Name == "MessageBoxForm")
					{
						string text = (string)f.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(f);
						Messages.Add(text);
						if (Echo) Console.WriteLine("MSG " + text);
					}
					else
						f.Controls.OfType<TextBox>().First().Text = Inputs.Dequeue();
					f.DialogResult = DialogResult.OK;
				}
			};
			timer.Start();
		}

		/// <summary>Pumps the message queue until the condition holds or the time is up.</summary>
		public static bool WaitFor(Func<bool> condition, int ms = 10000)
		{
			DateTime end = DateTime.Now.AddMilliseconds(ms);
			while (!condition())
			{
				if (DateTime.Now > end) return false;
				Application.DoEvents();
				Thread.Sleep(10);
			}
			return true;
		}

		/// <summary>
		/// Runs the program's own Main in a child process started in the given folder, for the
		/// steps that end the process, and returns what it wrote.
		/// </summary>
		public static string RunChild(Type form, string folder, string click = "")
		{
			var info = new ProcessStartInfo("mono", "\"" + Assembly.GetExecutingAssembly().Location + "\" " + form.AssemblyQualifiedName.Replace(" ", "") + " " + click)
			{
				UseShellExecute = false,
				RedirectStandardOutput = true,
				WorkingDirectory = folder
			};
			Process p = Process.Start(info);
			string output = p.StandardOutput.ReadToEnd();
			if (!p.WaitForExit(60000)) p.Kill();
			return output;
		}

		/// <summary>
		/// Child process entry: runs the given form's Main with the dialogs echoed and, when a member
		/// name follows, clicks that button once the window is up.
		/// </summary>
		public static void Main(string[] args)
		{
			if (args.Length > 1)
			{
				EventHandler click = null;
				click = delegate
				{
					if (Application.OpenForms.Count == 0) return;
					Application.Idle -= click;
					Form f = Application.OpenForms[0];
					Console.WriteLine("CLICK " + args[1]);
					((Button)f.GetType().GetProperty(args[1], BindingFlags.Instance | BindingFlags.NonPublic).GetValue(f)).PerformClick();
				};
				Application.Idle += click;
			}
			using (new Dialogs { Echo = true })
				Type.GetType(args[0]).GetMethod("Main").Invoke(null, null);
			Console.WriteLine("END");
		}

		public void Dispose()
		{
			timer.Dispose();
		}
	}
}
