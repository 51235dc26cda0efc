// Stand-in browser engine for Mono's WebBrowser control. Mono's own engine (Gecko through
// gluezilla) is not shipped by Debian, so the control does nothing without one. With
// MONO_BROWSER_ENGINE=webkit, Mono loads the assembly mono-webkit and creates this class.
// It keeps a history, fetches each document with WebClient and shows it as plain text:
// no layout, no DOM, no scripts. It is C# because Visual Basic cannot implement
// IWebBrowser: its CreateNewWindow event's delegate returns a value (error BC31084).
using System;
using System.Collections.Generic;
using System.Net;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
	public class WebBrowser : IWebBrowser, INavigation
	{
		readonly List<string> history = new List<string> ();
		int current = -1;
		TextBox page;

		public bool Load (IntPtr handle, int width, int height)
		{
			page = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill };
			Control.FromHandle (handle).Controls.Add (page);
			return true;
		}

		public INavigation Navigation { get { return this; } }
		public IDocument Document { get { return null; } }
		public IWindow Window { get { return null; } }
		public bool Initialized { get { return page != null; } }

		public void Go (string url)
		{
			Uri uri;
			if (String.IsNullOrEmpty (url))
				url = "about:blank";
			else if (!Uri.TryCreate (url, UriKind.Absolute, out uri))
				url = "http://" + url;
			history.RemoveRange (current + 1, history.Count - current - 1);
			history.Add (new Uri (url).AbsoluteUri);
			current = history.Count - 1;
			Open ();
		}

		public bool Back ()
		{
			if (!CanGoBack)
				return false;
			current--;
			Open ();
			return true;
		}

		public bool Forward ()
		{
			if (!CanGoForward)
				return false;
			current++;
			Open ();
			return true;
		}

		public void Reload (ReloadOption option)
		{
			if (current >= 0)
				Open ();
		}

		public bool CanGoBack { get { return current > 0; } }
		public bool CanGoForward { get { return current < history.Count - 1; } }
		public int HistoryCount { get { return history.Count; } }

		void Open ()
		{
			string uri = history [current];
			LoadStartedEventArgs started = new LoadStartedEventArgs (uri, "");
			if (LoadStarted != null)
				LoadStarted (this, started);
			if (started.Cancel)
				return;
			if (LoadCommited != null)
				LoadCommited (this, new LoadCommitedEventArgs (uri));
			try {
				// Unlike a real engine, which loads in the background, this download blocks the
				// calling thread until it completes or fails.
				using (WebClient client = new WebClient ())
					page.Text = uri == "about:blank" ? "" : client.DownloadString (uri);
			} catch (System.Exception e) {
				page.Text = e.Message;
				if (StatusChanged != null)
					StatusChanged (this, new StatusChangedEventArgs (e.Message, 0));
			}
		}

		public void Go (int index) { }
		public void Go (int index, bool relative) { }
		public void Go (string url, LoadFlags flags) { }
		public void Home () { }
		public void Reload () { }
		public void Stop () { }
		public void Activate () { }
		public void Deactivate () { }
		public void ExecuteScript (string script) { }
		public void FocusIn (FocusOption focus) { }
		public void FocusOut () { }
		public void Render (byte [] data) { }
		public void Render (string html) { }
		public void Render (string html, string uri, string contentType) { }
		public void Resize (int width, int height) { }
		public void Shutdown () { }
		public bool Offline { get; set; }

		public event LoadStartedEventHandler LoadStarted;
		public event LoadCommitedEventHandler LoadCommited;
		public event StatusChangedEventHandler StatusChanged;
#pragma warning disable 67
		public event AlertEventHandler Alert;
		public event ContextMenuEventHandler ContextMenuShown;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event EventHandler Focus;
		public event NodeEventHandler KeyDown;
		public event NodeEventHandler KeyPress;
		public event NodeEventHandler KeyUp;
		public event LoadFinishedEventHandler LoadFinished;
		public event NodeEventHandler MouseClick;
		public event NodeEventHandler MouseDoubleClick;
		public event NodeEventHandler MouseDown;
		public event NodeEventHandler MouseEnter;
		public event NodeEventHandler MouseLeave;
		public event NodeEventHandler MouseMove;
		public event NodeEventHandler MouseUp;
		public event NavigationRequestedEventHandler NavigationRequested;
		public event ProgressChangedEventHandler ProgressChanged;
		public event SecurityChangedEventHandler SecurityChanged;
#pragma warning restore 67
	}
}
