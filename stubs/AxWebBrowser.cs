// Stand-in for AxSHDocVw.AxWebBrowser, a browser control that is not on these machines. It fetches
// the page (http through the proxy setting, or a file URL), shows its text, and raises the events
// that the form handles.
using System;
using System.Drawing;
using System.IO;
using System.Net;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace AxSHDocVw
{
    /// <summary>
    /// Shows a page by fetching its URL and painting its text with the tags stripped, and raises
    /// the before, error and complete events from Navigate2.
    /// </summary>
    public class AxWebBrowser : Stubs.ActiveXHost
    {
        string pageText = "";

        public AxWebBrowser() : base("8856f961-340a-11d0-a96b-00c04fd705a2") { }

        public event DWebBrowserEvents2_BeforeNavigate2EventHandler BeforeNavigate2;
        public event DWebBrowserEvents2_DocumentCompleteEventHandler DocumentComplete;
        public event DWebBrowserEvents2_NavigateErrorEventHandler NavigateError;

        public string LocationURL { get; private set; } = "";

        public object Application { get { return this; } }

        public object Document { get; private set; }

        public void Navigate(string URL)
        {
            Navigate2(URL);
        }

        public void Navigate2(string URL)
        {
            var before = new DWebBrowserEvents2_BeforeNavigate2Event(this, URL);
            BeforeNavigate2?.Invoke(this, before);
            if (before.cancel) return;
            LocationURL = URL;
            try
            {
                // The fetch blocks, and the events fire before Navigate2 returns, unlike the real
                // control, which navigates asynchronously and renders the HTML rather than plain
                // text.
                using (var response = WebRequest.Create(URL).GetResponse())
                using (var reader = new StreamReader(response.GetResponseStream()))
                    pageText = Regex.Replace(reader.ReadToEnd(), "<[^>]*>", " ").Trim();
            }
            catch (Exception)
            {
                NavigateError?.Invoke(this, new DWebBrowserEvents2_NavigateErrorEvent(this, URL));
                return;
            }
            Document = new HTMLDocument();
            Invalidate();
            DocumentComplete?.Invoke(this, new DWebBrowserEvents2_DocumentCompleteEvent(this, URL));
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            e.Graphics.Clear(Color.White);
            TextRenderer.DrawText(e.Graphics, pageText, Font, ClientRectangle, Color.Black, TextFormatFlags.WordBreak);
        }
    }

    public class HTMLDocument
    {
        public HTMLBody body { get; } = new HTMLBody();
    }

    public class HTMLBody
    {
        public string scroll { get; set; } = "auto";
    }

    public class DWebBrowserEvents2_BeforeNavigate2Event
    {
        public object pDisp;
        public object uRL;
        public bool cancel;

        public DWebBrowserEvents2_BeforeNavigate2Event(object pDisp, object uRL)
        {
            this.pDisp = pDisp;
            this.uRL = uRL;
        }
    }

    public class DWebBrowserEvents2_DocumentCompleteEvent
    {
        public object pDisp;
        public object uRL;

        public DWebBrowserEvents2_DocumentCompleteEvent(object pDisp, object uRL)
        {
            this.pDisp = pDisp;
            this.uRL = uRL;
        }
    }

    public class DWebBrowserEvents2_NavigateErrorEvent
    {
        public object pDisp;
        public object uRL;

        public DWebBrowserEvents2_NavigateErrorEvent(object pDisp, object uRL)
        {
            this.pDisp = pDisp;
            this.uRL = uRL;
        }
    }

    public delegate void DWebBrowserEvents2_BeforeNavigate2EventHandler(object sender, DWebBrowserEvents2_BeforeNavigate2Event e);
    public delegate void DWebBrowserEvents2_DocumentCompleteEventHandler(object sender, DWebBrowserEvents2_DocumentCompleteEvent e);
    public delegate void DWebBrowserEvents2_NavigateErrorEventHandler(object sender, DWebBrowserEvents2_NavigateErrorEvent e);
}
