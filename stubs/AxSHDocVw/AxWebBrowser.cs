// Stand-in for the Internet Explorer ActiveX browser control (AxSHDocVw.AxWebBrowser), which
// needs COM and Windows. It renders no page: it keeps the last address it was sent to and shows
// it as its text, so that a person sees which page each pane would hold. Only the members that
// the three programs call are here.
using System.ComponentModel;
using System.Windows.Forms;

namespace AxSHDocVw
{
	public class AxWebBrowser : Label, ISupportInitialize
	{
		public AxHost.State OcxState { get; set; }

		public ContainerControl ContainingControl { get; set; }

		public void BeginInit() { }

		public void EndInit() { }

		public void Navigate(string URL)
		{
			Text = URL;
		}

		public void Navigate(string URL, ref object Flags, ref object TargetFrameName, ref object PostData, ref object Headers)
		{
			Navigate(URL);
		}
	}
}
