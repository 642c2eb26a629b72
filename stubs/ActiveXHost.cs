// Stand-in for System.Windows.Forms.AxHost, the ActiveX host: Mono's AxHost throws in CreateHandle,
// ContainingControl and GetOcx, and there is no COM here. It hosts the stand-in object registered
// for the control's CLSID and hands it the event sink.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.Remoting;
using System.Windows.Forms;

namespace Stubs
{
    public class ActiveXHost : Control, ISupportInitialize
    {
        /// <summary>The stand-in object of each CLSID: what GetOcx returns.</summary>
        static readonly Dictionary<Guid, Func<object>> ocxByClsid = new Dictionary<Guid, Func<object>>
        {
            { new Guid("CFCDAA03-8BE4-11CF-B84B-0020AFBBCCFA"), RealAudioPlayer.Create },
        };

        readonly Guid clsid;
        object ocx;

        protected delegate void AboutBoxDelegate();

        protected ActiveXHost(string clsid)
        {
            this.clsid = new Guid(clsid);
        }

        public ContainerControl ContainingControl { get; set; }

        public AxHost.State OcxState { get; set; }

        public new bool RightToLeft
        {
            get { return base.RightToLeft == System.Windows.Forms.RightToLeft.Yes; }
            set { base.RightToLeft = value ? System.Windows.Forms.RightToLeft.Yes : System.Windows.Forms.RightToLeft.No; }
        }

        public object GetOcx()
        {
            if (ocx == null && ocxByClsid.ContainsKey(clsid)) ocx = ocxByClsid[clsid]();
            return ocx;
        }

        protected virtual void AttachInterfaces() { }

        protected virtual void CreateSink() { }

        protected virtual void DetachSink() { }

        /// <summary>No stand-in shows an about box.</summary>
        protected void SetAboutBoxDelegate(AboutBoxDelegate d) { }

        public void BeginInit() { }

        /// <summary>The control is created here, so it is there before the form's OnLoad.</summary>
        public void EndInit()
        {
            AttachInterfaces();
            CreateSink();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) DetachSink();
            base.Dispose(disposing);
        }

        /// <summary>Connects a sink to the events of a stand-in object.</summary>
        public class ConnectionPointCookie
        {
            readonly IEventSource source;
            readonly object sink;

            public ConnectionPointCookie(object source, object sink, Type events)
            {
                this.source = (IEventSource)RemotingServices.GetRealProxy(source);
                this.sink = sink;
                this.source.Advise(sink);
            }

            public void Disconnect()
            {
                source.Unadvise(sink);
            }
        }
    }

    /// <summary>A stand-in object whose events a ConnectionPointCookie connects.</summary>
    public interface IEventSource
    {
        void Advise(object sink);
        void Unadvise(object sink);
    }
}
