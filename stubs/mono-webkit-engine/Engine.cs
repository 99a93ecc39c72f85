// Part of the stand-in for the browser's page engine (stubs/mono-webkit, which draws nothing).
// IWebBrowser.CreateNewWindow is an event whose delegate returns a value, which Visual Basic cannot
// declare (BC31084), so this base class holds the IWebBrowser contract: its events, their raisers
// and the members that Mono's WebBrowser never calls. The engine's logic is in WebBrowser.vb.
using System;
using Mono.WebBrowser;
using Mono.WebBrowser.DOM;

namespace Mono.WebKit
{
    /// <summary>
    /// Implements IWebBrowser as an abstract base whose subclasses supply the document, navigation
    /// and shutdown, and report page loads through the four protected raisers. Each raiser fires
    /// only when a handler is attached, and progress is always given out of 100. Load and
    /// Initialized return true, Window returns null, and the other methods do nothing.
    /// </summary>
    public abstract class Engine : IWebBrowser
    {
        public abstract IDocument Document { get; }
        public abstract INavigation Navigation { get; }
        public abstract void Shutdown();
        public bool Load(IntPtr handle, int width, int height) { return true; }
        public bool Initialized { get { return true; } }

        public event LoadStartedEventHandler LoadStarted;
        public event LoadCommitedEventHandler LoadCommited;
        public event ProgressChangedEventHandler ProgressChanged;
        public event LoadFinishedEventHandler LoadFinished;
        protected void OnLoadStarted(string uri) { if (LoadStarted != null) LoadStarted(this, new LoadStartedEventArgs(uri, "")); }
        protected void OnLoadCommited(string uri) { if (LoadCommited != null) LoadCommited(this, new LoadCommitedEventArgs(uri)); }
        protected void OnProgressChanged(int progress) { if (ProgressChanged != null) ProgressChanged(this, new ProgressChangedEventArgs(progress, 100)); }
        protected void OnLoadFinished(string uri) { if (LoadFinished != null) LoadFinished(this, new LoadFinishedEventArgs(uri)); }

        public void Activate() { }
        public void Deactivate() { }
        public void ExecuteScript(string script) { }
        public void FocusIn(FocusOption focus) { }
        public void FocusOut() { }
        public void Render(byte[] data) { }
        public void Render(string html) { }
        public void Render(string html, string uri, string contentType) { }
        public void Resize(int width, int height) { }
        public bool Offline { get; set; }
        public IWindow Window { get { return null; } }
        public event AlertEventHandler Alert;
        public event ContextMenuEventHandler ContextMenuShown;
        public event CreateNewWindowEventHandler CreateNewWindow;
        public event EventHandler Focus;
        public event NodeEventHandler KeyDown;
        public event NodeEventHandler KeyPress;
        public event NodeEventHandler KeyUp;
        public event NodeEventHandler MouseClick;
        public event NodeEventHandler MouseDoubleClick;
        public event NodeEventHandler MouseDown;
        public event NodeEventHandler MouseEnter;
        public event NodeEventHandler MouseLeave;
        public event NodeEventHandler MouseMove;
        public event NodeEventHandler MouseUp;
        public event NavigationRequestedEventHandler NavigationRequested;
        public event SecurityChangedEventHandler SecurityChanged;
        public event StatusChangedEventHandler StatusChanged;
    }
}
