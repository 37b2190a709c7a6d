// Stand-in for the web engine behind Mono's WebBrowser control, which loads it as the assembly
// mono-webkit when MONO_BROWSER_ENGINE=webkit is set. It draws and fetches nothing: it keeps the
// history of addresses, and for each page it shows it raises the load events and writes the
// address to standard output.
using System;
using System.Collections.Generic;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
	public class WebBrowser : IWebBrowser, INavigation
	{
		readonly List<string> history = new List<string> ();
		int current = -1;

		public bool Load (IntPtr handle, int width, int height) { return true; }
		public INavigation Navigation { get { return this; } }

		public void Go (string url)
		{
			Uri uri;
			if (!Uri.TryCreate (url, UriKind.Absolute, out uri) && !Uri.TryCreate ("http://" + url, UriKind.Absolute, out uri))
				return;
			history.RemoveRange (current + 1, history.Count - current - 1);
			history.Add (uri.ToString ());
			Move (1);
		}

		public bool Back () { return Move (-1); }
		public bool Forward () { return Move (1); }
		public void Reload (ReloadOption option) { Move (0); }
		public bool CanGoBack { get { return current > 0; } }
		public bool CanGoForward { get { return current < history.Count - 1; } }
		public int HistoryCount { get { return history.Count; } }

		// Shows the page `step` away from the current one, if there is one.
		bool Move (int step)
		{
			if (current + step < 0 || current + step >= history.Count)
				return false;
			current += step;
			string uri = history [current];
			Console.WriteLine ("page: " + uri);
			LoadStarted?.Invoke (this, new LoadStartedEventArgs (uri, null));
			LoadCommited?.Invoke (this, new LoadCommitedEventArgs (uri));
			LoadFinished?.Invoke (this, new LoadFinishedEventArgs (uri));
			return true;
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
		public IDocument Document { get { return null; } }
		public bool Initialized { get { return false; } }
		public bool Offline { get; set; }
		public IWindow Window { get { return null; } }

		public event AlertEventHandler Alert;
		public event ContextMenuEventHandler ContextMenuShown;
		public event CreateNewWindowEventHandler CreateNewWindow;
		public event EventHandler Focus;
		public event NodeEventHandler KeyDown, KeyPress, KeyUp;
		public event NodeEventHandler MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
		public event LoadCommitedEventHandler LoadCommited;
		public event LoadFinishedEventHandler LoadFinished;
		public event LoadStartedEventHandler LoadStarted;
		public event NavigationRequestedEventHandler NavigationRequested;
		public event ProgressChangedEventHandler ProgressChanged;
		public event SecurityChangedEventHandler SecurityChanged;
		public event StatusChangedEventHandler StatusChanged;
	}
}
