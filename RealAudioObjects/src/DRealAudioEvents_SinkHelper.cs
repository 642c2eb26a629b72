namespace RealAudioObjects
{
    /// <summary>
    /// With ClassInterfaceType.None no class interface is exposed to COM, so the player sees this
    /// object only through the DRealAudioEvents interface it implements.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class DRealAudioEvents_SinkHelper : RealAudioObjects.DRealAudioEvents
    {
        /// <summary>
        /// The delegate fields are public so the owning code can assign or combine handlers
        /// directly. A multicast delegate runs every combined handler in order on each event.
        /// </summary>
        public RealAudioObjects.DRealAudioEvents_OnStateChangeEventHandler m_OnStateChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnBufferingEventHandler m_OnBufferingDelegate;
        public RealAudioObjects.DRealAudioEvents_OnKeyPressEventHandler m_OnKeyPressDelegate;
        public RealAudioObjects.DRealAudioEvents_OnKeyUpEventHandler m_OnKeyUpDelegate;
        public RealAudioObjects.DRealAudioEvents_OnKeyDownEventHandler m_OnKeyDownDelegate;
        public RealAudioObjects.DRealAudioEvents_OnMouseMoveEventHandler m_OnMouseMoveDelegate;
        public RealAudioObjects.DRealAudioEvents_OnRButtonUpEventHandler m_OnRButtonUpDelegate;
        public RealAudioObjects.DRealAudioEvents_OnRButtonDownEventHandler m_OnRButtonDownDelegate;
        public RealAudioObjects.DRealAudioEvents_OnLButtonUpEventHandler m_OnLButtonUpDelegate;
        public RealAudioObjects.DRealAudioEvents_OnLButtonDownEventHandler m_OnLButtonDownDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPreFetchCompleteEventHandler m_OnPreFetchCompleteDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPresentationClosedEventHandler m_OnPresentationClosedDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPresentationOpenedEventHandler m_OnPresentationOpenedDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPostSeekEventHandler m_OnPostSeekDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPreSeekEventHandler m_OnPreSeekDelegate;
        public RealAudioObjects.DRealAudioEvents_OnContactingEventHandler m_OnContactingDelegate;
        public RealAudioObjects.DRealAudioEvents_OnStatsInfoChangeEventHandler m_OnStatsInfoChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnErrorMessageEventHandler m_OnErrorMessageDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPlayStateChangeEventHandler m_OnPlayStateChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnCopyrightChangeEventHandler m_OnCopyrightChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnAuthorChangeEventHandler m_OnAuthorChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnTitleChangeEventHandler m_OnTitleChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnMuteChangeEventHandler m_OnMuteChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnVolumeChangeEventHandler m_OnVolumeChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnPositionChangeEventHandler m_OnPositionChangeDelegate;
        public RealAudioObjects.DRealAudioEvents_OnShowStatusEventHandler m_OnShowStatusDelegate;
        public RealAudioObjects.DRealAudioEvents_OnClipClosedEventHandler m_OnClipClosedDelegate;
        public RealAudioObjects.DRealAudioEvents_OnClipOpenedEventHandler m_OnClipOpenedDelegate;
        public RealAudioObjects.DRealAudioEvents_OnGotoURLEventHandler m_OnGotoURLDelegate;
        /// <summary>
        /// Starts at 0 in the constructor. Nothing in this class reads or changes it after that.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Every method follows one pattern: test the field for null, then invoke it. Invoking a
        /// null delegate would throw, and the exception would be returned to the COM caller as a
        /// failure.
        /// </summary>
        public void OnStateChange(int a, int b)
        {
            if (m_OnStateChangeDelegate != null)
            {
                // An exception thrown by a handler is not caught here, so it passes back through
                // interop to the player that raised the event.
                m_OnStateChangeDelegate(a, b);
            }
        }
        
        public void OnBuffering(int a, int b)
        {
            if (m_OnBufferingDelegate != null)
            {
                m_OnBufferingDelegate(a, b);
            }
        }
        
        public void OnKeyPress(int a, int b)
        {
            if (m_OnKeyPressDelegate != null)
            {
                m_OnKeyPressDelegate(a, b);
            }
        }
        
        public void OnKeyUp(int a, int b)
        {
            if (m_OnKeyUpDelegate != null)
            {
                m_OnKeyUpDelegate(a, b);
            }
        }
        
        public void OnKeyDown(int a, int b)
        {
            if (m_OnKeyDownDelegate != null)
            {
                m_OnKeyDownDelegate(a, b);
            }
        }
        
        /// <summary>
        /// The three integers go to the handler in the order the player supplies them. No
        /// reordering or conversion happens, and the same holds for the other button events.
        /// </summary>
        public void OnMouseMove(int a, int b, int c)
        {
            if (m_OnMouseMoveDelegate != null)
            {
                m_OnMouseMoveDelegate(a, b, c);
            }
        }
        
        public void OnRButtonUp(int a, int b, int c)
        {
            if (m_OnRButtonUpDelegate != null)
            {
                m_OnRButtonUpDelegate(a, b, c);
            }
        }
        
        public void OnRButtonDown(int a, int b, int c)
        {
            if (m_OnRButtonDownDelegate != null)
            {
                m_OnRButtonDownDelegate(a, b, c);
            }
        }
        
        public void OnLButtonUp(int a, int b, int c)
        {
            if (m_OnLButtonUpDelegate != null)
            {
                m_OnLButtonUpDelegate(a, b, c);
            }
        }
        
        public void OnLButtonDown(int a, int b, int c)
        {
            if (m_OnLButtonDownDelegate != null)
            {
                m_OnLButtonDownDelegate(a, b, c);
            }
        }
        
        /// <summary>
        /// This and the other parameterless events carry no data, so a handler learns only that the
        /// event happened.
        /// </summary>
        public void OnPreFetchComplete()
        {
            if (m_OnPreFetchCompleteDelegate != null)
            {
                m_OnPreFetchCompleteDelegate();
            }
        }
        
        public void OnPresentationClosed()
        {
            if (m_OnPresentationClosedDelegate != null)
            {
                m_OnPresentationClosedDelegate();
            }
        }
        
        public void OnPresentationOpened()
        {
            if (m_OnPresentationOpenedDelegate != null)
            {
                m_OnPresentationOpenedDelegate();
            }
        }
        
        public void OnPostSeek(int a, int b)
        {
            if (m_OnPostSeekDelegate != null)
            {
                m_OnPostSeekDelegate(a, b);
            }
        }
        
        public void OnPreSeek(int a, int b)
        {
            if (m_OnPreSeekDelegate != null)
            {
                m_OnPreSeekDelegate(a, b);
            }
        }
        
        public void OnContacting(string a)
        {
            if (m_OnContactingDelegate != null)
            {
                m_OnContactingDelegate(a);
            }
        }
        
        public void OnStatsInfoChange(string a)
        {
            if (m_OnStatsInfoChangeDelegate != null)
            {
                m_OnStatsInfoChangeDelegate(a);
            }
        }
        
        /// <summary>
        /// All six arguments are passed through as received. A null string from the player reaches
        /// the handler as null.
        /// </summary>
        public void OnErrorMessage(short a, int b, int c, string d, string e, string f)
        {
            if (m_OnErrorMessageDelegate != null)
            {
                m_OnErrorMessageDelegate(a, b, c, d, e, f);
            }
        }
        
        public void OnPlayStateChange(int a)
        {
            if (m_OnPlayStateChangeDelegate != null)
            {
                m_OnPlayStateChangeDelegate(a);
            }
        }
        
        public void OnCopyrightChange(string a)
        {
            if (m_OnCopyrightChangeDelegate != null)
            {
                m_OnCopyrightChangeDelegate(a);
            }
        }
        
        public void OnAuthorChange(string a)
        {
            if (m_OnAuthorChangeDelegate != null)
            {
                m_OnAuthorChangeDelegate(a);
            }
        }
        
        public void OnTitleChange(string a)
        {
            if (m_OnTitleChangeDelegate != null)
            {
                m_OnTitleChangeDelegate(a);
            }
        }
        
        public void OnMuteChange(int a)
        {
            if (m_OnMuteChangeDelegate != null)
            {
                m_OnMuteChangeDelegate(a);
            }
        }
        
        /// <summary>
        /// The volume arrives as a short, unlike the int used by the other numeric events. The
        /// handler's delegate type has to take a short as well.
        /// </summary>
        public void OnVolumeChange(short a)
        {
            if (m_OnVolumeChangeDelegate != null)
            {
                m_OnVolumeChangeDelegate(a);
            }
        }
        
        public void OnPositionChange(int a, int b)
        {
            if (m_OnPositionChangeDelegate != null)
            {
                m_OnPositionChangeDelegate(a, b);
            }
        }
        
        public void OnShowStatus(string a)
        {
            if (m_OnShowStatusDelegate != null)
            {
                m_OnShowStatusDelegate(a);
            }
        }
        
        public void OnClipClosed()
        {
            if (m_OnClipClosedDelegate != null)
            {
                m_OnClipClosedDelegate();
            }
        }
        
        public void OnClipOpened(string a, string b)
        {
            if (m_OnClipOpenedDelegate != null)
            {
                m_OnClipOpenedDelegate(a, b);
            }
        }
        
        public void OnGotoURL(string a, string b)
        {
            if (m_OnGotoURLDelegate != null)
            {
                m_OnGotoURLDelegate(a, b);
            }
        }
        
        /// <summary>
        /// The internal constructor means only code in this assembly can create the sink.
        /// </summary>
        internal DRealAudioEvents_SinkHelper()
        {
            // These assignments repeat the default values the runtime already gives fields. Every
            // handler therefore starts unset, and each event is ignored until a delegate is
            // assigned.
            m_dwCookie = 0;
            m_OnStateChangeDelegate = null;
            m_OnBufferingDelegate = null;
            m_OnKeyPressDelegate = null;
            m_OnKeyUpDelegate = null;
            m_OnKeyDownDelegate = null;
            m_OnMouseMoveDelegate = null;
            m_OnRButtonUpDelegate = null;
            m_OnRButtonDownDelegate = null;
            m_OnLButtonUpDelegate = null;
            m_OnLButtonDownDelegate = null;
            m_OnPreFetchCompleteDelegate = null;
            m_OnPresentationClosedDelegate = null;
            m_OnPresentationOpenedDelegate = null;
            m_OnPostSeekDelegate = null;
            m_OnPreSeekDelegate = null;
            m_OnContactingDelegate = null;
            m_OnStatsInfoChangeDelegate = null;
            m_OnErrorMessageDelegate = null;
            m_OnPlayStateChangeDelegate = null;
            m_OnCopyrightChangeDelegate = null;
            m_OnAuthorChangeDelegate = null;
            m_OnTitleChangeDelegate = null;
            m_OnMuteChangeDelegate = null;
            m_OnVolumeChangeDelegate = null;
            m_OnPositionChangeDelegate = null;
            m_OnShowStatusDelegate = null;
            m_OnClipClosedDelegate = null;
            m_OnClipOpenedDelegate = null;
            m_OnGotoURLDelegate = null;
        }
    }
}
