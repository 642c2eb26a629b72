/*
 * Wraps a COM control, reached through the RealAudioObjects.IRealAudio interface, as a host
 * control whose properties, methods and events forward to that object. The ocx field is the state
 * every member shares: AttachInterfaces fills it from GetOcx, and until that succeeds each
 * property accessor and method throws InvalidActiveXStateException instead of calling through.
 * CreateSink builds an AxRealAudioEventMulticaster around this instance and connects it to the
 * object's DRealAudioEvents connection point using ocx, so it needs ocx set first; DetachSink
 * disconnects the resulting cookie. Each public event keeps its subscribers in a private delegate
 * field, and the internal RaiseOnOn methods invoke those fields; nothing inside this class calls
 * the Raise methods itself.
 */
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AxRealAudioObjects {
    /// <summary>
    /// DesignTimeVisible(true) marks the control as visible to a designer. The ClsidAttribute
    /// carries the same CLSID string that the constructor passes to the base, so the two must be
    /// kept identical; if they differ, the attribute and the constructor name different COM
    /// classes.
    /// </summary>
    [DesignTimeVisibleAttribute(true),
     System.Windows.Forms.AxHost.ClsidAttribute("{cfcdaa03-8be4-11cf-b84b-0020afbbccfa}")
    ]
    public class AxRealAudio : Stubs.ActiveXHost
    {
   
        /// <summary>
        /// Typed interface to the hosted COM object and the single gate for every public member:
        /// each one tests it for null before calling through. It stays null until AttachInterfaces
        /// succeeds, and if the cast there fails it keeps its previous value, so a wrapper whose
        /// attach failed keeps throwing InvalidActiveXStateException on every call.
        /// </summary>
        private RealAudioObjects.IRealAudio ocx = null;
    
        /// <summary>
        /// Event sink created in CreateSink with a reference back to this control; it is the object
        /// handed to the connection point, while the subscriber lists themselves live in the
        /// onOn... fields below.
        /// </summary>
        private AxRealAudioEventMulticaster eventMulticaster = null;
        
        /// <summary>
        /// Result of advising the COM connection point in CreateSink; DetachSink calls Disconnect
        /// on it. It stays null if building the cookie throws, and DetachSink does not reset it
        /// afterwards.
        /// </summary>
        private Stubs.ActiveXHost.ConnectionPointCookie cookie = null;        

        /// <summary>
        /// Backing delegate for OnStateChange. Every event in this class has a field like this:
        /// null means no subscribers, and the add and remove accessors replace the field with a new
        /// delegate instead of changing the existing one in place.
        /// </summary>
        private DRealAudioEvents_OnStateChangeEventHandler  onOnStateChangeEvent = null;
        
        /// <summary>
        /// Subscribers to OnBuffering, invoked only by RaiseOnOnBuffering.
        /// </summary>
        private DRealAudioEvents_OnBufferingEventHandler  onOnBufferingEvent = null;
        
        /// <summary>
        /// Subscribers to OnKeyPress; the keyboard events keep separate fields, so press, up and
        /// down each have their own subscriber list.
        /// </summary>
        private DRealAudioEvents_OnKeyPressEventHandler  onOnKeyPressEvent = null;
        
        private DRealAudioEvents_OnKeyUpEventHandler  onOnKeyUpEvent = null;
        
        private DRealAudioEvents_OnKeyDownEventHandler  onOnKeyDownEvent = null;
        
        /// <summary>
        /// Subscribers to OnMouseMove; like the button fields below, it is set only through the
        /// event accessors and read only by its Raise method.
        /// </summary>
        private DRealAudioEvents_OnMouseMoveEventHandler  onOnMouseMoveEvent = null;
        
        private DRealAudioEvents_OnRButtonUpEventHandler  onOnRButtonUpEvent = null;
        
        private DRealAudioEvents_OnRButtonDownEventHandler  onOnRButtonDownEvent = null;
        
        private DRealAudioEvents_OnLButtonUpEventHandler  onOnLButtonUpEvent = null;
        
        private DRealAudioEvents_OnLButtonDownEventHandler  onOnLButtonDownEvent = null;
        
        /// <summary>
        /// Uses plain System.EventHandler because the event carries no data of its own; its Raise
        /// method therefore takes System.EventArgs.
        /// </summary>
        private System.EventHandler  onOnPreFetchCompleteEvent = null;
        
        /// <summary>
        /// Also a plain EventHandler, paired by name with OnPresentationOpened; the two fields are
        /// independent, so subscribing to one does not subscribe to the other.
        /// </summary>
        private System.EventHandler  onOnPresentationClosedEvent = null;
        
        private System.EventHandler  onOnPresentationOpenedEvent = null;
        
        /// <summary>
        /// Subscribers to OnPostSeek; OnPreSeek has its own field below, and nothing in this class
        /// orders the two beyond whatever order the Raise methods are called in.
        /// </summary>
        private DRealAudioEvents_OnPostSeekEventHandler  onOnPostSeekEvent = null;
        
        private DRealAudioEvents_OnPreSeekEventHandler  onOnPreSeekEvent = null;
        
        private DRealAudioEvents_OnContactingEventHandler  onOnContactingEvent = null;
        
        private DRealAudioEvents_OnStatsInfoChangeEventHandler  onOnStatsInfoChangeEvent = null;
        
        /// <summary>
        /// Subscribers to OnErrorMessage, invoked only through RaiseOnOnErrorMessage.
        /// </summary>
        private DRealAudioEvents_OnErrorMessageEventHandler  onOnErrorMessageEvent = null;
        
        private DRealAudioEvents_OnPlayStateChangeEventHandler  onOnPlayStateChangeEvent = null;
        
        private DRealAudioEvents_OnCopyrightChangeEventHandler  onOnCopyrightChangeEvent = null;
        
        private DRealAudioEvents_OnAuthorChangeEventHandler  onOnAuthorChangeEvent = null;
        
        private DRealAudioEvents_OnTitleChangeEventHandler  onOnTitleChangeEvent = null;
        
        private DRealAudioEvents_OnMuteChangeEventHandler  onOnMuteChangeEvent = null;
        
        private DRealAudioEvents_OnVolumeChangeEventHandler  onOnVolumeChangeEvent = null;
        
        private DRealAudioEvents_OnPositionChangeEventHandler  onOnPositionChangeEvent = null;
        
        private DRealAudioEvents_OnShowStatusEventHandler  onOnShowStatusEvent = null;
        
        /// <summary>
        /// OnClipClosed uses plain EventHandler while its counterpart OnClipOpened below has a
        /// typed argument, so the two cannot share a handler method.
        /// </summary>
        private System.EventHandler  onOnClipClosedEvent = null;
        
        private DRealAudioEvents_OnClipOpenedEventHandler  onOnClipOpenedEvent = null;
        
        /// <summary>
        /// Last of the event fields; every one of them starts as null.
        /// </summary>
        private DRealAudioEvents_OnGotoURLEventHandler  onOnGotoURLEvent = null;
        
        /// <summary>
        /// Passes the base constructor the same CLSID string that the class attribute declares.
        /// </summary>
        public AxRealAudio() : 
                base("cfcdaa03-8be4-11cf-b84b-0020afbbccfa")
        {
            // Registers AboutBox as the base's about-box callback. Because AboutBox checks ocx
            // first, invoking that callback before AttachInterfaces has succeeded throws
            // InvalidActiveXStateException rather than showing anything.
            SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
        }
        
        /// <summary>
        /// Hidden from designer serialization, so a value set in a designer is not written into
        /// generated form code; it has to be assigned at run time once ocx exists, or the setter
        /// throws. DispId 102 is the first of the seven wrapped properties, which run 102 to 108.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         DispId(102)]
        public virtual string Source {
            // PropertyGet in the exception tells callers which access failed; the setter passes
            // PropertySet, so a failed read and a failed write can be told apart.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Source", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Read straight from the COM object on every call; there is no cached copy, so two
                // reads can differ if the object changes the value in between.
                return this.ocx.Source;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Source", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value, null included, goes to the COM object unchanged; any check or
                // rejection happens there and reaches the caller as an exception from this line.
                this.ocx.Source = value;
            }
        }
        
        /// <summary>
        /// Named Console, so inside this class an unqualified Console resolves to this property;
        /// code here that means the framework type must write System.Console.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         DispId(103)]
        public virtual string Console {
            // Same pattern as Source: null ocx throws, otherwise the COM value is returned as is.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Console", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Console;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Console", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Console = value;
            }
        }
        
        /// <summary>
        /// Exposed as CtlControls but reads and writes the COM member named Controls; code that
        /// talks to ocx directly must use that name.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         DispId(104)]
        public virtual string CtlControls {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reaches the COM property Controls, which is a separate member from the
                // GetControls method wrapped further down.
                return this.ocx.Controls;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writes through the COM property; SetControls below reaches the object by a
                // different COM method, and this class does nothing to keep the two routes in
                // step.
                this.ocx.Controls = value;
            }
        }
        
        /// <summary>
        /// A designer-hidden bool; the same setting is also reachable through SetNoLabels and
        /// GetNoLabels below, which call their own COM methods.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         DispId(105)]
        public virtual bool NoLabels {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("NoLabels", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The bool is returned as the interop layer delivers it, with no conversion in
                // this class.
                return this.ocx.NoLabels;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("NoLabels", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.NoLabels = value;
            }
        }
        
        /// <summary>
        /// Virtual like every member here, so a subclass can intercept access; an override that
        /// drops the ocx check gets a NullReferenceException instead of
        /// InvalidActiveXStateException when nothing is attached. The attribute order differs from
        /// Source, which has no effect.
        /// </summary>
        [DispId(106),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool AutoStart {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoStart;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                // Writes through the COM property AutoStart; SetAutoStart below uses the COM
                // method of that name instead.
                this.ocx.AutoStart = value;
            }
        }
        
        /// <summary>
        /// Same shape as AutoStart: a hidden bool with a separate method pair, SetAutoGotoURL and
        /// GetAutoGotoURL, that reaches the object another way.
        /// </summary>
        [DispId(107),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool AutoGotoURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoGotoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoGotoURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoGotoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoGotoURL = value;
            }
        }
        
        /// <summary>
        /// Last wrapped property, DispId 108; a string passed through in both directions without
        /// change.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden),
         DispId(108)]
        public virtual string WindowName {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WindowName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Returns whatever string the object holds, which may be null if the object
                // returns no value.
                return this.ocx.WindowName;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WindowName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WindowName = value;
            }
        }
        
        /// <summary>
        /// Subscribers are kept in onOnStateChangeEvent through custom accessors.
        /// MethodImplOptions.Synchronized on these instance accessors locks on this object, so
        /// concurrent add and remove calls on one control run one at a time; the RaiseOnOn methods
        /// do not take that lock.
        /// </summary>
        public event DRealAudioEvents_OnStateChangeEventHandler OnStateChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                // Delegate.Combine returns value itself when the field is null, and the field
                // unchanged when value is null; adding the same handler twice makes it run twice
                // per raise.
                onOnStateChangeEvent = ((DRealAudioEvents_OnStateChangeEventHandler)(System.Delegate.Combine(onOnStateChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                // Delegate.Remove drops the last matching entry. Removing a handler that was never
                // added leaves the field as it was, and removing the only handler sets it back to
                // null, which the Raise method reads as no subscribers.
                onOnStateChangeEvent = ((DRealAudioEvents_OnStateChangeEventHandler)(System.Delegate.Remove(onOnStateChangeEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnBuffering; handlers receive a DRealAudioEvents_OnBufferingEvent as
        /// their second argument.
        /// </summary>
        public event DRealAudioEvents_OnBufferingEventHandler OnBuffering {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnBufferingEvent = ((DRealAudioEvents_OnBufferingEventHandler)(System.Delegate.Combine(onOnBufferingEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnBufferingEvent = ((DRealAudioEvents_OnBufferingEventHandler)(System.Delegate.Remove(onOnBufferingEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnKeyPress; add and remove follow the same Combine and Remove rules
        /// as OnStateChange.
        /// </summary>
        public event DRealAudioEvents_OnKeyPressEventHandler OnKeyPress {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnKeyPressEvent = ((DRealAudioEvents_OnKeyPressEventHandler)(System.Delegate.Combine(onOnKeyPressEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnKeyPressEvent = ((DRealAudioEvents_OnKeyPressEventHandler)(System.Delegate.Remove(onOnKeyPressEvent, value)));
            }
        }
        
        /// <summary>
        /// OnKeyUp and OnKeyDown below are separate events with separate fields, so a handler
        /// wanting both must subscribe to each.
        /// </summary>
        public event DRealAudioEvents_OnKeyUpEventHandler OnKeyUp {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnKeyUpEvent = ((DRealAudioEvents_OnKeyUpEventHandler)(System.Delegate.Combine(onOnKeyUpEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnKeyUpEvent = ((DRealAudioEvents_OnKeyUpEventHandler)(System.Delegate.Remove(onOnKeyUpEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnKeyDownEventHandler OnKeyDown {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnKeyDownEvent = ((DRealAudioEvents_OnKeyDownEventHandler)(System.Delegate.Combine(onOnKeyDownEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnKeyDownEvent = ((DRealAudioEvents_OnKeyDownEventHandler)(System.Delegate.Remove(onOnKeyDownEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnMouseMove with a DRealAudioEvents_OnMouseMoveEvent argument.
        /// </summary>
        public event DRealAudioEvents_OnMouseMoveEventHandler OnMouseMove {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnMouseMoveEvent = ((DRealAudioEvents_OnMouseMoveEventHandler)(System.Delegate.Combine(onOnMouseMoveEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnMouseMoveEvent = ((DRealAudioEvents_OnMouseMoveEventHandler)(System.Delegate.Remove(onOnMouseMoveEvent, value)));
            }
        }
        
        /// <summary>
        /// The four button events (right up and down, left up and down) each have their own
        /// delegate type and field; a handler cannot be shared across them unless its signature
        /// matches each delegate.
        /// </summary>
        public event DRealAudioEvents_OnRButtonUpEventHandler OnRButtonUp {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnRButtonUpEvent = ((DRealAudioEvents_OnRButtonUpEventHandler)(System.Delegate.Combine(onOnRButtonUpEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnRButtonUpEvent = ((DRealAudioEvents_OnRButtonUpEventHandler)(System.Delegate.Remove(onOnRButtonUpEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnRButtonDownEventHandler OnRButtonDown {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnRButtonDownEvent = ((DRealAudioEvents_OnRButtonDownEventHandler)(System.Delegate.Combine(onOnRButtonDownEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnRButtonDownEvent = ((DRealAudioEvents_OnRButtonDownEventHandler)(System.Delegate.Remove(onOnRButtonDownEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnLButtonUpEventHandler OnLButtonUp {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnLButtonUpEvent = ((DRealAudioEvents_OnLButtonUpEventHandler)(System.Delegate.Combine(onOnLButtonUpEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnLButtonUpEvent = ((DRealAudioEvents_OnLButtonUpEventHandler)(System.Delegate.Remove(onOnLButtonUpEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnLButtonDownEventHandler OnLButtonDown {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnLButtonDownEvent = ((DRealAudioEvents_OnLButtonDownEventHandler)(System.Delegate.Combine(onOnLButtonDownEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnLButtonDownEvent = ((DRealAudioEvents_OnLButtonDownEventHandler)(System.Delegate.Remove(onOnLButtonDownEvent, value)));
            }
        }
        
        /// <summary>
        /// Declared as System.EventHandler, so handlers take (object, EventArgs) and receive no
        /// data specific to this event.
        /// </summary>
        public event System.EventHandler OnPreFetchComplete {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPreFetchCompleteEvent = ((System.EventHandler)(System.Delegate.Combine(onOnPreFetchCompleteEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPreFetchCompleteEvent = ((System.EventHandler)(System.Delegate.Remove(onOnPreFetchCompleteEvent, value)));
            }
        }
        
        /// <summary>
        /// Plain EventHandler, raised only through RaiseOnOnPresentationClosed.
        /// </summary>
        public event System.EventHandler OnPresentationClosed {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPresentationClosedEvent = ((System.EventHandler)(System.Delegate.Combine(onOnPresentationClosedEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPresentationClosedEvent = ((System.EventHandler)(System.Delegate.Remove(onOnPresentationClosedEvent, value)));
            }
        }
        
        /// <summary>
        /// Plain EventHandler, raised only through RaiseOnOnPresentationOpened; nothing here
        /// enforces that opened and closed alternate.
        /// </summary>
        public event System.EventHandler OnPresentationOpened {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPresentationOpenedEvent = ((System.EventHandler)(System.Delegate.Combine(onOnPresentationOpenedEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPresentationOpenedEvent = ((System.EventHandler)(System.Delegate.Remove(onOnPresentationOpenedEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnPostSeek; OnPreSeek is declared after it here, which does not
        /// affect the order in which they are raised.
        /// </summary>
        public event DRealAudioEvents_OnPostSeekEventHandler OnPostSeek {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPostSeekEvent = ((DRealAudioEvents_OnPostSeekEventHandler)(System.Delegate.Combine(onOnPostSeekEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPostSeekEvent = ((DRealAudioEvents_OnPostSeekEventHandler)(System.Delegate.Remove(onOnPostSeekEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnPreSeekEventHandler OnPreSeek {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPreSeekEvent = ((DRealAudioEvents_OnPreSeekEventHandler)(System.Delegate.Combine(onOnPreSeekEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPreSeekEvent = ((DRealAudioEvents_OnPreSeekEventHandler)(System.Delegate.Remove(onOnPreSeekEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnContacting with a DRealAudioEvents_OnContactingEvent argument.
        /// </summary>
        public event DRealAudioEvents_OnContactingEventHandler OnContacting {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnContactingEvent = ((DRealAudioEvents_OnContactingEventHandler)(System.Delegate.Combine(onOnContactingEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnContactingEvent = ((DRealAudioEvents_OnContactingEventHandler)(System.Delegate.Remove(onOnContactingEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnStatsInfoChange.
        /// </summary>
        public event DRealAudioEvents_OnStatsInfoChangeEventHandler OnStatsInfoChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnStatsInfoChangeEvent = ((DRealAudioEvents_OnStatsInfoChangeEventHandler)(System.Delegate.Combine(onOnStatsInfoChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnStatsInfoChangeEvent = ((DRealAudioEvents_OnStatsInfoChangeEventHandler)(System.Delegate.Remove(onOnStatsInfoChangeEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnErrorMessage; subscribing here does not call SetWantErrors or
        /// change any setting on the COM object.
        /// </summary>
        public event DRealAudioEvents_OnErrorMessageEventHandler OnErrorMessage {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnErrorMessageEvent = ((DRealAudioEvents_OnErrorMessageEventHandler)(System.Delegate.Combine(onOnErrorMessageEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnErrorMessageEvent = ((DRealAudioEvents_OnErrorMessageEventHandler)(System.Delegate.Remove(onOnErrorMessageEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnPlayStateChange; GetPlayState further down reads the same kind of
        /// state on demand, as a raw int.
        /// </summary>
        public event DRealAudioEvents_OnPlayStateChangeEventHandler OnPlayStateChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPlayStateChangeEvent = ((DRealAudioEvents_OnPlayStateChangeEventHandler)(System.Delegate.Combine(onOnPlayStateChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPlayStateChangeEvent = ((DRealAudioEvents_OnPlayStateChangeEventHandler)(System.Delegate.Remove(onOnPlayStateChangeEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnCopyrightChangeEventHandler OnCopyrightChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnCopyrightChangeEvent = ((DRealAudioEvents_OnCopyrightChangeEventHandler)(System.Delegate.Combine(onOnCopyrightChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnCopyrightChangeEvent = ((DRealAudioEvents_OnCopyrightChangeEventHandler)(System.Delegate.Remove(onOnCopyrightChangeEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnAuthorChangeEventHandler OnAuthorChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnAuthorChangeEvent = ((DRealAudioEvents_OnAuthorChangeEventHandler)(System.Delegate.Combine(onOnAuthorChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnAuthorChangeEvent = ((DRealAudioEvents_OnAuthorChangeEventHandler)(System.Delegate.Remove(onOnAuthorChangeEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnTitleChangeEventHandler OnTitleChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnTitleChangeEvent = ((DRealAudioEvents_OnTitleChangeEventHandler)(System.Delegate.Combine(onOnTitleChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnTitleChangeEvent = ((DRealAudioEvents_OnTitleChangeEventHandler)(System.Delegate.Remove(onOnTitleChangeEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnMuteChange; SetMute below does not raise it from this class.
        /// </summary>
        public event DRealAudioEvents_OnMuteChangeEventHandler OnMuteChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnMuteChangeEvent = ((DRealAudioEvents_OnMuteChangeEventHandler)(System.Delegate.Combine(onOnMuteChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnMuteChangeEvent = ((DRealAudioEvents_OnMuteChangeEventHandler)(System.Delegate.Remove(onOnMuteChangeEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnVolumeChange; SetVolume below does not raise it from this class.
        /// </summary>
        public event DRealAudioEvents_OnVolumeChangeEventHandler OnVolumeChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnVolumeChangeEvent = ((DRealAudioEvents_OnVolumeChangeEventHandler)(System.Delegate.Combine(onOnVolumeChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnVolumeChangeEvent = ((DRealAudioEvents_OnVolumeChangeEventHandler)(System.Delegate.Remove(onOnVolumeChangeEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnPositionChange; SetPosition below does not raise it from this
        /// class.
        /// </summary>
        public event DRealAudioEvents_OnPositionChangeEventHandler OnPositionChange {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnPositionChangeEvent = ((DRealAudioEvents_OnPositionChangeEventHandler)(System.Delegate.Combine(onOnPositionChangeEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnPositionChangeEvent = ((DRealAudioEvents_OnPositionChangeEventHandler)(System.Delegate.Remove(onOnPositionChangeEvent, value)));
            }
        }
        
        /// <summary>
        /// Fed only by RaiseOnOnShowStatus with a DRealAudioEvents_OnShowStatusEvent argument.
        /// </summary>
        public event DRealAudioEvents_OnShowStatusEventHandler OnShowStatus {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnShowStatusEvent = ((DRealAudioEvents_OnShowStatusEventHandler)(System.Delegate.Combine(onOnShowStatusEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnShowStatusEvent = ((DRealAudioEvents_OnShowStatusEventHandler)(System.Delegate.Remove(onOnShowStatusEvent, value)));
            }
        }
        
        /// <summary>
        /// Plain EventHandler, unlike OnClipOpened below, which carries a typed argument.
        /// </summary>
        public event System.EventHandler OnClipClosed {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnClipClosedEvent = ((System.EventHandler)(System.Delegate.Combine(onOnClipClosedEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnClipClosedEvent = ((System.EventHandler)(System.Delegate.Remove(onOnClipClosedEvent, value)));
            }
        }
        
        public event DRealAudioEvents_OnClipOpenedEventHandler OnClipOpened {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnClipOpenedEvent = ((DRealAudioEvents_OnClipOpenedEventHandler)(System.Delegate.Combine(onOnClipOpenedEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnClipOpenedEvent = ((DRealAudioEvents_OnClipOpenedEventHandler)(System.Delegate.Remove(onOnClipOpenedEvent, value)));
            }
        }
        
        /// <summary>
        /// Last event; fed only by RaiseOnOnGotoURL. Subscribing has no effect on the AutoGotoURL
        /// setting.
        /// </summary>
        public event DRealAudioEvents_OnGotoURLEventHandler OnGotoURL {
            [MethodImpl(MethodImplOptions.Synchronized)]
            add {
                onOnGotoURLEvent = ((DRealAudioEvents_OnGotoURLEventHandler)(System.Delegate.Combine(onOnGotoURLEvent, value)));
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            remove {
                onOnGotoURLEvent = ((DRealAudioEvents_OnGotoURLEventHandler)(System.Delegate.Remove(onOnGotoURLEvent, value)));
            }
        }
        
         /// <summary>
         /// Methods report ActiveXInvokeKind.MethodInvoke in their exception, unlike the property
         /// accessors. The string goes to the COM object untouched, and the method returns nothing,
         /// so failure can only appear as an exception.
         /// </summary>
         public virtual void EnsureTranscryptionLicense(System.String pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnsureTranscryptionLicense", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.EnsureTranscryptionLicense(pVal);
         }
         
         /// <summary>
         /// A setter with no matching getter in this class, so the wrapper cannot report the
         /// overlay setting back.
         /// </summary>
         public virtual void SetVideoOverlay(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetVideoOverlay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetVideoOverlay(bVal);
         }
         
         /// <summary>
         /// Takes a string and returns nothing; any rejection of the value can only reach the
         /// caller as an exception from the COM call.
         /// </summary>
         public virtual void AddLicense(System.String pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddLicense", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.AddLicense(pVal);
         }
         
         /// <summary>
         /// Another setter without a getter here; the bool is forwarded as given.
         /// </summary>
         public virtual void SetShowVideo(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetShowVideo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetShowVideo(bVal);
         }
         
         /// <summary>
         /// The only method here that both takes a string and returns one; the result comes
         /// straight from the COM object and may be null if it returns no string.
         /// </summary>
         public virtual string GetDRMInfo(string pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDRMInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetDRMInfo(pVal);
         }
         
         /// <summary>
         /// Setter of a pair; GetConsoleEvents below reads the value back from the object each time
         /// rather than from a field here, so it shows what the object actually kept.
         /// </summary>
         public virtual void SetConsoleEvents(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetConsoleEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetConsoleEvents(bVal);
         }
         
         public virtual bool GetConsoleEvents() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetConsoleEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetConsoleEvents();
         }
         
         /// <summary>
         /// Read-only query; there is no setter for it in this class.
         /// </summary>
         public virtual bool GetIsPlus() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetIsPlus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetIsPlus();
         }

         /// <summary>
         /// The getter comes before its setter here, the reverse of most pairs; order in the class
         /// has no effect.
         /// </summary>
         public virtual string GetRegion() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetRegion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetRegion();
         }
         
         /// <summary>
         /// Region string forwarded unchanged; no format is checked here.
         /// </summary>
         public virtual void SetRegion(string pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetRegion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetRegion(pVal);
         }

         /// <summary>
         /// Reads the prefetch flag from the object; the value is never stored in this class.
         /// </summary>
         public virtual bool GetPreFetch() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPreFetch", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPreFetch();
         }
         
         /// <summary>
         /// Forwards the flag only. This method never raises OnPreFetchComplete; if that event
         /// follows, it arrives by way of the event sink.
         /// </summary>
         public virtual void SetPreFetch(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPreFetch", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetPreFetch(bVal);
         }
         
         /// <summary>
         /// Each GetLastError... method makes its own COM call, and nothing here reads them
         /// together, so several fields of one error are fetched one at a time.
         /// </summary>
         public virtual string GetLastErrorMoreInfoURL() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastErrorMoreInfoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLastErrorMoreInfoURL();
         }
         
         /// <summary>
         /// Error text as a string from the object, returned unchanged.
         /// </summary>
         public virtual string GetLastErrorUserString() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastErrorUserString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLastErrorUserString();
         }
         
         /// <summary>
         /// Error code as an int; this class gives its values no meaning.
         /// </summary>
         public virtual int GetLastErrorUserCode() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastErrorUserCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLastErrorUserCode();
         }
         
         /// <summary>
         /// Another int error code from the object, returned without mapping.
         /// </summary>
         public virtual int GetLastErrorRMACode() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastErrorRMACode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLastErrorRMACode();
         }
         
         /// <summary>
         /// Severity as a raw int; no enum or range is defined for it here.
         /// </summary>
         public virtual int GetLastErrorSeverity() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastErrorSeverity", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLastErrorSeverity();
         }
         
         /// <summary>
         /// Most recent message string from the object, which may be null.
         /// </summary>
         public virtual string GetLastMessage() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLastMessage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLastMessage();
         }
         
         /// <summary>
         /// Version text as the object reports it; nothing here parses it.
         /// </summary>
         public virtual string GetVersionInfo() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVersionInfo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetVersionInfo();
         }
         
         /// <summary>
         /// Setter for the shuffle flag; GetShuffle below reads it back from the object.
         /// </summary>
         public virtual void SetShuffle(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetShuffle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetShuffle(bVal);
         }
         
         public virtual bool GetShuffle() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetShuffle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetShuffle();
         }
         
         /// <summary>
         /// Setter for the error flag; OnErrorMessage subscribers are unaffected by it inside this
         /// class.
         /// </summary>
         public virtual void SetWantErrors(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetWantErrors", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetWantErrors(bVal);
         }
         
         public virtual bool GetWantErrors() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWantErrors", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetWantErrors();
         }
         
         /// <summary>
         /// Takes a short index, so values above 32767 cannot be passed. No check against
         /// GetNumSources is made here; an out-of-range index goes straight to the COM object and
         /// its result or exception comes back unchanged.
         /// </summary>
         public virtual string GetSourceTransport(short nSourceNum) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSourceTransport", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetSourceTransport(nSourceNum);
         }
         
         /// <summary>
         /// Count as a short; a caller looping over sources should pass indices of the same short
         /// type to GetSourceTransport.
         /// </summary>
         public virtual short GetNumSources() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNumSources", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetNumSources();
         }
         
         /// <summary>
         /// Country identifier as an int; this class does not interpret it.
         /// </summary>
         public virtual int GetUserCountryID() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetUserCountryID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetUserCountryID();
         }
         
         /// <summary>
         /// Language identifier as an int; the name is used exactly as the COM interface spells it.
         /// </summary>
         public virtual int GetPreferedLanguageID() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPreferedLanguageID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPreferedLanguageID();
         }
         
         /// <summary>
         /// Language as a string, the text form beside the int returned by GetPreferedLanguageID.
         /// </summary>
         public virtual string GetPreferedLanguageString() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPreferedLanguageString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPreferedLanguageString();
         }
         
         /// <summary>
         /// Bandwidth as an int; no unit conversion happens here.
         /// </summary>
         public virtual int GetConnectionBandwidth() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetConnectionBandwidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetConnectionBandwidth();
         }
         
         /// <summary>
         /// Returns an int from the object; paired with GetBufferingTimeElapsed, and the two are
         /// read by separate calls.
         /// </summary>
         public virtual int GetBufferingTimeRemaining() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBufferingTimeRemaining", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetBufferingTimeRemaining();
         }
         
         public virtual int GetBufferingTimeElapsed() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBufferingTimeElapsed", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetBufferingTimeElapsed();
         }
         
         /// <summary>
         /// Unlike the other Can... queries, CanSeek also has a setter in this class.
         /// </summary>
         public virtual bool GetCanSeek() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCanSeek", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetCanSeek();
         }
         
         /// <summary>
         /// Forwards the flag; nothing here checks that the object honours it before SetPosition is
         /// called.
         /// </summary>
         public virtual void SetCanSeek(bool bCanSeek) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCanSeek", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetCanSeek(bCanSeek);
         }
         
         /// <summary>
         /// The GetEntry... methods take a short index. For example, with GetNumEntries returning 3
         /// a caller queries three indices; whether those start at 0 or 1 is decided by the COM
         /// object, since no range check or offset is applied here.
         /// </summary>
         public virtual string GetEntryAbstract(short uEntryIndex) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEntryAbstract", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEntryAbstract(uEntryIndex);
         }
         
         public virtual string GetEntryCopyright(short uEntryIndex) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEntryCopyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEntryCopyright(uEntryIndex);
         }
         
         /// <summary>
         /// Same short-index access, for the author string.
         /// </summary>
         public virtual string GetEntryAuthor(short uEntryIndex) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEntryAuthor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEntryAuthor(uEntryIndex);
         }
         
         /// <summary>
         /// Same short-index access, for the title string; GetTitle further down takes no index.
         /// </summary>
         public virtual string GetEntryTitle(short uEntryIndex) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEntryTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEntryTitle(uEntryIndex);
         }
         
         /// <summary>
         /// Returns a short, matching the index type the GetEntry... methods accept, so it can be
         /// passed back to them without a cast.
         /// </summary>
         public virtual short GetCurrentEntry() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetCurrentEntry();
         }
         
         /// <summary>
         /// Entry count as a short.
         /// </summary>
         public virtual short GetNumEntries() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNumEntries", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetNumEntries();
         }
         
         /// <summary>
         /// Setter for the mouse-event flag; it does not add or remove any handler on the mouse
         /// events of this class.
         /// </summary>
         public virtual void SetWantMouseEvents(bool bWantsEvents) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetWantMouseEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetWantMouseEvents(bWantsEvents);
         }
         
         public virtual bool GetWantMouseEvents() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWantMouseEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetWantMouseEvents();
         }
         
         /// <summary>
         /// Setter for the keyboard-event flag; the keyboard event fields above are unaffected by
         /// it.
         /// </summary>
         public virtual void SetWantKeyboardEvents(bool bWantsEvents) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetWantKeyboardEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetWantKeyboardEvents(bWantsEvents);
         }
         
         public virtual bool GetWantKeyboardEvents() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetWantKeyboardEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetWantKeyboardEvents();
         }
         
         public virtual void SetCopyright(string pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCopyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetCopyright(pVal);
         }
         
         /// <summary>
         /// Author setter; GetAuthor further down is its reader.
         /// </summary>
         public virtual void SetAuthor(string pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAuthor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetAuthor(pVal);
         }
         
         /// <summary>
         /// Title setter; GetTitle further down is its reader.
         /// </summary>
         public virtual void SetTitle(string pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetTitle(pVal);
         }
         
         /// <summary>
         /// Each SetEnable... below pairs with a GetEnable... that reads the flag back from the
         /// object.
         /// </summary>
         public virtual void SetEnableMessageBox(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEnableMessageBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetEnableMessageBox(bVal);
         }
         
         public virtual bool GetEnableMessageBox() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEnableMessageBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEnableMessageBox();
         }
         
         /// <summary>
         /// A bool permission flag, distinct from SetFullScreen below, which takes no argument.
         /// </summary>
         public virtual void SetEnableFullScreen(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEnableFullScreen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetEnableFullScreen(bVal);
         }
         
         public virtual bool GetEnableFullScreen() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEnableFullScreen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEnableFullScreen();
         }
         
         /// <summary>
         /// Permission flag for double size; SetDoubleSize below is the argument-less action.
         /// </summary>
         public virtual void SetEnableDoubleSize(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEnableDoubleSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetEnableDoubleSize(bVal);
         }
         
         public virtual bool GetEnableDoubleSize() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEnableDoubleSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEnableDoubleSize();
         }
         
         /// <summary>
         /// Permission flag for original size; SetOriginalSize below is the argument-less action.
         /// </summary>
         public virtual void SetEnableOriginalSize(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEnableOriginalSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetEnableOriginalSize(bVal);
         }
         
         public virtual bool GetEnableOriginalSize() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEnableOriginalSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEnableOriginalSize();
         }
         
         /// <summary>
         /// Forwards the context-menu flag unchanged.
         /// </summary>
         public virtual void SetEnableContextMenu(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetEnableContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetEnableContextMenu(bVal);
         }
         
         public virtual bool GetEnableContextMenu() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetEnableContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetEnableContextMenu();
         }
         
         /// <summary>
         /// Takes no argument, unlike SetEnableFullScreen(bool); GetFullScreen below reads the
         /// resulting state.
         /// </summary>
         public virtual void SetFullScreen() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetFullScreen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetFullScreen();
         }
         
         public virtual bool GetFullScreen() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetFullScreen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetFullScreen();
         }
         
         /// <summary>
         /// No argument; GetDoubleSize below reads the state back.
         /// </summary>
         public virtual void SetDoubleSize() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetDoubleSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetDoubleSize();
         }
         
         public virtual bool GetDoubleSize() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetDoubleSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetDoubleSize();
         }
         
         /// <summary>
         /// No argument; GetOriginalSize below reads the state back.
         /// </summary>
         public virtual void SetOriginalSize() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetOriginalSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetOriginalSize();
         }
         
         public virtual bool GetOriginalSize() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetOriginalSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetOriginalSize();
         }
         
         /// <summary>
         /// Flag for the about option; separate from AboutBox, which is a direct call.
         /// </summary>
         public virtual void SetShowAbout(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetShowAbout", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetShowAbout(bVal);
         }
         
         public virtual bool GetShowAbout() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetShowAbout", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetShowAbout();
         }
         
         /// <summary>
         /// Flag for the preferences option; separate from EditPreferences further down.
         /// </summary>
         public virtual void SetShowPreferences(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetShowPreferences", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetShowPreferences(bVal);
         }
         
         public virtual bool GetShowPreferences() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetShowPreferences", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetShowPreferences();
         }
         
         /// <summary>
         /// Flag for statistics; IsStatisticsVisible and HideShowStatistics further down are
         /// different COM members, and this class does not relate them.
         /// </summary>
         public virtual void SetShowStatistics(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetShowStatistics", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetShowStatistics(bVal);
         }
         
         public virtual bool GetShowStatistics() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetShowStatistics", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetShowStatistics();
         }
         
         /// <summary>
         /// Read-only bool with no setter here.
         /// </summary>
         public virtual bool GetLiveState() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLiveState", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLiveState();
         }
         
         /// <summary>
         /// Read-only bool with no setter here.
         /// </summary>
         public virtual bool GetStereoState() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetStereoState", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetStereoState();
         }
         
         /// <summary>
         /// Colour passed as a string in whatever form the object accepts; nothing is parsed or
         /// validated here.
         /// </summary>
         public virtual void SetBackgroundColor(string pVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetBackgroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetBackgroundColor(pVal);
         }
         
         /// <summary>
         /// Returns the colour string unchanged.
         /// </summary>
         public virtual string GetBackgroundColor() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBackgroundColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetBackgroundColor();
         }
         
         /// <summary>
         /// Aspect flag; GetMaintainAspect below reads it back.
         /// </summary>
         public virtual void SetMaintainAspect(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetMaintainAspect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetMaintainAspect(bVal);
         }
         
         public virtual bool GetMaintainAspect() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMaintainAspect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetMaintainAspect();
         }
         
         /// <summary>
         /// Logo flag; GetNoLogo below reads it back.
         /// </summary>
         public virtual void SetNoLogo(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetNoLogo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetNoLogo(bVal);
         }
         
         public virtual bool GetNoLogo() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNoLogo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetNoLogo();
         }
         
         /// <summary>
         /// Centring flag; GetCenter below reads it back.
         /// </summary>
         public virtual void SetCenter(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCenter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetCenter(bVal);
         }
         
         public virtual bool GetCenter() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCenter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetCenter();
         }
         
         /// <summary>
         /// An int count, separate from SetLoop(bool) further down; the int is forwarded without
         /// clamping, so zero or negative values go straight to the object.
         /// </summary>
         public virtual void SetNumLoop(int lVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetNumLoop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetNumLoop(lVal);
         }
         
         public virtual int GetNumLoop() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNumLoop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetNumLoop();
         }
         
         /// <summary>
         /// Position as an int, forwarded with no bounds check against GetLength; whether OnPreSeek
         /// or OnPostSeek follow depends on the event sink, not on this call.
         /// </summary>
         public virtual void SetPosition(int lPosition) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetPosition(lPosition);
         }
         
         /// <summary>
         /// The Can... queries ask the object each time and store nothing, so a result may be stale
         /// by the time a Do... call follows.
         /// </summary>
         public virtual bool CanPause() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanPause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.CanPause();
         }
         
         public virtual bool CanPlay() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanPlay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.CanPlay();
         }
         
         /// <summary>
         /// Height as an int; paired with GetClipWidth, read by a separate call.
         /// </summary>
         public virtual int GetClipHeight() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetClipHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetClipHeight();
         }
         
         public virtual int GetClipWidth() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetClipWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetClipWidth();
         }
         
         public virtual string GetCopyright() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCopyright", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetCopyright();
         }
         
         public virtual string GetAuthor() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetAuthor", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetAuthor();
         }
         
         public virtual string GetTitle() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetTitle", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetTitle();
         }
         
         /// <summary>
         /// Length as an int; no unit is applied here.
         /// </summary>
         public virtual int GetLength() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLength", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLength();
         }
         
         /// <summary>
         /// Play state as a raw int; this class defines no named values for it.
         /// </summary>
         public virtual int GetPlayState() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPlayState", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPlayState();
         }
         
         /// <summary>
         /// Position as an int, the reading counterpart of SetPosition.
         /// </summary>
         public virtual int GetPosition() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPosition();
         }
         
         /// <summary>
         /// Do... methods return nothing; calling one that the matching Can... query would refuse
         /// is not blocked here.
         /// </summary>
         public virtual void DoPause() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoPause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoPause();
         }
         
         public virtual void DoPlay() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoPlay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoPlay();
         }
         
         /// <summary>
         /// Passes both strings unchanged; neither url nor target is checked in this class.
         /// </summary>
         public virtual void DoGotoURL(string url, string target) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoGotoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoGotoURL(url, target);
         }
         
         /// <summary>
         /// Read-only visibility query, separate from GetShowStatistics.
         /// </summary>
         public virtual bool IsStatisticsVisible() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsStatisticsVisible", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.IsStatisticsVisible();
         }
         
         /// <summary>
         /// Takes no argument and returns nothing; IsStatisticsVisible reads the state afterwards.
         /// </summary>
         public virtual void HideShowStatistics() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HideShowStatistics", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.HideShowStatistics();
         }
         
         public virtual void EditPreferences() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EditPreferences", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.EditPreferences();
         }
         
         /// <summary>
         /// Also the callback registered in the constructor, so the base's about-box request ends
         /// here and follows the same ocx check.
         /// </summary>
         public virtual void AboutBox() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.AboutBox();
         }
         
         /// <summary>
         /// Entry and item navigation are separate COM members; calling DoPrevEntry when
         /// HasPrevEntry would be false is not prevented here.
         /// </summary>
         public virtual void DoPrevEntry() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoPrevEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoPrevEntry();
         }
         
         public virtual void DoNextEntry() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoNextEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoNextEntry();
         }
         
         /// <summary>
         /// HasPrevEntry and HasNextEntry concern entries, while HasPrevItem and HasNextItem below
         /// concern items; each is its own COM call.
         /// </summary>
         public virtual bool HasPrevEntry() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasPrevEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.HasPrevEntry();
         }
         
         public virtual bool HasNextEntry() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasNextEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.HasNextEntry();
         }
         
         public virtual bool HasPrevItem() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasPrevItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.HasPrevItem();
         }
         
         public virtual bool HasNextItem() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasNextItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.HasNextItem();
         }
         
         /// <summary>
         /// No setter pairs with CanStop, CanPlayPause, CanPause or CanPlay.
         /// </summary>
         public virtual bool CanStop() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.CanStop();
         }
         
         public virtual bool CanPlayPause() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanPlayPause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.CanPlayPause();
         }
         
         /// <summary>
         /// Item navigation; nothing here checks HasPrevItem first.
         /// </summary>
         public virtual void DoPrevItem() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoPrevItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoPrevItem();
         }
         
         public virtual void DoNextItem() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoNextItem", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoNextItem();
         }
         
         /// <summary>
         /// Returns nothing; the object's state change is visible only by querying afterwards or
         /// through events.
         /// </summary>
         public virtual void DoStop() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoStop();
         }
         
         /// <summary>
         /// A single call that is not split into DoPlay or DoPause here; CanPlayPause above is its
         /// query.
         /// </summary>
         public virtual void DoPlayPause() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DoPlayPause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.DoPlayPause();
         }
         
         /// <summary>
         /// The statistics getters from here on each return an int from a separate COM call, so a
         /// set of them is not read at one instant.
         /// </summary>
         public virtual int GetBandwidthCurrent() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBandwidthCurrent", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetBandwidthCurrent();
         }
         
         public virtual int GetBandwidthAverage() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetBandwidthAverage", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetBandwidthAverage();
         }
         
         /// <summary>
         /// Packet counts are returned as raw ints; no ratio or sum is computed here.
         /// </summary>
         public virtual int GetPacketsLate() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPacketsLate", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPacketsLate();
         }
         
         public virtual int GetPacketsEarly() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPacketsEarly", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPacketsEarly();
         }
         
         public virtual int GetPacketsMissing() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPacketsMissing", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPacketsMissing();
         }
         
         public virtual int GetPacketsOutOfOrder() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPacketsOutOfOrder", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPacketsOutOfOrder();
         }
         
         public virtual int GetPacketsReceived() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPacketsReceived", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPacketsReceived();
         }
         
         /// <summary>
         /// Total packet count as an int; if a caller needs a fraction, for example late over
         /// total, it must guard against a zero total itself.
         /// </summary>
         public virtual int GetPacketsTotal() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetPacketsTotal", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetPacketsTotal();
         }
         
         /// <summary>
         /// Flag for image status; GetImageStatus below reads it back.
         /// </summary>
         public virtual void SetImageStatus(bool bEnable) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetImageStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetImageStatus(bEnable);
         }
         
         public virtual bool GetImageStatus() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetImageStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetImageStatus();
         }
         
         /// <summary>
         /// Bool loop flag, separate from the int SetNumLoop above; this class does not combine
         /// them.
         /// </summary>
         public virtual void SetLoop(bool bVal) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLoop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetLoop(bVal);
         }
         
         public virtual bool GetLoop() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLoop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetLoop();
         }
         
         /// <summary>
         /// Mute flag forwarded as given; OnMuteChange is not raised by this call from this class.
         /// </summary>
         public virtual void SetMute(bool bMute) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetMute", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetMute(bMute);
         }
         
         public virtual bool GetMute() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMute", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetMute();
         }
         
         /// <summary>
         /// Volume as a short with no clamping here; for example SetVolume(-5) is forwarded as -5
         /// and the object decides what happens.
         /// </summary>
         public virtual void SetVolume(short nVol) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetVolume(nVol);
         }
         
         /// <summary>
         /// Volume read back as a short.
         /// </summary>
         public virtual short GetVolume() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVolume", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetVolume();
         }
         
         /// <summary>
         /// Calls the COM method SetAutoGotoURL, not the COM property that the AutoGotoURL wrapper
         /// property writes.
         /// </summary>
         public virtual void SetAutoGotoURL(bool bNewValue) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAutoGotoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetAutoGotoURL(bNewValue);
         }
         
         public virtual bool GetAutoGotoURL() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetAutoGotoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetAutoGotoURL();
         }
         
         /// <summary>
         /// Method route to the auto-start setting; the AutoStart property reaches it through the
         /// COM property instead.
         /// </summary>
         public virtual void SetAutoStart(bool bNewValue) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAutoStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetAutoStart(bNewValue);
         }
         
         public virtual bool GetAutoStart() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetAutoStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetAutoStart();
         }
         
         /// <summary>
         /// Method route to the labels setting, beside the NoLabels property.
         /// </summary>
         public virtual void SetNoLabels(bool bNewValue) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetNoLabels", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetNoLabels(bNewValue);
         }
         
         public virtual bool GetNoLabels() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetNoLabels", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetNoLabels();
         }
         
         /// <summary>
         /// Mirrors CtlControls, whose accessors reach the COM property Controls instead of this
         /// method.
         /// </summary>
         public virtual void SetControls(string lpszNewValue) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetControls(lpszNewValue);
         }
         
         public virtual string GetControls() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetControls();
         }
         
         /// <summary>
         /// Method route to the console setting, beside the Console property.
         /// </summary>
         public virtual void SetConsole(string lpszNewValue) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetConsole", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetConsole(lpszNewValue);
         }
         
         public virtual string GetConsole() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetConsole", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetConsole();
         }
         
         /// <summary>
         /// Method route to the source setting, beside the Source property; both forward the string
         /// unchanged.
         /// </summary>
         public virtual void SetSource(string lpszNewValue) {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             this.ocx.SetSource(lpszNewValue);
         }
         
         public virtual string GetSource() {
             if ((this.ocx == null)) {
                 throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetSource", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
             }
             return this.ocx.GetSource();
         }

        /// <summary>
        /// Builds the sink and advises the COM object's DRealAudioEvents connection point. It reads
        /// this.ocx, so it depends on AttachInterfaces having already set it. Every exception is
        /// caught and dropped: if building the cookie throws, eventMulticaster is set but cookie
        /// keeps its previous value and nothing is advised by this method.
        /// </summary>
        protected override void CreateSink() {
            // Create a new instance of the EventMulticaster
            try {
                // The multicaster is given this instance, which gives it access to the internal
                // RaiseOnOn methods.
                eventMulticaster = new AxRealAudioEventMulticaster(this);

                // Create connection point and advise it
                cookie = new Stubs.ActiveXHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(RealAudioObjects.DRealAudioEvents));
            }
            catch ( System.Exception ) {
            }
        }
        
        /// <summary>
        /// Undoes CreateSink by disconnecting the cookie. If no cookie was ever made, the call
        /// throws NullReferenceException and the empty catch absorbs it, so detaching without a
        /// sink has no visible effect. The cookie and multicaster fields keep their values
        /// afterwards.
        /// </summary>
        protected override void DetachSink() {
            try {
                cookie.Disconnect();
            }
            catch ( System.Exception ) {
            }
        }
        
        /// <summary>
        /// Fetches the object from the base and casts it to IRealAudio. A null from GetOcx leaves
        /// ocx null; an object lacking the interface makes the cast throw InvalidCastException,
        /// which is swallowed, so ocx keeps its previous value.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                this.ocx = ((RealAudioObjects.IRealAudio)(this.GetOcx()));
            }
            catch ( System.Exception ) {
            }
        }
        
        /// <summary>
        /// Invokes the OnStateChange subscribers in the order they were added. An exception from
        /// one handler stops the rest and travels back to the caller; with no subscribers the call
        /// does nothing.
        /// </summary>
        internal void RaiseOnOnStateChange(object sender, DRealAudioEvents_OnStateChangeEvent e) {
            if ((onOnStateChangeEvent != null)) {
                onOnStateChangeEvent(sender, e);
            }
        }
        
        /// <summary>
        /// sender is passed through as given rather than replaced with this control, so handlers
        /// see whatever the caller supplied.
        /// </summary>
        internal void RaiseOnOnBuffering(object sender, DRealAudioEvents_OnBufferingEvent e) {
            if ((onOnBufferingEvent != null)) {
                onOnBufferingEvent(sender, e);
            }
        }
        
        /// <summary>
        /// e reaches every handler as the same object, so a change one handler makes to it is
        /// visible to the handlers after it.
        /// </summary>
        internal void RaiseOnOnKeyPress(object sender, DRealAudioEvents_OnKeyPressEvent e) {
            if ((onOnKeyPressEvent != null)) {
                onOnKeyPressEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnKeyUp(object sender, DRealAudioEvents_OnKeyUpEvent e) {
            if ((onOnKeyUpEvent != null)) {
                onOnKeyUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnKeyDown(object sender, DRealAudioEvents_OnKeyDownEvent e) {
            if ((onOnKeyDownEvent != null)) {
                onOnKeyDownEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Mouse-move notifications go through the same null test; no throttling or filtering is
        /// applied here.
        /// </summary>
        internal void RaiseOnOnMouseMove(object sender, DRealAudioEvents_OnMouseMoveEvent e) {
            if ((onOnMouseMoveEvent != null)) {
                onOnMouseMoveEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnRButtonUp(object sender, DRealAudioEvents_OnRButtonUpEvent e) {
            if ((onOnRButtonUpEvent != null)) {
                onOnRButtonUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnRButtonDown(object sender, DRealAudioEvents_OnRButtonDownEvent e) {
            if ((onOnRButtonDownEvent != null)) {
                onOnRButtonDownEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnLButtonUp(object sender, DRealAudioEvents_OnLButtonUpEvent e) {
            if ((onOnLButtonUpEvent != null)) {
                onOnLButtonUpEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnLButtonDown(object sender, DRealAudioEvents_OnLButtonDownEvent e) {
            if ((onOnLButtonDownEvent != null)) {
                onOnLButtonDownEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Takes System.EventArgs because OnPreFetchComplete is declared as a plain EventHandler.
        /// </summary>
        internal void RaiseOnOnPreFetchComplete(object sender, System.EventArgs e) {
            if ((onOnPreFetchCompleteEvent != null)) {
                onOnPreFetchCompleteEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Plain EventArgs, matching the EventHandler type of OnPresentationClosed.
        /// </summary>
        internal void RaiseOnOnPresentationClosed(object sender, System.EventArgs e) {
            if ((onOnPresentationClosedEvent != null)) {
                onOnPresentationClosedEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnPresentationOpened(object sender, System.EventArgs e) {
            if ((onOnPresentationOpenedEvent != null)) {
                onOnPresentationOpenedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Raises OnPostSeek alone; it does not also raise OnPositionChange.
        /// </summary>
        internal void RaiseOnOnPostSeek(object sender, DRealAudioEvents_OnPostSeekEvent e) {
            if ((onOnPostSeekEvent != null)) {
                onOnPostSeekEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnPreSeek(object sender, DRealAudioEvents_OnPreSeekEvent e) {
            if ((onOnPreSeekEvent != null)) {
                onOnPreSeekEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnContacting(object sender, DRealAudioEvents_OnContactingEvent e) {
            if ((onOnContactingEvent != null)) {
                onOnContactingEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnStatsInfoChange(object sender, DRealAudioEvents_OnStatsInfoChangeEvent e) {
            if ((onOnStatsInfoChangeEvent != null)) {
                onOnStatsInfoChangeEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Handlers run on whatever thread calls this method; no marshalling to another thread
        /// happens here.
        /// </summary>
        internal void RaiseOnOnErrorMessage(object sender, DRealAudioEvents_OnErrorMessageEvent e) {
            if ((onOnErrorMessageEvent != null)) {
                onOnErrorMessageEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Delivers the typed play-state argument unchanged; GetPlayState can be queried separately
        /// for the current value.
        /// </summary>
        internal void RaiseOnOnPlayStateChange(object sender, DRealAudioEvents_OnPlayStateChangeEvent e) {
            if ((onOnPlayStateChangeEvent != null)) {
                onOnPlayStateChangeEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnCopyrightChange(object sender, DRealAudioEvents_OnCopyrightChangeEvent e) {
            if ((onOnCopyrightChangeEvent != null)) {
                onOnCopyrightChangeEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnAuthorChange(object sender, DRealAudioEvents_OnAuthorChangeEvent e) {
            if ((onOnAuthorChangeEvent != null)) {
                onOnAuthorChangeEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnTitleChange(object sender, DRealAudioEvents_OnTitleChangeEvent e) {
            if ((onOnTitleChangeEvent != null)) {
                onOnTitleChangeEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnMuteChange(object sender, DRealAudioEvents_OnMuteChangeEvent e) {
            if ((onOnMuteChangeEvent != null)) {
                onOnMuteChangeEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Delivers the volume argument as given; no comparison with GetVolume is made.
        /// </summary>
        internal void RaiseOnOnVolumeChange(object sender, DRealAudioEvents_OnVolumeChangeEvent e) {
            if ((onOnVolumeChangeEvent != null)) {
                onOnVolumeChangeEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnPositionChange(object sender, DRealAudioEvents_OnPositionChangeEvent e) {
            if ((onOnPositionChangeEvent != null)) {
                onOnPositionChangeEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnShowStatus(object sender, DRealAudioEvents_OnShowStatusEvent e) {
            if ((onOnShowStatusEvent != null)) {
                onOnShowStatusEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Plain EventArgs, matching the EventHandler type of OnClipClosed.
        /// </summary>
        internal void RaiseOnOnClipClosed(object sender, System.EventArgs e) {
            if ((onOnClipClosedEvent != null)) {
                onOnClipClosedEvent(sender, e);
            }
        }
        
        internal void RaiseOnOnClipOpened(object sender, DRealAudioEvents_OnClipOpenedEvent e) {
            if ((onOnClipOpenedEvent != null)) {
                onOnClipOpenedEvent(sender, e);
            }
        }
        
        /// <summary>
        /// Last Raise method; like the others it is internal and no code in this class calls it.
        /// </summary>
        internal void RaiseOnOnGotoURL(object sender, DRealAudioEvents_OnGotoURLEvent e) {
            if ((onOnGotoURLEvent != null)) {
                onOnGotoURLEvent(sender, e);
            }
        }
    }
}
