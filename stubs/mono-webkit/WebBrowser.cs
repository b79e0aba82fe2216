// Stand-in for the web engine behind Mono's WebBrowser control, which Debian no longer ships.
// Mono loads it through its own loading point: with MONO_BROWSER_ENGINE=webkit it loads the
// assembly mono-webkit and creates Mono.WebKit.WebBrowser. It lays out no HTML and runs no
// scripts: it fetches a page (http, https, file) and shows its text, and keeps the history that
// Back, Forward and Refresh walk. It is C#, not Visual Basic, because Visual Basic refuses
// IWebBrowser's CreateNewWindow event, whose delegate returns a value (BC31084).
using System;
using System.Collections.Generic;
using System.Net;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
#pragma warning disable 67 // events that this plain engine never raises
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        int current = -1;
        TextBox page;

        public bool Load(IntPtr handle, int width, int height)
        {
            page = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, Dock = DockStyle.Fill };
            Control.FromHandle(handle).Controls.Add(page);
            return true;
        }

        public INavigation Navigation { get { return this; } }
        public bool CanGoBack { get { return current > 0; } }
        public bool CanGoForward { get { return current < history.Count - 1; } }
        public int HistoryCount { get { return history.Count; } }

        // Takes the address as typed, fixed up as a browser does, since the control builds a
        // System.Uri from what the engine reports; an address that is still no URI is ignored.
        public void Go(string url)
        {
            Uri uri;
            if (url.Length == 0) url = "about:blank";
            if (!Uri.TryCreate(url, UriKind.Absolute, out uri) && !Uri.TryCreate("http://" + url, UriKind.Absolute, out uri)) return;
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(uri.AbsoluteUri);
            current++;
            Show();
        }

        public void Go(string url, LoadFlags flags) { Go(url); }
        public bool Back() { return Move(-1, CanGoBack); }
        public bool Forward() { return Move(1, CanGoForward); }
        public void Reload() { if (current >= 0) Show(); }
        public void Reload(ReloadOption option) { Reload(); }

        bool Move(int step, bool possible)
        {
            if (!possible) return false;
            current += step;
            Show();
            return true;
        }

        void Show()
        {
            string url = history[current];
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, ""));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(url));
            page.Text = Fetch(url);
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(url));
        }

        static string Fetch(string url)
        {
            if (url.StartsWith("about:")) return "";
            try
            {
                using (var client = new WebClient()) return client.DownloadString(url);
            }
            catch (System.Exception e)
            {
                return e.Message;
            }
        }

        public void Go(int index) { }
        public void Go(int index, bool relative) { }
        public void Home() { }
        public void Stop() { }
        public void Activate() { }
        public void Deactivate() { }
        public void ExecuteScript(string script) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void Resize(int width, int height) { }
        public void Shutdown() { }
        public IDocument Document { get { return null; } }
        public IWindow Window { get { return null; } }
        public bool Initialized { get { return true; } }
        public bool Offline { get; set; }

        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event LoadFinishedEventHandler LoadFinished;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event ProgressChangedEventHandler ProgressChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }
}
