/*
 * Receives player event callbacks through the DRealAudioEvents interface and forwards each one,
 * with its arguments unchanged, to a delegate kept in a matching public field. Every delegate
 * field starts null, and code holding the helper assigns or combines handlers into those fields.
 * Each callback reads its own field and does nothing when it is null, so an event with no
 * subscriber is dropped silently. The integer cookie field is stored here for outside code. The
 * class reads it nowhere, and no call order links the callbacks.
 */
namespace RealAudioObjects
{
    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated, so COM clients reach this
    /// object only through the interfaces it implements, here DRealAudioEvents.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class DRealAudioEvents_SinkHelper : RealAudioObjects.DRealAudioEvents
    {
        /// <summary>
        /// Each of these public fields holds the handler for one callback of the same name. A field
        /// may hold a combined multicast delegate, and invoking it then calls every handler in the
        /// order it was combined.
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
        /// Set to zero by the constructor. The class never reads or changes it afterwards, so any
        /// other value comes from code outside this class.
        /// </summary>
        public int m_dwCookie;
        /// <summary>
        /// Every callback below has this shape: check its own delegate field, and if it is set,
        /// invoke it with the same arguments in the same order.
        /// </summary>
        public void OnStateChange(int lOldState, int lNewState)
        {
            // An unassigned field makes the callback return without doing anything, so the event
            // source never sees a missing handler.
            if (m_OnStateChangeDelegate != null)
            {
                // If a handler throws, the exception leaves this method, and handlers combined
                // after it in the same delegate do not run.
                m_OnStateChangeDelegate(lOldState, lNewState);
            }
        }
        
        /// <summary>
        /// Both integers are passed through as received. No range check or conversion happens here.
        /// </summary>
        public void OnBuffering(int lFlags, int lPercentage)
        {
            if (m_OnBufferingDelegate != null)
            {
                m_OnBufferingDelegate(lFlags, lPercentage);
            }
        }
        
        public void OnKeyPress(int nFlags, int nKey)
        {
            if (m_OnKeyPressDelegate != null)
            {
                m_OnKeyPressDelegate(nFlags, nKey);
            }
        }
        
        public void OnKeyUp(int nFlags, int nKey)
        {
            if (m_OnKeyUpDelegate != null)
            {
                m_OnKeyUpDelegate(nFlags, nKey);
            }
        }
        
        public void OnKeyDown(int nFlags, int nKey)
        {
            if (m_OnKeyDownDelegate != null)
            {
                m_OnKeyDownDelegate(nFlags, nKey);
            }
        }
        
        /// <summary>
        /// Each of the five mouse callbacks passes its flags and the two coordinates straight
        /// through, in the order flags, x, y.
        /// </summary>
        public void OnMouseMove(int nFlags, int nX, int nY)
        {
            if (m_OnMouseMoveDelegate != null)
            {
                m_OnMouseMoveDelegate(nFlags, nX, nY);
            }
        }
        
        public void OnRButtonUp(int nFlags, int nX, int nY)
        {
            if (m_OnRButtonUpDelegate != null)
            {
                m_OnRButtonUpDelegate(nFlags, nX, nY);
            }
        }
        
        public void OnRButtonDown(int nFlags, int nX, int nY)
        {
            if (m_OnRButtonDownDelegate != null)
            {
                m_OnRButtonDownDelegate(nFlags, nX, nY);
            }
        }
        
        public void OnLButtonUp(int nFlags, int nX, int nY)
        {
            if (m_OnLButtonUpDelegate != null)
            {
                m_OnLButtonUpDelegate(nFlags, nX, nY);
            }
        }
        
        public void OnLButtonDown(int nFlags, int nX, int nY)
        {
            if (m_OnLButtonDownDelegate != null)
            {
                m_OnLButtonDownDelegate(nFlags, nX, nY);
            }
        }
        
        /// <summary>
        /// The three callbacks that take no arguments only test and invoke their field, so a
        /// handler learns nothing but the fact that the event occurred.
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
        
        /// <summary>
        /// The pre-seek and post-seek callbacks each pass the old time first and the new time
        /// second, matching their parameter order.
        /// </summary>
        public void OnPostSeek(int lOldTime, int lNewTime)
        {
            if (m_OnPostSeekDelegate != null)
            {
                m_OnPostSeekDelegate(lOldTime, lNewTime);
            }
        }
        
        public void OnPreSeek(int lOldTime, int lNewTime)
        {
            if (m_OnPreSeekDelegate != null)
            {
                m_OnPreSeekDelegate(lOldTime, lNewTime);
            }
        }
        
        /// <summary>
        /// String arguments are forwarded by reference with no copying or null check, so a handler
        /// may receive null or an empty string exactly as given.
        /// </summary>
        public void OnContacting(string bstrContacting)
        {
            if (m_OnContactingDelegate != null)
            {
                m_OnContactingDelegate(bstrContacting);
            }
        }
        
        public void OnStatsInfoChange(string bstrStats)
        {
            if (m_OnStatsInfoChangeDelegate != null)
            {
                m_OnStatsInfoChangeDelegate(bstrStats);
            }
        }
        
        /// <summary>
        /// All six arguments go to the handler in declaration order. The severity stays a short and
        /// the three strings are passed unchanged.
        /// </summary>
        public void OnErrorMessage(short uSeverity, int uRMACode, int uUserCode, string pUserString, string pMoreInfoURL, string pErrorString)
        {
            if (m_OnErrorMessageDelegate != null)
            {
                m_OnErrorMessageDelegate(uSeverity, uRMACode, uUserCode, pUserString, pMoreInfoURL, pErrorString);
            }
        }
        
        /// <summary>
        /// Unlike OnStateChange, this callback carries only the new state, so a handler that needs
        /// the previous state must keep it itself.
        /// </summary>
        public void OnPlayStateChange(int lNewState)
        {
            if (m_OnPlayStateChangeDelegate != null)
            {
                m_OnPlayStateChangeDelegate(lNewState);
            }
        }
        
        public void OnCopyrightChange(string bstrCopyright)
        {
            if (m_OnCopyrightChangeDelegate != null)
            {
                m_OnCopyrightChangeDelegate(bstrCopyright);
            }
        }
        
        public void OnAuthorChange(string bstrAuthor)
        {
            if (m_OnAuthorChangeDelegate != null)
            {
                m_OnAuthorChangeDelegate(bstrAuthor);
            }
        }
        
        public void OnTitleChange(string bstrTitle)
        {
            if (m_OnTitleChangeDelegate != null)
            {
                m_OnTitleChangeDelegate(bstrTitle);
            }
        }
        
        /// <summary>
        /// The mute flag arrives as an int and is forwarded as an int. It is not converted to bool
        /// here, so handlers must interpret the integer themselves.
        /// </summary>
        public void OnMuteChange(int bMute)
        {
            if (m_OnMuteChangeDelegate != null)
            {
                m_OnMuteChangeDelegate(bMute);
            }
        }
        
        /// <summary>
        /// The volume is a short and is forwarded without scaling or clamping.
        /// </summary>
        public void OnVolumeChange(short nVol)
        {
            if (m_OnVolumeChangeDelegate != null)
            {
                m_OnVolumeChangeDelegate(nVol);
            }
        }
        
        /// <summary>
        /// Position and length are passed as a pair. For example, a call with 5000 and 20000
        /// reaches the handler as exactly those two values, and nothing here computes a ratio from
        /// them.
        /// </summary>
        public void OnPositionChange(int lPos, int lLen)
        {
            if (m_OnPositionChangeDelegate != null)
            {
                m_OnPositionChangeDelegate(lPos, lLen);
            }
        }
        
        public void OnShowStatus(string statusText)
        {
            if (m_OnShowStatusDelegate != null)
            {
                m_OnShowStatusDelegate(statusText);
            }
        }
        
        public void OnClipClosed()
        {
            if (m_OnClipClosedDelegate != null)
            {
                m_OnClipClosedDelegate();
            }
        }
        
        /// <summary>
        /// The short clip name comes first and the url second. Handlers bound to this field must
        /// accept them in that order.
        /// </summary>
        public void OnClipOpened(string shortClipName, string url)
        {
            if (m_OnClipOpenedDelegate != null)
            {
                m_OnClipOpenedDelegate(shortClipName, url);
            }
        }
        
        /// <summary>
        /// The url and target strings are handed on as received. This class does not inspect or
        /// follow the url.
        /// </summary>
        public void OnGotoURL(string url, string target)
        {
            if (m_OnGotoURLDelegate != null)
            {
                m_OnGotoURLDelegate(url, target);
            }
        }
        
        /// <summary>
        /// Being internal, the constructor lets only code in the same assembly create a helper,
        /// which starts with no handlers attached.
        /// </summary>
        internal DRealAudioEvents_SinkHelper()
        {
            // Zero is also the field's default, so this assignment leaves the cookie as the
            // runtime would already have it.
            m_dwCookie = 0;
            // These null assignments repeat the defaults the runtime gives reference fields. They
            // keep every callback a no-op until outside code assigns a delegate.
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
