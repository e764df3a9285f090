// Stand-in for the browser engine that Mono's WebBrowser loads as mono-webkit (none is served
// here): it draws no page, and answers each Go as an engine does, with a load of twenty steps.
// Written in C#, the project's one part that is: Visual Basic cannot implement
// IWebBrowser.CreateNewWindow, whose delegate returns Boolean (BC31084).
using System;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
#pragma warning disable 67
	public class WebBrowser : IWebBrowser, INavigation
	{
		readonly System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 10 };
		string url;
		int step;

		public WebBrowser ()
		{
			timer.Tick += OnTick;
		}

		// Raised one step a tick on the UI thread, after Go has returned.
		void OnTick (object sender, EventArgs e)
		{
			if (step == 0) {
				LoadStarted?.Invoke (this, new LoadStartedEventArgs (url, null));
				LoadCommited?.Invoke (this, new LoadCommitedEventArgs (url));
			} else {
				ProgressChanged?.Invoke (this, new ProgressChangedEventArgs (step, 20));
			}
			if (step++ == 20) {
				timer.Stop ();
				LoadFinished?.Invoke (this, new LoadFinishedEventArgs (url));
			}
		}

		public void Go (string url)
		{
			this.url = url;
			step = 0;
			timer.Stop ();
			timer.Start ();
		}

		// Called when the WebBrowser is disposed: the load under way ends with it.
		public void Shutdown () => timer.Stop ();

		public void Go (string url, LoadFlags flags) => Go (url);
		public bool Load (IntPtr handle, int width, int height) => true;
		public bool Initialized => true;
		public INavigation Navigation => this;
		public IDocument Document => null;
		public IWindow Window => null;
		public bool Offline { get => false; set { } }

		public event AlertEventHandler Alert;
		public event ContextMenuEventHandler ContextMenuShown;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event EventHandler Focus;
		public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
		public event LoadCommitedEventHandler LoadCommited;
		public event LoadFinishedEventHandler LoadFinished;
		public event LoadStartedEventHandler LoadStarted;
		public event NavigationRequestedEventHandler NavigationRequested;
		public event ProgressChangedEventHandler ProgressChanged;
		public event SecurityChangedEventHandler SecurityChanged;
		public event StatusChangedEventHandler StatusChanged;

		public void Activate () { }
		public void Deactivate () { }
		public void ExecuteScript (string script) { }
		public void FocusIn (FocusOption focus) { }
		public void FocusOut () { }
		public void Render (byte[] data) { }
		public void Render (string html) { }
		public void Render (string html, string uri, string contentType) { }
		public void Resize (int width, int height) { }
		public bool Back () => false;
		public bool Forward () => false;
		public void Go (int index) { }
		public void Go (int index, bool relative) { }
		public void Home () { }
		public void Reload () { }
		public void Reload (ReloadOption option) { }
		public void Stop () { }
		public bool CanGoBack => false;
		public bool CanGoForward => false;
		public int HistoryCount => 0;
	}
}
