// Stand-in for the web engine that Mono's WebBrowser control loads when MONO_BROWSER_ENGINE=webkit
// (assembly mono-webkit, class Mono.WebKit.WebBrowser); Debian ships no engine. It renders and
// fetches nothing: it keeps the history and raises the engine's load events as a browser would.
// The home page is read from the environment variable BROWSER_HOME_PAGE (about:blank when unset).
// It is C# because Visual Basic cannot declare the CreateNewWindow event (error BC31084).
using System;
using System.Collections.Generic;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
#pragma warning disable 67
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        int current = -1;

        public event NodeEventHandler KeyDown, KeyPress, KeyUp, MouseClick, MouseDoubleClick, MouseDown, MouseEnter, MouseLeave, MouseMove, MouseUp;
        public event EventHandler Focus;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event AlertEventHandler Alert;
        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event ProgressChangedEventHandler ProgressChanged;
        public event LoadFinishedEventHandler LoadFinished;
        public event StatusChangedEventHandler StatusChanged;
        public event SecurityChangedEventHandler SecurityChanged;
        public event ContextMenuEventHandler ContextMenuShown;
        public event NavigationRequestedEventHandler NavigationRequested;

        public bool Load(IntPtr handle, int width, int height) { return true; }
        public void Shutdown() { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void ExecuteScript(string script) { }
        public bool Initialized { get { return true; } }
        public IWindow Window { get { return null; } }
        public IDocument Document { get { return null; } }
        public bool Offline { get; set; }
        public INavigation Navigation { get { return this; } }

        public bool CanGoBack { get { return current > 0; } }
        public bool CanGoForward { get { return current < history.Count - 1; } }
        public int HistoryCount { get { return history.Count; } }

        public void Go(string url)
        {
            Uri uri;
            if (!Uri.TryCreate(url, UriKind.Absolute, out uri) && !Uri.TryCreate("http://" + url, UriKind.Absolute, out uri))
                return;
            history.RemoveRange(current + 1, history.Count - current - 1);
            history.Add(uri.AbsoluteUri);
            Open(history.Count - 1);
        }

        public bool Back()
        {
            if (!CanGoBack) return false;
            Open(current - 1);
            return true;
        }

        public bool Forward()
        {
            if (!CanGoForward) return false;
            Open(current + 1);
            return true;
        }

        public void Home() { Go(Environment.GetEnvironmentVariable("BROWSER_HOME_PAGE") ?? "about:blank"); }

        public void Reload(ReloadOption option)
        {
            if (current >= 0) Open(current);
        }

        public void Reload() { Reload(ReloadOption.None); }
        public void Go(int offset) { }
        public void Go(int offset, bool relative) { }
        /// <summary>
        /// Both the URL and the flags are ignored here, so no history entry is added and no load
        /// event is raised, whereas a real engine navigates to the given URL, much as the
        /// one-argument Go does in this stub.
        /// </summary>
        public void Go(string url, LoadFlags flags) { }
        public void Stop() { }

        void Open(int index)
        {
            current = index;
            string uri = history[index];
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(uri, null));
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(uri));
            LoadFinished?.Invoke(this, new LoadFinishedEventArgs(uri));
        }
    }
}
