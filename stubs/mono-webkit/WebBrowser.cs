// Stand-in for the web engine that Mono's WebBrowser hosts (loaded with MONO_BROWSER_ENGINE=webkit): it fetches and renders nothing, keeps the history and shows the address of the page it went to.
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

#pragma warning disable 67
namespace Mono.WebKit
{
    /// <summary>
    /// Navigations that pass Go's checks reach Start, which raises LoadStarted and starts a
    /// one-millisecond timer. On the next tick, Commit does one of two things: for a new address it
    /// drops any forward entries and appends the address, and for a history move it just moves the
    /// current index. It then shows the address in a label and raises LoadCommited. Stop only halts
    /// that timer, and Load must run first because Commit writes to the label.
    /// </summary>
    public class WebBrowser : IWebBrowser, INavigation
    {
        readonly List<string> history = new List<string>();
        readonly Timer timer = new Timer { Interval = 1 };
        int current = -1, pendingIndex;
        string pending;
        Label page;

        public WebBrowser() { timer.Tick += Commit; }

        public bool Load(IntPtr handle, int width, int height)
        {
            page = new Label { Dock = DockStyle.Fill };
            Control.FromHandle(handle).Controls.Add(page);
            return true;
        }

        // A load starts at once and commits on a later tick of the message loop, so Stop can still cancel it.
        void Start(string url, int index)
        {
            LoadStarted?.Invoke(this, new LoadStartedEventArgs(url, ""));
            pending = url;
            pendingIndex = index;
            timer.Start();
        }

        void Commit(object sender, EventArgs e)
        {
            timer.Stop();
            if (pendingIndex < 0) {
                history.RemoveRange(current + 1, history.Count - current - 1);
                history.Add(pending);
                current = history.Count - 1;
            } else
                current = pendingIndex;
            page.Text = pending;
            LoadCommited?.Invoke(this, new LoadCommitedEventArgs(pending));
        }

        public void Go(string url)
        {
            if (string.IsNullOrEmpty(url)) url = "about:blank";
            else if (!url.Contains("://") && !url.StartsWith("about:")) url = "http://" + url;
            Start(url, -1);
        }

        public void Go(string url, LoadFlags flags) { Go(url); }

        public void Go(int index, bool relative)
        {
            int target = relative ? current + index : index;
            if (target >= 0 && target < history.Count) Start(history[target], target);
        }

        public void Go(int index) { Go(index, false); }

        public bool Back()
        {
            if (!CanGoBack) return false;
            Go(-1, true);
            return true;
        }

        public bool Forward()
        {
            if (!CanGoForward) return false;
            Go(1, true);
            return true;
        }

        public void Home() { Go("about:blank"); }
        public void Reload() { Go(0, true); }
        public void Reload(ReloadOption option) { Reload(); }
        public void Stop() { timer.Stop(); }
        public bool CanGoBack => current > 0;
        public bool CanGoForward => current < history.Count - 1;
        public int HistoryCount => history.Count;

        public INavigation Navigation => this;
        public bool Initialized => page != null;
        public IWindow Window => null;
        public IDocument Document => null;
        public bool Offline { get; set; }
        public void Shutdown() { timer.Dispose(); }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Activate() { }
        public void Deactivate() { }
        public void Resize(int width, int height) { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void ExecuteScript(string script) { }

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
    }
}
