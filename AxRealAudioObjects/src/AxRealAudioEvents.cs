/*
 * Turns callbacks arriving through the DRealAudioEvents type into .NET-style events on an
 * AxRealAudio host. AxRealAudioEventMulticaster receives each callback with its raw arguments and
 * packs them into the matching DRealAudioEvents_*Event object. Callbacks with no arguments get a
 * bare EventArgs instead. It then hands that object to the parent's RaiseOnOn* method of the same
 * stem, passing the parent as sender. The parent reference, set once at construction, is the only
 * state the multicaster keeps. Each delegate type declared here gives handlers the (sender, event
 * object) shape that pairs with one event class.
 */
namespace AxRealAudioObjects 
{
  using System;
  using System.Windows.Forms;
  using RealAudioObjects;
  

  /// <summary>
  /// Carries the old and new state numbers of a state-change callback exactly as received; nothing
  /// here maps or checks them, so handlers see the raw ints.
  /// </summary>
  public class DRealAudioEvents_OnStateChangeEvent
  {
    public int  lOldState;
    public int  lNewState;
    

    /// <summary>
    /// Copies both arguments into the public fields; the fields stay writable afterwards, so any
    /// code holding the object can change what later readers see.
    /// </summary>
    public DRealAudioEvents_OnStateChangeEvent(int lOldState, int lNewState)
    {
      this.lOldState = lOldState;
      this.lNewState = lNewState;
    }

  }
  
  

  /// <summary>
  /// Holds buffering flags and a percentage as raw ints with no range enforced, so a callback
  /// passing 150 or -1 reaches handlers as 150 or -1.
  /// </summary>
  public class DRealAudioEvents_OnBufferingEvent
  {
    public int  lFlags;
    public int  lPercentage;
    

    public DRealAudioEvents_OnBufferingEvent(int lFlags, int lPercentage)
    {
      this.lFlags = lFlags;
      this.lPercentage = lPercentage;
    }

  }
  
  

  /// <summary>
  /// Key events keep flags and key code as plain ints, with no conversion to any other key type.
  /// </summary>
  public class DRealAudioEvents_OnKeyPressEvent
  {
    public int  nFlags;
    public int  nKey;
    

    public DRealAudioEvents_OnKeyPressEvent(int nFlags, int nKey)
    {
      this.nFlags = nFlags;
      this.nKey = nKey;
    }

  }
  
  

  /// <summary>
  /// Same two fields as the key-press class, kept as a separate type so that each delegate and
  /// raise method has its own argument type.
  /// </summary>
  public class DRealAudioEvents_OnKeyUpEvent
  {
    public int  nFlags;
    public int  nKey;
    

    public DRealAudioEvents_OnKeyUpEvent(int nFlags, int nKey)
    {
      this.nFlags = nFlags;
      this.nKey = nKey;
    }

  }
  
  

  /// <summary>
  /// Same shape as the key-up class; only the type differs, which lets key-down handlers be wired
  /// separately.
  /// </summary>
  public class DRealAudioEvents_OnKeyDownEvent
  {
    public int  nFlags;
    public int  nKey;
    

    public DRealAudioEvents_OnKeyDownEvent(int nFlags, int nKey)
    {
      this.nFlags = nFlags;
      this.nKey = nKey;
    }

  }
  
  

  /// <summary>
  /// Mouse events carry flags plus X and Y as received; no coordinate translation happens here, so
  /// they are in whatever space the callback reports.
  /// </summary>
  public class DRealAudioEvents_OnMouseMoveEvent
  {
    public int  nFlags;
    public int  nX;
    public int  nY;
    

    public DRealAudioEvents_OnMouseMoveEvent(int nFlags, int nX, int nY)
    {
      this.nFlags = nFlags;
      this.nX = nX;
      this.nY = nY;
    }

  }
  
  

  /// <summary>
  /// Right-button release uses the same flags, X, Y layout as mouse move.
  /// </summary>
  public class DRealAudioEvents_OnRButtonUpEvent
  {
    public int  nFlags;
    public int  nX;
    public int  nY;
    

    public DRealAudioEvents_OnRButtonUpEvent(int nFlags, int nX, int nY)
    {
      this.nFlags = nFlags;
      this.nX = nX;
      this.nY = nY;
    }

  }
  
  

  /// <summary>
  /// Right-button press, same layout as the other mouse classes.
  /// </summary>
  public class DRealAudioEvents_OnRButtonDownEvent
  {
    public int  nFlags;
    public int  nX;
    public int  nY;
    

    public DRealAudioEvents_OnRButtonDownEvent(int nFlags, int nX, int nY)
    {
      this.nFlags = nFlags;
      this.nX = nX;
      this.nY = nY;
    }

  }
  
  

  /// <summary>
  /// Left-button release, same layout as the other mouse classes.
  /// </summary>
  public class DRealAudioEvents_OnLButtonUpEvent
  {
    public int  nFlags;
    public int  nX;
    public int  nY;
    

    public DRealAudioEvents_OnLButtonUpEvent(int nFlags, int nX, int nY)
    {
      this.nFlags = nFlags;
      this.nX = nX;
      this.nY = nY;
    }

  }
  
  

  /// <summary>
  /// Left-button press, same layout as the other mouse classes.
  /// </summary>
  public class DRealAudioEvents_OnLButtonDownEvent
  {
    public int  nFlags;
    public int  nX;
    public int  nY;
    

    public DRealAudioEvents_OnLButtonDownEvent(int nFlags, int nX, int nY)
    {
      this.nFlags = nFlags;
      this.nX = nX;
      this.nY = nY;
    }

  }
  
  

  /// <summary>
  /// Old and new times of a completed seek, stored unchanged; a callback with (1000, 5000) gives
  /// lOldTime 1000 and lNewTime 5000.
  /// </summary>
  public class DRealAudioEvents_OnPostSeekEvent
  {
    public int  lOldTime;
    public int  lNewTime;
    

    public DRealAudioEvents_OnPostSeekEvent(int lOldTime, int lNewTime)
    {
      this.lOldTime = lOldTime;
      this.lNewTime = lNewTime;
    }

  }
  
  

  /// <summary>
  /// Same fields as the post-seek class but a separate type, so pre-seek and post-seek handlers
  /// cannot be mixed up at compile time.
  /// </summary>
  public class DRealAudioEvents_OnPreSeekEvent
  {
    public int  lOldTime;
    public int  lNewTime;
    

    public DRealAudioEvents_OnPreSeekEvent(int lOldTime, int lNewTime)
    {
      this.lOldTime = lOldTime;
      this.lNewTime = lNewTime;
    }

  }
  
  

  /// <summary>
  /// Holds the contacting string as given; a null from the callback stays null here.
  /// </summary>
  public class DRealAudioEvents_OnContactingEvent
  {
    public string  bstrContacting;
    

    public DRealAudioEvents_OnContactingEvent(string bstrContacting)
    {
      this.bstrContacting = bstrContacting;
    }

  }
  
  

  /// <summary>
  /// Stats text is stored whole, with no parsing into parts.
  /// </summary>
  public class DRealAudioEvents_OnStatsInfoChangeEvent
  {
    public string  bstrStats;
    

    public DRealAudioEvents_OnStatsInfoChangeEvent(string bstrStats)
    {
      this.bstrStats = bstrStats;
    }

  }
  
  

  /// <summary>
  /// uSeverity stays a short and both codes stay ints, while the three strings are stored as given.
  /// No field is validated or combined into a message here.
  /// </summary>
  public class DRealAudioEvents_OnErrorMessageEvent
  {
    public short  uSeverity;
    public int  uRMACode;
    public int  uUserCode;
    public string  pUserString;
    public string  pMoreInfoURL;
    public string  pErrorString;
    

    public DRealAudioEvents_OnErrorMessageEvent(short uSeverity, int uRMACode, int uUserCode, string pUserString, string pMoreInfoURL, string pErrorString)
    {
      this.uSeverity = uSeverity;
      this.uRMACode = uRMACode;
      this.uUserCode = uUserCode;
      this.pUserString = pUserString;
      this.pMoreInfoURL = pMoreInfoURL;
      this.pErrorString = pErrorString;
    }

  }
  
  

  /// <summary>
  /// Unlike the state-change class, this carries only the new state, so a handler that needs the
  /// previous value has to track it itself.
  /// </summary>
  public class DRealAudioEvents_OnPlayStateChangeEvent
  {
    public int  lNewState;
    

    public DRealAudioEvents_OnPlayStateChangeEvent(int lNewState)
    {
      this.lNewState = lNewState;
    }

  }
  
  

  public class DRealAudioEvents_OnCopyrightChangeEvent
  {
    public string  bstrCopyright;
    

    public DRealAudioEvents_OnCopyrightChangeEvent(string bstrCopyright)
    {
      this.bstrCopyright = bstrCopyright;
    }

  }
  
  

  public class DRealAudioEvents_OnAuthorChangeEvent
  {
    public string  bstrAuthor;
    

    public DRealAudioEvents_OnAuthorChangeEvent(string bstrAuthor)
    {
      this.bstrAuthor = bstrAuthor;
    }

  }
  
  

  public class DRealAudioEvents_OnTitleChangeEvent
  {
    public string  bstrTitle;
    

    public DRealAudioEvents_OnTitleChangeEvent(string bstrTitle)
    {
      this.bstrTitle = bstrTitle;
    }

  }
  
  

  /// <summary>
  /// bMute is kept as the raw int rather than turned into a bool, so handlers decide how to read
  /// it.
  /// </summary>
  public class DRealAudioEvents_OnMuteChangeEvent
  {
    public int  bMute;
    

    public DRealAudioEvents_OnMuteChangeEvent(int bMute)
    {
      this.bMute = bMute;
    }

  }
  
  

  /// <summary>
  /// nVol stays a short, the same width as the callback parameter.
  /// </summary>
  public class DRealAudioEvents_OnVolumeChangeEvent
  {
    public short  nVol;
    

    public DRealAudioEvents_OnVolumeChangeEvent(short nVol)
    {
      this.nVol = nVol;
    }

  }
  
  

  /// <summary>
  /// Position and length are both stored as received; no ratio or clamp is computed, so a position
  /// past the length is passed on as is.
  /// </summary>
  public class DRealAudioEvents_OnPositionChangeEvent
  {
    public int  lPos;
    public int  lLen;
    

    public DRealAudioEvents_OnPositionChangeEvent(int lPos, int lLen)
    {
      this.lPos = lPos;
      this.lLen = lLen;
    }

  }
  
  

  /// <summary>
  /// Status text is passed through unchanged for handlers to display or ignore.
  /// </summary>
  public class DRealAudioEvents_OnShowStatusEvent
  {
    public string  statusText;
    

    public DRealAudioEvents_OnShowStatusEvent(string statusText)
    {
      this.statusText = statusText;
    }

  }
  
  

  /// <summary>
  /// Clip-opened carries two strings, a short name and a url, in that order; both are stored as
  /// given.
  /// </summary>
  public class DRealAudioEvents_OnClipOpenedEvent
  {
    public string  shortClipName;
    public string  url;
    

    public DRealAudioEvents_OnClipOpenedEvent(string shortClipName, string url)
    {
      this.shortClipName = shortClipName;
      this.url = url;
    }

  }
  
  

  /// <summary>
  /// The url and target are only stored; nothing here parses or opens the url.
  /// </summary>
  public class DRealAudioEvents_OnGotoURLEvent
  {
    public string  url;
    public string  target;
    

    public DRealAudioEvents_OnGotoURLEvent(string url, string target)
    {
      this.url = url;
      this.target = target;
    }

  }
  
  

  // Handler delegate declarations
  public delegate void DRealAudioEvents_OnStateChangeEventHandler(object sender, DRealAudioEvents_OnStateChangeEvent e);
  /// <summary>
  /// Each delegate pairs with one event class of the same stem. Sender is typed as object, and the
  /// multicaster fills it with the AxRealAudio parent rather than itself.
  /// </summary>
  public delegate void DRealAudioEvents_OnBufferingEventHandler(object sender, DRealAudioEvents_OnBufferingEvent e);
  public delegate void DRealAudioEvents_OnKeyPressEventHandler(object sender, DRealAudioEvents_OnKeyPressEvent e);
  public delegate void DRealAudioEvents_OnKeyUpEventHandler(object sender, DRealAudioEvents_OnKeyUpEvent e);
  public delegate void DRealAudioEvents_OnKeyDownEventHandler(object sender, DRealAudioEvents_OnKeyDownEvent e);
  public delegate void DRealAudioEvents_OnMouseMoveEventHandler(object sender, DRealAudioEvents_OnMouseMoveEvent e);
  public delegate void DRealAudioEvents_OnRButtonUpEventHandler(object sender, DRealAudioEvents_OnRButtonUpEvent e);
  public delegate void DRealAudioEvents_OnRButtonDownEventHandler(object sender, DRealAudioEvents_OnRButtonDownEvent e);
  public delegate void DRealAudioEvents_OnLButtonUpEventHandler(object sender, DRealAudioEvents_OnLButtonUpEvent e);
  public delegate void DRealAudioEvents_OnLButtonDownEventHandler(object sender, DRealAudioEvents_OnLButtonDownEvent e);
  public delegate void DRealAudioEvents_OnPostSeekEventHandler(object sender, DRealAudioEvents_OnPostSeekEvent e);
  public delegate void DRealAudioEvents_OnPreSeekEventHandler(object sender, DRealAudioEvents_OnPreSeekEvent e);
  public delegate void DRealAudioEvents_OnContactingEventHandler(object sender, DRealAudioEvents_OnContactingEvent e);
  public delegate void DRealAudioEvents_OnStatsInfoChangeEventHandler(object sender, DRealAudioEvents_OnStatsInfoChangeEvent e);
  public delegate void DRealAudioEvents_OnErrorMessageEventHandler(object sender, DRealAudioEvents_OnErrorMessageEvent e);
  public delegate void DRealAudioEvents_OnPlayStateChangeEventHandler(object sender, DRealAudioEvents_OnPlayStateChangeEvent e);
  public delegate void DRealAudioEvents_OnCopyrightChangeEventHandler(object sender, DRealAudioEvents_OnCopyrightChangeEvent e);
  public delegate void DRealAudioEvents_OnAuthorChangeEventHandler(object sender, DRealAudioEvents_OnAuthorChangeEvent e);
  public delegate void DRealAudioEvents_OnTitleChangeEventHandler(object sender, DRealAudioEvents_OnTitleChangeEvent e);
  public delegate void DRealAudioEvents_OnMuteChangeEventHandler(object sender, DRealAudioEvents_OnMuteChangeEvent e);
  public delegate void DRealAudioEvents_OnVolumeChangeEventHandler(object sender, DRealAudioEvents_OnVolumeChangeEvent e);
  public delegate void DRealAudioEvents_OnPositionChangeEventHandler(object sender, DRealAudioEvents_OnPositionChangeEvent e);
  public delegate void DRealAudioEvents_OnShowStatusEventHandler(object sender, DRealAudioEvents_OnShowStatusEvent e);
  public delegate void DRealAudioEvents_OnClipOpenedEventHandler(object sender, DRealAudioEvents_OnClipOpenedEvent e);
  public delegate void DRealAudioEvents_OnGotoURLEventHandler(object sender, DRealAudioEvents_OnGotoURLEvent e);
  // End Handler delegate declarations
  
  public class AxRealAudioEventMulticaster : DRealAudioEvents
  {

    /// <summary>
    /// The host every callback is forwarded to; it is never reassigned after the constructor.
    /// </summary>
    private AxRealAudio parent;

    /// <summary>
    /// Stores parent without a null check. A null parent only shows up later as a
    /// NullReferenceException when the first callback runs.
    /// </summary>
    public AxRealAudioEventMulticaster(AxRealAudio parent)
    {
      this.parent = parent;
    }

    /// <summary>
    /// Every callback follows this pattern: build a fresh event object from the arguments, then
    /// call the parent's matching raise method with the parent as sender. Being virtual, any
    /// callback can be overridden in a subclass to filter or alter arguments before they reach the
    /// parent.
    /// </summary>
    public virtual void OnStateChange(int lOldState, int lNewState)
    {
      DRealAudioEvents_OnStateChangeEvent e = new DRealAudioEvents_OnStateChangeEvent(lOldState, lNewState);
      parent.RaiseOnOnStateChange(parent, e);
    }

    /// <summary>
    /// A new object is created per callback, so two buffering callbacks never share one event
    /// instance.
    /// </summary>
    public virtual void OnBuffering(int lFlags, int lPercentage)
    {
      DRealAudioEvents_OnBufferingEvent e = new DRealAudioEvents_OnBufferingEvent(lFlags, lPercentage);
      parent.RaiseOnOnBuffering(parent, e);
    }

    public virtual void OnKeyPress(int nFlags, int nKey)
    {
      DRealAudioEvents_OnKeyPressEvent e = new DRealAudioEvents_OnKeyPressEvent(nFlags, nKey);
      parent.RaiseOnOnKeyPress(parent, e);
    }

    public virtual void OnKeyUp(int nFlags, int nKey)
    {
      DRealAudioEvents_OnKeyUpEvent e = new DRealAudioEvents_OnKeyUpEvent(nFlags, nKey);
      parent.RaiseOnOnKeyUp(parent, e);
    }

    public virtual void OnKeyDown(int nFlags, int nKey)
    {
      DRealAudioEvents_OnKeyDownEvent e = new DRealAudioEvents_OnKeyDownEvent(nFlags, nKey);
      parent.RaiseOnOnKeyDown(parent, e);
    }

    /// <summary>
    /// Mouse arguments go through in flags, X, Y order, which must match the event constructor's
    /// order or X and Y would swap silently.
    /// </summary>
    public virtual void OnMouseMove(int nFlags, int nX, int nY)
    {
      DRealAudioEvents_OnMouseMoveEvent e = new DRealAudioEvents_OnMouseMoveEvent(nFlags, nX, nY);
      parent.RaiseOnOnMouseMove(parent, e);
    }

    public virtual void OnRButtonUp(int nFlags, int nX, int nY)
    {
      DRealAudioEvents_OnRButtonUpEvent e = new DRealAudioEvents_OnRButtonUpEvent(nFlags, nX, nY);
      parent.RaiseOnOnRButtonUp(parent, e);
    }

    public virtual void OnRButtonDown(int nFlags, int nX, int nY)
    {
      DRealAudioEvents_OnRButtonDownEvent e = new DRealAudioEvents_OnRButtonDownEvent(nFlags, nX, nY);
      parent.RaiseOnOnRButtonDown(parent, e);
    }

    public virtual void OnLButtonUp(int nFlags, int nX, int nY)
    {
      DRealAudioEvents_OnLButtonUpEvent e = new DRealAudioEvents_OnLButtonUpEvent(nFlags, nX, nY);
      parent.RaiseOnOnLButtonUp(parent, e);
    }

    public virtual void OnLButtonDown(int nFlags, int nX, int nY)
    {
      DRealAudioEvents_OnLButtonDownEvent e = new DRealAudioEvents_OnLButtonDownEvent(nFlags, nX, nY);
      parent.RaiseOnOnLButtonDown(parent, e);
    }

    /// <summary>
    /// Argument-less callbacks pass a new plain EventArgs rather than a dedicated class, so the
    /// matching raise methods take EventArgs.
    /// </summary>
    public virtual void OnPreFetchComplete()
    {
      EventArgs e = new EventArgs();
      parent.RaiseOnOnPreFetchComplete(parent, e);
    }

    public virtual void OnPresentationClosed()
    {
      EventArgs e = new EventArgs();
      parent.RaiseOnOnPresentationClosed(parent, e);
    }

    public virtual void OnPresentationOpened()
    {
      EventArgs e = new EventArgs();
      parent.RaiseOnOnPresentationOpened(parent, e);
    }

    /// <summary>
    /// Post-seek and pre-seek keep the same (old, new) argument order into their event objects.
    /// </summary>
    public virtual void OnPostSeek(int lOldTime, int lNewTime)
    {
      DRealAudioEvents_OnPostSeekEvent e = new DRealAudioEvents_OnPostSeekEvent(lOldTime, lNewTime);
      parent.RaiseOnOnPostSeek(parent, e);
    }

    public virtual void OnPreSeek(int lOldTime, int lNewTime)
    {
      DRealAudioEvents_OnPreSeekEvent e = new DRealAudioEvents_OnPreSeekEvent(lOldTime, lNewTime);
      parent.RaiseOnOnPreSeek(parent, e);
    }

    public virtual void OnContacting(string bstrContacting)
    {
      DRealAudioEvents_OnContactingEvent e = new DRealAudioEvents_OnContactingEvent(bstrContacting);
      parent.RaiseOnOnContacting(parent, e);
    }

    public virtual void OnStatsInfoChange(string bstrStats)
    {
      DRealAudioEvents_OnStatsInfoChangeEvent e = new DRealAudioEvents_OnStatsInfoChangeEvent(bstrStats);
      parent.RaiseOnOnStatsInfoChange(parent, e);
    }

    /// <summary>
    /// All six arguments go into the constructor in the same order as declared. Three are strings
    /// of the same type, so a reordering would compile and silently mix them up.
    /// </summary>
    public virtual void OnErrorMessage(short uSeverity, int uRMACode, int uUserCode, string pUserString, string pMoreInfoURL, string pErrorString)
    {
      DRealAudioEvents_OnErrorMessageEvent e = new DRealAudioEvents_OnErrorMessageEvent(uSeverity, uRMACode, uUserCode, pUserString, pMoreInfoURL, pErrorString);
      parent.RaiseOnOnErrorMessage(parent, e);
    }

    /// <summary>
    /// Only the new play state is forwarded, matching the one-field event class.
    /// </summary>
    public virtual void OnPlayStateChange(int lNewState)
    {
      DRealAudioEvents_OnPlayStateChangeEvent e = new DRealAudioEvents_OnPlayStateChangeEvent(lNewState);
      parent.RaiseOnOnPlayStateChange(parent, e);
    }

    public virtual void OnCopyrightChange(string bstrCopyright)
    {
      DRealAudioEvents_OnCopyrightChangeEvent e = new DRealAudioEvents_OnCopyrightChangeEvent(bstrCopyright);
      parent.RaiseOnOnCopyrightChange(parent, e);
    }

    public virtual void OnAuthorChange(string bstrAuthor)
    {
      DRealAudioEvents_OnAuthorChangeEvent e = new DRealAudioEvents_OnAuthorChangeEvent(bstrAuthor);
      parent.RaiseOnOnAuthorChange(parent, e);
    }

    public virtual void OnTitleChange(string bstrTitle)
    {
      DRealAudioEvents_OnTitleChangeEvent e = new DRealAudioEvents_OnTitleChangeEvent(bstrTitle);
      parent.RaiseOnOnTitleChange(parent, e);
    }

    /// <summary>
    /// The mute value is forwarded as the raw int received.
    /// </summary>
    public virtual void OnMuteChange(int bMute)
    {
      DRealAudioEvents_OnMuteChangeEvent e = new DRealAudioEvents_OnMuteChangeEvent(bMute);
      parent.RaiseOnOnMuteChange(parent, e);
    }

    /// <summary>
    /// The short volume reaches the event object without widening.
    /// </summary>
    public virtual void OnVolumeChange(short nVol)
    {
      DRealAudioEvents_OnVolumeChangeEvent e = new DRealAudioEvents_OnVolumeChangeEvent(nVol);
      parent.RaiseOnOnVolumeChange(parent, e);
    }

    /// <summary>
    /// Position and length are forwarded together so a handler sees both from the same callback.
    /// </summary>
    public virtual void OnPositionChange(int lPos, int lLen)
    {
      DRealAudioEvents_OnPositionChangeEvent e = new DRealAudioEvents_OnPositionChangeEvent(lPos, lLen);
      parent.RaiseOnOnPositionChange(parent, e);
    }

    public virtual void OnShowStatus(string statusText)
    {
      DRealAudioEvents_OnShowStatusEvent e = new DRealAudioEvents_OnShowStatusEvent(statusText);
      parent.RaiseOnOnShowStatus(parent, e);
    }

    /// <summary>
    /// Clip-closed has no arguments and uses EventArgs, while clip-opened carries a name and url.
    /// </summary>
    public virtual void OnClipClosed()
    {
      EventArgs e = new EventArgs();
      parent.RaiseOnOnClipClosed(parent, e);
    }

    public virtual void OnClipOpened(string shortClipName, string url)
    {
      DRealAudioEvents_OnClipOpenedEvent e = new DRealAudioEvents_OnClipOpenedEvent(shortClipName, url);
      parent.RaiseOnOnClipOpened(parent, e);
    }

    /// <summary>
    /// The url and target are forwarded as received; the multicaster does no navigation itself and
    /// leaves any action to the parent's handlers.
    /// </summary>
    public virtual void OnGotoURL(string url, string target)
    {
      DRealAudioEvents_OnGotoURLEvent e = new DRealAudioEvents_OnGotoURLEvent(url, target);
      parent.RaiseOnOnGotoURL(parent, e);
    }

  }
  
}
