/*
 * Wraps a COM media control as a runtime-callable class. Constructing RealAudioClass makes the CLR
 * create the COM object registered under the class GUID. Every member is an extern stub with no
 * managed body, and the runtime forwards each call to that object. Values cross the boundary by
 * COM interop rules: strings travel as BSTRs, bools as VARIANT_BOOLs, and a failing HRESULT comes
 * back as a .NET exception rather than a return value. Calls flow from the managed caller into the
 * control, while notifications flow back through the event source interface named on the class.
 * The wrapper keeps no managed fields, so every value lives in the control.
 */
namespace RealAudioObjects
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the class ID the runtime uses for COM creation when `new RealAudioClass()` runs,
    /// so the object can only be built where that class is registered; otherwise construction
    /// throws a COMException. ComSourceInterfaces names the outgoing interface as a string ended by
    /// two NUL characters, the list format that attribute takes. Handlers added through
    /// DRealAudioEvents_Event are hooked to that interface by connection points. ClassInterface
    /// None stops the runtime from generating a class interface, so COM clients see only the
    /// implemented interfaces.
    /// </summary>
    [Guid("CFCDAA03-8BE4-11CF-B84B-0020AFBBCCFA"), ComSourceInterfaces("RealAudioObjects.DRealAudioEvents\0\0")]
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class RealAudioClass : IRealAudio, RealAudio, DRealAudioEvents_Event
    {
        // Properties
        [DispId(102)]
        public virtual extern string Source
        {
            // The getter has no managed body. The runtime calls into the control and copies the
            // returned BSTR into a new managed string, so the caller holds its own string. A null
            // BSTR arrives as null.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)] get;
            // The setter sends the value in only, as a BSTR made for the call. A null string
            // crosses as a null BSTR, and what that means is decided by the control.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }
        /// <summary>
        /// Console follows the same BSTR pattern as Source under dispatch ID 103. The wrapper keeps
        /// no copy, so each get is a fresh call into the control.
        /// </summary>
        [DispId(103)]
        public virtual extern string Console
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)] get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }
        /// <summary>
        /// Controls repeats the string pattern at dispatch ID 104. A value set here is not checked
        /// or trimmed on the managed side before it reaches the control.
        /// </summary>
        [DispId(104)]
        public virtual extern string Controls
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)] get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }
        /// <summary>
        /// NoLabels has no MarshalAs, so the bool uses the COM interface default: a 16-bit
        /// VARIANT_BOOL where true is -1 and false is 0. On the way back, any nonzero value becomes
        /// true.
        /// </summary>
        [DispId(105)]
        public virtual extern bool NoLabels
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The In marker sends the value one way, and nothing the control does to it is copied
            // back into the caller's variable.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In] set;
        }
        /// <summary>
        /// AutoStart repeats the NoLabels pattern at dispatch ID 106, so the same VARIANT_BOOL
        /// conversion applies in both directions.
        /// </summary>
        [DispId(106)]
        public virtual extern bool AutoStart
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In] set;
        }
        /// <summary>
        /// AutoGotoURL is the last bool property, at dispatch ID 107. Each read is a live call, not
        /// a cached value.
        /// </summary>
        [DispId(107)]
        public virtual extern bool AutoGotoURL
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In] set;
        }
        /// <summary>
        /// WindowName closes the property block at 108. The method block below starts at 0xc9
        /// (201), so the property and method ID ranges do not overlap.
        /// </summary>
        [DispId(108)]
        public virtual extern string WindowName
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)] get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }
        // Methods
        [DispId(0xd6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSource();
        /// <summary>
        /// SetSource at 0xd7 pairs with GetSource at 0xd6: the getter takes the even ID and the
        /// setter the next odd one, and this step continues through SetControls at 0xdb. The Source
        /// property above reaches the control under ID 102, so whether the property and this pair
        /// see the same value is up to the control, not the wrapper.
        /// </summary>
        [DispId(0xd7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetSource([In, MarshalAs(UnmanagedType.BStr)] string lpszNewValue);
        [DispId(0xd8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetConsole();
        [DispId(0xd9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetConsole([In, MarshalAs(UnmanagedType.BStr)] string lpszNewValue);
        /// <summary>
        /// GetControls and SetControls at 0xda and 0xdb finish the string pairs. The returned BSTR
        /// is copied into a managed string before the call returns.
        /// </summary>
        [DispId(0xda), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetControls();
        [DispId(0xdb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetControls([In, MarshalAs(UnmanagedType.BStr)] string lpszNewValue);
        /// <summary>
        /// This ID is written in decimal: 220 is 0xdc, which fills the gap between SetControls at
        /// 0xdb and SetNoLabels at 0xdd. The other decimal IDs below (230, 240, 260, 270, 280, 290,
        /// 310, 320, 340) follow the same rule. For example, 230 is 0xe6, which sits between 0xe5
        /// and 0xe7.
        /// </summary>
        [DispId(220), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetNoLabels();
        [DispId(0xdd), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetNoLabels([In] bool bNewValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xde)]
        public virtual extern bool GetAutoStart();
        [DispId(0xdf), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetAutoStart([In] bool bNewValue);
        [DispId(0xe0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetAutoGotoURL();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xe1)]
        public virtual extern void SetAutoGotoURL([In] bool bNewValue);
        /// <summary>
        /// GetVolume returns a 16-bit short, and SetVolume takes one. No range check is done here,
        /// so any short from -32768 to 32767 reaches the control exactly as given.
        /// </summary>
        [DispId(0xe2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short GetVolume();
        [DispId(0xe3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetVolume([In] short nVol);
        [DispId(0xe4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetMute();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xe5)]
        public virtual extern void SetMute([In] bool bMute);
        /// <summary>
        /// GetLoop and SetLoop carry a bool at 230 and 0xe7. They are separate from the int loop
        /// count pair at 270 and 0x10f, and the wrapper does not link the two.
        /// </summary>
        [DispId(230), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetLoop();
        [DispId(0xe7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetLoop([In] bool bVal);
        /// <summary>
        /// GetImageStatus and SetImageStatus sit at 0xea and 0xeb. No member here uses 0xe8 or
        /// 0xe9, so the numbering skips those two values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xea)]
        public virtual extern bool GetImageStatus();
        [DispId(0xeb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetImageStatus([In] bool bEnable);
        /// <summary>
        /// The packet counters from 0xec to 0xf1 and the two bandwidth readings after them have no
        /// setters. Each one returns a 32-bit int straight from the control, and nothing is cached
        /// between calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xec)]
        public virtual extern int GetPacketsTotal();
        [DispId(0xed), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPacketsReceived();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xee)]
        public virtual extern int GetPacketsOutOfOrder();
        [DispId(0xef), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPacketsMissing();
        [DispId(240), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPacketsEarly();
        [DispId(0xf1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPacketsLate();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xf2)]
        public virtual extern int GetBandwidthAverage();
        [DispId(0xf3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetBandwidthCurrent();
        /// <summary>
        /// DoPlayPause, DoStop, DoNextItem and DoPrevItem open the 0xc9 block. The Can and Has
        /// queries at 0xcd to 0xd0 pair with them by name, but no action checks its query first. An
        /// action called while its query is false still goes to the control.
        /// </summary>
        [DispId(0xc9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DoPlayPause();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xca)]
        public virtual extern void DoStop();
        [DispId(0xcb), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DoNextItem();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xcc)]
        public virtual extern void DoPrevItem();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xcd)]
        public virtual extern bool CanPlayPause();
        [DispId(0xce), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanStop();
        [DispId(0xcf), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool HasNextItem();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xd0)]
        public virtual extern bool HasPrevItem();
        /// <summary>
        /// The Entry queries and actions use 0x153 to 0x156, a block separate from the Item calls
        /// at 0xcb to 0xd0. The wrapper does not tie the two groups together.
        /// </summary>
        [DispId(0x153), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool HasNextEntry();
        [DispId(340), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool HasPrevEntry();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x155)]
        public virtual extern void DoNextEntry();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x156)]
        public virtual extern void DoPrevEntry();
        /// <summary>
        /// AboutBox is the only member with a negative dispatch ID. The value -552 is passed to the
        /// control exactly as written.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        public virtual extern void AboutBox();
        /// <summary>
        /// EditPreferences is numbered 210 in decimal, which is 0xd2. It sits after HasPrevItem at
        /// 0xd0 and before HideShowStatistics at 0xd3.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(210)]
        public virtual extern void EditPreferences();
        /// <summary>
        /// HideShowStatistics takes no argument and returns nothing. A caller who needs to know the
        /// resulting state must read IsStatisticsVisible at 0xd4 afterwards. GetShowStatistics and
        /// SetShowStatistics at 0x11a and 0x11b are separate members with their own IDs.
        /// </summary>
        [DispId(0xd3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void HideShowStatistics();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xd4)]
        public virtual extern bool IsStatisticsVisible();
        /// <summary>
        /// DoGotoURL sends both strings as BSTRs in a single call. Neither is checked on the
        /// managed side, so a null url or target crosses as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xd5)]
        public virtual extern void DoGotoURL([In, MarshalAs(UnmanagedType.BStr)] string url, [In, MarshalAs(UnmanagedType.BStr)] string target);
        /// <summary>
        /// DoPlay and DoPause at 0x101 and 0x102 are separate dispatch members from DoPlayPause at
        /// 0xc9. Calling one does not go through the other on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x101)]
        public virtual extern void DoPlay();
        [DispId(0x102), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DoPause();
        /// <summary>
        /// GetPosition, GetPlayState and GetLength return plain 32-bit ints, and their units and
        /// state numbers are defined by the control. SetPosition at 0x10d takes the same int type
        /// that GetPosition returns, so a value read can be written back unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x103)]
        public virtual extern int GetPosition();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(260)]
        public virtual extern int GetPlayState();
        [DispId(0x105), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetLength();
        /// <summary>
        /// GetTitle, GetAuthor and GetCopyright return BSTRs that are copied into managed strings.
        /// Their setters sit further down at 0xf6 to 0xf8, which comes before these getters in
        /// dispatch ID order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x106)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTitle();
        [DispId(0x107), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetAuthor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x108)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCopyright();
        /// <summary>
        /// GetClipWidth and GetClipHeight return 32-bit ints and have no setters here.
        /// </summary>
        [DispId(0x109), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetClipWidth();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10a)]
        public virtual extern int GetClipHeight();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10b)]
        public virtual extern bool CanPlay();
        [DispId(0x10c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanPause();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10d)]
        public virtual extern void SetPosition([In] int lPosition);
        /// <summary>
        /// GetNumLoop and SetNumLoop carry an int count. The value goes to the control unchanged,
        /// with no check for zero or negative numbers.
        /// </summary>
        [DispId(270), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetNumLoop();
        [DispId(0x10f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetNumLoop([In] int lVal);
        /// <summary>
        /// The Center, NoLogo and MaintainAspect pairs from 0x110 to 0x115 follow the getter-even,
        /// setter-odd order with bool values.
        /// </summary>
        [DispId(0x110), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetCenter();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x111)]
        public virtual extern void SetCenter([In] bool bVal);
        [DispId(0x112), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetNoLogo();
        [DispId(0x113), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetNoLogo([In] bool bVal);
        [DispId(0x114), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetMaintainAspect();
        [DispId(0x115), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetMaintainAspect([In] bool bVal);
        /// <summary>
        /// The background color travels both ways as a string, not a number, so any parsing of its
        /// format happens in the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x116)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetBackgroundColor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x117)]
        public virtual extern void SetBackgroundColor([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// GetStereoState at 280 (0x118) and GetLiveState at 0x119 are read-only here.
        /// </summary>
        [DispId(280), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetStereoState();
        [DispId(0x119), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetLiveState();
        [DispId(0x11a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetShowStatistics();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11b)]
        public virtual extern void SetShowStatistics([In] bool bVal);
        [DispId(0x11c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetShowPreferences();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11d)]
        public virtual extern void SetShowPreferences([In] bool bVal);
        [DispId(0x11e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetShowAbout();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11f)]
        public virtual extern void SetShowAbout([In] bool bVal);
        /// <summary>
        /// SetOriginalSize, SetDoubleSize and SetFullScreen take no argument, unlike the Enable
        /// setters below, which take a bool. Each of them is paired with a bool getter at the ID
        /// just below it.
        /// </summary>
        [DispId(0x120), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetOriginalSize();
        [DispId(0x121), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetOriginalSize();
        [DispId(290), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetDoubleSize();
        [DispId(0x123), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDoubleSize();
        [DispId(0x124), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetFullScreen();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x125)]
        public virtual extern void SetFullScreen();
        /// <summary>
        /// The Enable pairs for context menu, original size and double size use 0x126 to 0x12b.
        /// EnableFullScreen instead uses 0xf4 and 0xf5, and EnableMessageBox uses 0x151 and 0x152,
        /// so dispatch IDs are fixed per member, not by position in the class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x126)]
        public virtual extern bool GetEnableContextMenu();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x127)]
        public virtual extern void SetEnableContextMenu([In] bool bVal);
        [DispId(0x128), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetEnableOriginalSize();
        [DispId(0x129), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetEnableOriginalSize([In] bool bVal);
        [DispId(0x12a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetEnableDoubleSize();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x12b)]
        public virtual extern void SetEnableDoubleSize([In] bool bVal);
        [DispId(0xf4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetEnableFullScreen();
        [DispId(0xf5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetEnableFullScreen([In] bool bVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x151)]
        public virtual extern bool GetEnableMessageBox();
        [DispId(0x152), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetEnableMessageBox([In] bool bVal);
        /// <summary>
        /// SetTitle, SetAuthor and SetCopyright take their value as a BSTR. A null string crosses
        /// as a null BSTR, with no check here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xf6)]
        public virtual extern void SetTitle([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [DispId(0xf7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetAuthor([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0xf8)]
        public virtual extern void SetCopyright([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// In the keyboard and mouse pairs, the setter has the lower ID. SetWantKeyboardEvents is
        /// 0x131 and its getter 0x132; SetWantMouseEvents is 0x133 and its getter 0x134. This
        /// reverses the getter-first order used above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x132)]
        public virtual extern bool GetWantKeyboardEvents();
        [DispId(0x131), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWantKeyboardEvents([In] bool bWantsEvents);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x134)]
        public virtual extern bool GetWantMouseEvents();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x133)]
        public virtual extern void SetWantMouseEvents([In] bool bWantsEvents);
        /// <summary>
        /// GetNumEntries and GetCurrentEntry return 16-bit shorts, the same type the GetEntry
        /// methods below take as their index. No bounds check is done on the managed side, so an
        /// out-of-range index reaches the control as given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x135)]
        public virtual extern short GetNumEntries();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(310)]
        public virtual extern short GetCurrentEntry();
        /// <summary>
        /// The four GetEntry methods from 0x137 to 0x13a each take one short index and return a
        /// BSTR copied into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x137)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEntryTitle([In] short uEntryIndex);
        [DispId(0x138), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEntryAuthor([In] short uEntryIndex);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x139)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEntryCopyright([In] short uEntryIndex);
        [DispId(0x13a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEntryAbstract([In] short uEntryIndex);
        /// <summary>
        /// SetCanSeek at 0x13b comes before GetCanSeek at 0x13c, another place where the setter
        /// takes the lower ID.
        /// </summary>
        [DispId(0x13b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCanSeek([In] bool bCanSeek);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13c)]
        public virtual extern bool GetCanSeek();
        /// <summary>
        /// The buffering times and connection bandwidth are read-only 32-bit ints. Each call asks
        /// the control again.
        /// </summary>
        [DispId(0x13d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetBufferingTimeElapsed();
        [DispId(0x13e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetBufferingTimeRemaining();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13f)]
        public virtual extern int GetConnectionBandwidth();
        /// <summary>
        /// The preferred language is offered both as a BSTR at 320 (0x140) and as an int at 0x141.
        /// The two are separate calls, and the wrapper does not convert one into the other.
        /// </summary>
        [DispId(320), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPreferedLanguageString();
        [DispId(0x141), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPreferedLanguageID();
        [DispId(0x142), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetUserCountryID();
        /// <summary>
        /// GetNumSources returns a short, and GetSourceTransport takes a short source number of the
        /// same type. As with entries, no bounds check is done here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x143)]
        public virtual extern short GetNumSources();
        [DispId(0x144), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSourceTransport([In] short nSourceNum);
        /// <summary>
        /// GetWantErrors and SetWantErrors carry a bool at 0x145 and 0x146. Whether the error
        /// getters below return data depends on the control, not on the wrapper.
        /// </summary>
        [DispId(0x145), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetWantErrors();
        [DispId(0x146), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetWantErrors([In] bool bVal);
        [DispId(0x147), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetShuffle();
        [DispId(0x148), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetShuffle([In] bool bVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x149)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetVersionInfo();
        /// <summary>
        /// The last-message and last-error getters use 0x14b to 0x150, but their IDs do not follow
        /// declaration order. GetLastErrorMoreInfoURL is 0x14c, GetLastErrorRMACode 0x14d, and
        /// GetLastErrorSeverity 0x14e. Each is a separate call, so reading a full error report
        /// takes several round trips into the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetLastMessage();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14e)]
        public virtual extern int GetLastErrorSeverity();
        [DispId(0x14d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetLastErrorRMACode();
        [DispId(0x14f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetLastErrorUserCode();
        [DispId(0x150), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetLastErrorUserString();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x14c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetLastErrorMoreInfoURL();
        /// <summary>
        /// SetPreFetch at 0x157 comes before GetPreFetch at 0x158. The same setter-first order
        /// holds for SetRegion at 0x159 and GetRegion at 0x15a.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x157)]
        public virtual extern void SetPreFetch([In] bool bVal);
        [DispId(0x158), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetPreFetch();
        [DispId(0x159), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetRegion([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [DispId(0x15a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetRegion();
        /// <summary>
        /// GetIsPlus has no setter here. Like every getter, it is a live call into the control.
        /// </summary>
        [DispId(0x15b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetIsPlus();
        /// <summary>
        /// GetConsoleEvents and SetConsoleEvents at 0x15c and 0x15d return to getter-first order
        /// and carry a bool.
        /// </summary>
        [DispId(0x15c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetConsoleEvents();
        [DispId(0x15d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetConsoleEvents([In] bool bVal);
        /// <summary>
        /// GetDRMInfo takes a string and returns one, both as BSTRs. What the argument selects is
        /// defined by the control.
        /// </summary>
        [DispId(0x15e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDRMInfo([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        /// <summary>
        /// SetShowVideo and SetVideoOverlay have no getters in this class, so their state cannot be
        /// read back through it.
        /// </summary>
        [DispId(0x15f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetShowVideo([In] bool bVal);
        /// <summary>
        /// AddLicense takes one string and returns nothing. A failure in the control surfaces as an
        /// exception from the HRESULT, not as a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x160)]
        public virtual extern void AddLicense([In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x161)]
        public virtual extern void SetVideoOverlay([In] bool bVal);
        /// <summary>
        /// EnsureTranscryptionLicense closes the dispatch ID range at 0x162. It sends one BSTR in
        /// and gives back only success or an exception.
        /// </summary>
        [DispId(0x162), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void EnsureTranscryptionLicense([In, MarshalAs(UnmanagedType.BStr)] string pVal);
    }
}
