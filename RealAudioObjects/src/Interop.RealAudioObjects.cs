/*
 * Declares the automation interface of a native player object for .NET COM interop, so managed
 * code can call that object without any managed implementation. IRealAudio lists the members:
 * seven string or bool properties, Get/Set method pairs, read-only counters and state queries, and
 * playback and navigation commands. RealAudio combines IRealAudio with the event interface and
 * names RealAudioClass as its coclass, so `new RealAudio()` creates that class and hands back a
 * reference typed as the interface. No state is held on the managed side; each call reads or
 * changes state inside the one native object behind the reference.
 */
namespace RealAudioObjects
{

    /// <summary>
    /// ComImport means the runtime supplies no bodies here: each call is forwarded to the native
    /// object, which is matched through this Guid (RealAudio below carries the same one). There is
    /// no InterfaceType attribute, so the interface is treated as dual. Early-bound calls go to
    /// vtable slots in declaration order, and late-bound calls use the DispId values. Reordering,
    /// inserting or removing a member moves every slot after it, and calls would then reach the
    /// wrong native method. The TypeLibType flag value is kept exactly as given, cast to short
    /// because the attribute's constructor takes that type.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()] [System.Runtime.InteropServices.GuidAttribute("CFCDAA01-8BE4-11CF-B84B-0020AFBBCCFA")] [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4176)))]
    public interface IRealAudio
    {
        /// <summary>
        /// Source exists both as this property (DispId 102) and as the GetSource/SetSource pair
        /// (214 and 215). These are separate dispatch members, and nothing in this interface links
        /// them; any shared value comes from the native object alone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        string Source {
            // InternalCall leaves the accessor without a managed body, and the runtime's COM layer
            // performs the call. With BStr return marshaling, the native string is copied into a
            // new managed string and the native BSTR is then freed, so the caller owns nothing
            // unmanaged.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] get;
            // On set, the managed string is copied into a BSTR that lasts only for the call. A
            // null string is sent as a null BSTR, not as an empty one, so the native side sees the
            // two differently.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] set;
        }
        
        /// <summary>
        /// Console has the same layout as Source: a BStr property at DispId 103, with a parallel
        /// GetConsole/SetConsole pair at 216 and 217 further down the slot order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        string Console {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] set;
        }
        
        /// <summary>
        /// Controls is a BStr property at DispId 104, with a parallel method pair at 218 and 219.
        /// Its value crosses the boundary as text, so any parsing of it happens on the native side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        string Controls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] set;
        }
        
        /// <summary>
        /// A bool with no MarshalAs in a COM interface member is marshaled as a two-byte
        /// VARIANT_BOOL, where true is -1, not as a four-byte Win32 BOOL. Adding a different
        /// MarshalAs here would change the bytes the native side reads. The parallel pair is
        /// GetNoLabels/SetNoLabels at 220 and 221.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        bool NoLabels {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AutoStart is a VARIANT_BOOL property at DispId 106, paralleled by
        /// GetAutoStart/SetAutoStart at 222 and 223.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        bool AutoStart {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AutoGotoURL is a VARIANT_BOOL property at DispId 107, paralleled by the method pair at
        /// 224 and 225.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(107)]
        bool AutoGotoURL {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// WindowName is the only one of the seven properties with no Get/Set method pair in this
        /// interface, so this property at DispId 108 is the only way to reach it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        string WindowName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] set;
        }
        
        /// <summary>
        /// The methods begin here, after the fourteen getter and setter slots of the seven
        /// properties. Early-bound calls find this one by that position, and late-bound calls find
        /// it by DispId 214.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(214)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetSource();
        
        /// <summary>
        /// In with BStr marks the string as input only: the native side gets a copy for the call,
        /// and nothing it writes into that buffer is copied back to the caller's string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(215)]
        void SetSource([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string lpszNewValue);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(216)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetConsole();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(217)]
        void SetConsole([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string lpszNewValue);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(218)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetControls();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(219)]
        void SetControls([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string lpszNewValue);
        
        /// <summary>
        /// This method and SetNoLabels below are dispatch members (220, 221) separate from the
        /// NoLabels property at 105. Reading through one and writing through the other relies on
        /// the native object keeping them in step.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(220)]
        bool GetNoLabels();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(221)]
        void SetNoLabels([System.Runtime.InteropServices.InAttribute()] bool bNewValue);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(222)]
        bool GetAutoStart();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(223)]
        void SetAutoStart([System.Runtime.InteropServices.InAttribute()] bool bNewValue);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(224)]
        bool GetAutoGotoURL();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(225)]
        void SetAutoGotoURL([System.Runtime.InteropServices.InAttribute()] bool bNewValue);
        
        /// <summary>
        /// Volume travels as a signed 16-bit short, so the widest value either direction can carry
        /// is -32768 to 32767. This interface sets no narrower range; any clamping belongs to the
        /// native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(226)]
        short GetVolume();
        
        /// <summary>
        /// Passing an int requires an explicit cast to short. In an unchecked context, (short)40000
        /// wraps to 40000 - 65536 = -25536, and that wrapped value is what the native side
        /// receives.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(227)]
        void SetVolume([System.Runtime.InteropServices.InAttribute()] short nVol);
        
        /// <summary>
        /// Mute is a separate VARIANT_BOOL flag read through DispId 228. It is not derived from
        /// GetVolume, so a volume of 0 and a mute of true are two independent states here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(228)]
        bool GetMute();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(229)]
        void SetMute([System.Runtime.InteropServices.InAttribute()] bool bMute);
        
        /// <summary>
        /// GetLoop returns a VARIANT_BOOL flag. The int loop count is a separate pair,
        /// GetNumLoop/SetNumLoop at 270 and 271, so the flag and the count are read and written
        /// through different calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(230)]
        bool GetLoop();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(231)]
        void SetLoop([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// The DispId jumps from 231 to 234 here while the slot follows straight on. DispIds and
        /// slot positions are independent, and each must stay exactly as written.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(234)]
        bool GetImageStatus();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(235)]
        void SetImageStatus([System.Runtime.InteropServices.InAttribute()] bool bEnable);
        
        /// <summary>
        /// The packet and bandwidth readings are read-only: each has a getter and no setter. Each
        /// returns a signed 32-bit int, so a count above 2147483647 cannot be represented in the
        /// return type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(236)]
        int GetPacketsTotal();
        
        /// <summary>
        /// Each counter is a separate COM call, so readings taken one after another come from
        /// different moments. Nothing here makes them a consistent snapshot, and received plus
        /// missing may not match a total read a moment earlier.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(237)]
        int GetPacketsReceived();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(238)]
        int GetPacketsOutOfOrder();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(239)]
        int GetPacketsMissing();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(240)]
        int GetPacketsEarly();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(241)]
        int GetPacketsLate();
        
        /// <summary>
        /// Average and current bandwidth are two separate int queries (242 and 243). The connection
        /// bandwidth at DispId 319 is a third, independent call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(242)]
        int GetBandwidthAverage();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(243)]
        int GetBandwidthCurrent();
        
        /// <summary>
        /// COM methods declared this way do not preserve signatures, so a failing HRESULT from the
        /// native object is raised as a managed exception instead of being returned. Callers of
        /// every member here must be ready to catch it. The commands at 201 to 208 come after 243
        /// in slot order, which shows again that position, not DispId, decides the vtable slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(201)]
        void DoPlayPause();
        
        /// <summary>
        /// DoStop takes no arguments and returns nothing; the interface reports success only by not
        /// throwing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(202)]
        void DoStop();
        
        /// <summary>
        /// DoNextItem and DoPrevItem (203, 204) are separate from DoNextEntry and DoPrevEntry (341,
        /// 342) further down. Each has its own Has query, and the interface does not connect the
        /// two families.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(203)]
        void DoNextItem();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(204)]
        void DoPrevItem();
        
        /// <summary>
        /// CanPlayPause and CanStop only report a VARIANT_BOOL. Calling DoPlayPause or DoStop does
        /// not check them first, so checking ahead of time is the caller's choice.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(205)]
        bool CanPlayPause();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(206)]
        bool CanStop();
        
        /// <summary>
        /// HasNextItem and HasPrevItem (207, 208) pair with DoNextItem and DoPrevItem above. A true
        /// result is a reading at the moment of the call, not a lock on the state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(207)]
        bool HasNextItem();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(208)]
        bool HasPrevItem();
        
        /// <summary>
        /// The DispIds jump to 339 through 342 for these four entry members, which sit between 208
        /// and the negative AboutBox value in slot order. Both the position and the number must be
        /// kept as they are.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(339)]
        bool HasNextEntry();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(340)]
        bool HasPrevEntry();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(341)]
        void DoNextEntry();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(342)]
        void DoPrevEntry();
        
        /// <summary>
        /// -552 is the only negative DispId in the interface. It must stay exactly as written,
        /// because late-bound callers look the method up by this value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        /// <summary>
        /// EditPreferences (210) and HideShowStatistics (211) are commands with no arguments. The
        /// later GetShowPreferences/SetShowPreferences and GetShowStatistics/SetShowStatistics
        /// pairs are separate flag members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(210)]
        void EditPreferences();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(211)]
        void HideShowStatistics();
        
        /// <summary>
        /// IsStatisticsVisible (212) is a VARIANT_BOOL query separate from GetShowStatistics (282);
        /// the two are independent dispatch members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(212)]
        bool IsStatisticsVisible();
        
        /// <summary>
        /// Both arguments are marshaled as in-only BSTRs for the duration of the call. A null url
        /// or target is sent as a null BSTR, and any rejection reaches the caller as an exception
        /// from the failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(213)]
        void DoGotoURL([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string url, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string target);
        
        /// <summary>
        /// DoPlay and DoPause (257, 258) are separate from DoPlayPause (201). CanPlay and CanPause
        /// at 267 and 268 are the queries that match them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(257)]
        void DoPlay();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(258)]
        void DoPause();
        
        /// <summary>
        /// Position is a signed 32-bit int in both directions, here and in SetPosition at 269. No
        /// unit or range is applied in this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(259)]
        int GetPosition();
        
        /// <summary>
        /// The play state comes back as a bare int with no enum attached, so callers compare raw
        /// values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(260)]
        int GetPlayState();
        
        /// <summary>
        /// Length is an int, the same type GetPosition returns, so the two can be compared directly
        /// without conversion.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(261)]
        int GetLength();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(262)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetTitle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(263)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetAuthor();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(264)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCopyright();
        
        /// <summary>
        /// Clip width and height are separate int calls (265, 266), so reading both takes two trips
        /// to the native object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(265)]
        int GetClipWidth();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(266)]
        int GetClipHeight();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(267)]
        bool CanPlay();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(268)]
        bool CanPause();
        
        /// <summary>
        /// SetPosition takes the same int type that GetPosition returns. A value read from one can
        /// be passed back to the other without any cast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(269)]
        void SetPosition([System.Runtime.InteropServices.InAttribute()] int lPosition);
        
        /// <summary>
        /// The loop count is an int pair (270, 271) separate from the VARIANT_BOOL GetLoop/SetLoop
        /// flag at 230 and 231.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(270)]
        int GetNumLoop();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(271)]
        void SetNumLoop([System.Runtime.InteropServices.InAttribute()] int lVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(272)]
        bool GetCenter();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(273)]
        void SetCenter([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(274)]
        bool GetNoLogo();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(275)]
        void SetNoLogo([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(276)]
        bool GetMaintainAspect();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(277)]
        void SetMaintainAspect([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// The background color is sent and returned as a BSTR string, not as a number. Its format
        /// is parsed on the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(278)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetBackgroundColor();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(279)]
        void SetBackgroundColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// GetStereoState and GetLiveState are read-only VARIANT_BOOL queries, with no setters in
        /// this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(280)]
        bool GetStereoState();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(281)]
        bool GetLiveState();
        
        /// <summary>
        /// This flag pair (282, 283) is separate from HideShowStatistics and IsStatisticsVisible
        /// (211, 212). Using both routes relies on the native object keeping them consistent.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(282)]
        bool GetShowStatistics();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(283)]
        void SetShowStatistics([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(284)]
        bool GetShowPreferences();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(285)]
        void SetShowPreferences([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(286)]
        bool GetShowAbout();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(287)]
        void SetShowAbout([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// GetOriginalSize returns a VARIANT_BOOL, but SetOriginalSize takes no argument at all.
        /// The setter is a command, not a flag write.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(288)]
        bool GetOriginalSize();
        
        /// <summary>
        /// SetOriginalSize has no parameter, so it cannot be called with false. The same holds for
        /// SetDoubleSize and SetFullScreen below.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(289)]
        void SetOriginalSize();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(290)]
        bool GetDoubleSize();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(291)]
        void SetDoubleSize();
        
        /// <summary>
        /// GetFullScreen and SetFullScreen (292, 293) follow the same flag-read and command pattern
        /// as the original-size and double-size pairs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(292)]
        bool GetFullScreen();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(293)]
        void SetFullScreen();
        
        /// <summary>
        /// EnableContextMenu is an ordinary VARIANT_BOOL read and write pair at 294 and 295.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(294)]
        bool GetEnableContextMenu();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(295)]
        void SetEnableContextMenu([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// The Enable pairs for original size, double size and full screen each take a
        /// VARIANT_BOOL. They are separate from the Set commands that have no parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(296)]
        bool GetEnableOriginalSize();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(297)]
        void SetEnableOriginalSize([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(298)]
        bool GetEnableDoubleSize();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(299)]
        void SetEnableDoubleSize([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// GetEnableFullScreen and SetEnableFullScreen use DispIds 244 and 245 but sit after 299 in
        /// slot order. The slot comes from position, so moving this pair would break early-bound
        /// calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(244)]
        bool GetEnableFullScreen();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(245)]
        void SetEnableFullScreen([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// EnableMessageBox uses 337 and 338, between 299 and 246 in declaration order. Both values
        /// and positions must be kept as they are.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(337)]
        bool GetEnableMessageBox();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(338)]
        void SetEnableMessageBox([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// SetTitle, SetAuthor and SetCopyright (246, 247, 248) are setters only; their getters are
        /// at 262 to 264. Each string is sent as an in-only BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(246)]
        void SetTitle([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(247)]
        void SetAuthor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(248)]
        void SetCopyright([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// The getter carries 306 and the setter 305, the reverse of their declaration order. Each
        /// DispId is tied to its own member, not to its position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(306)]
        bool GetWantKeyboardEvents();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(305)]
        void SetWantKeyboardEvents([System.Runtime.InteropServices.InAttribute()] bool bWantsEvents);
        
        /// <summary>
        /// The mouse-event pair also reverses its numbers: getter 308 and setter 307.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(308)]
        bool GetWantMouseEvents();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(307)]
        void SetWantMouseEvents([System.Runtime.InteropServices.InAttribute()] bool bWantsEvents);
        
        /// <summary>
        /// The entry count and current entry are signed 16-bit shorts. A count above 32767 cannot
        /// be returned through this type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(309)]
        short GetNumEntries();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(310)]
        short GetCurrentEntry();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(311)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetEntryTitle([System.Runtime.InteropServices.InAttribute()] short uEntryIndex);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(312)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetEntryAuthor([System.Runtime.InteropServices.InAttribute()] short uEntryIndex);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(313)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetEntryCopyright([System.Runtime.InteropServices.InAttribute()] short uEntryIndex);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(314)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetEntryAbstract([System.Runtime.InteropServices.InAttribute()] short uEntryIndex);
        
        /// <summary>
        /// The setter (315) comes before the getter (316) here, the reverse of the order used by
        /// most pairs above. The slot order must still stay as written.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(315)]
        void SetCanSeek([System.Runtime.InteropServices.InAttribute()] bool bCanSeek);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(316)]
        bool GetCanSeek();
        
        /// <summary>
        /// Elapsed and remaining buffering time are separate int calls (317, 318), read at
        /// different moments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(317)]
        int GetBufferingTimeElapsed();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(318)]
        int GetBufferingTimeRemaining();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(319)]
        int GetConnectionBandwidth();
        
        /// <summary>
        /// The preferred language is available both as a BSTR string (320) and as an int ID (321).
        /// The user country ID (322) is a third, separate int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(320)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPreferedLanguageString();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(321)]
        int GetPreferedLanguageID();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(322)]
        int GetUserCountryID();
        
        /// <summary>
        /// The number of sources is a short, and GetSourceTransport takes a short index, so indices
        /// from that count fit without a cast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(323)]
        short GetNumSources();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(324)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetSourceTransport([System.Runtime.InteropServices.InAttribute()] short nSourceNum);
        
        /// <summary>
        /// WantErrors is a VARIANT_BOOL pair (325, 326). The last-error queries below read their
        /// values through separate calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(325)]
        bool GetWantErrors();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(326)]
        void SetWantErrors([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(327)]
        bool GetShuffle();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(328)]
        void SetShuffle([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// GetVersionInfo (329) and GetLastMessage (331) return BSTR strings that become managed
        /// strings, with the native copies freed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(329)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetVersionInfo();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(331)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetLastMessage();
        
        /// <summary>
        /// The last-error members use DispIds 334, 333, 335, 336 and 332 in declaration order.
        /// Neither the order nor the numbers may be changed to sort them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(334)]
        int GetLastErrorSeverity();
        
        /// <summary>
        /// The error code and the user code are separate int calls. Reading all the last-error
        /// fields takes five calls, none of them a single atomic read.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(333)]
        int GetLastErrorRMACode();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(335)]
        int GetLastErrorUserCode();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(336)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetLastErrorUserString();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(332)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetLastErrorMoreInfoURL();
        
        /// <summary>
        /// SetPreFetch (343) comes before GetPreFetch (344), again with the setter ahead of the
        /// getter in slot order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(343)]
        void SetPreFetch([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(344)]
        bool GetPreFetch();
        
        /// <summary>
        /// The region is set as an in-only BSTR (345) and read back as a BSTR (346). A null string
        /// is sent as a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(345)]
        void SetRegion([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(346)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetRegion();
        
        /// <summary>
        /// GetIsPlus is a read-only VARIANT_BOOL query with no setter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(347)]
        bool GetIsPlus();
        
        /// <summary>
        /// ConsoleEvents is a VARIANT_BOOL pair (348, 349), separate from the Console string
        /// property and from GetConsole/SetConsole.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(348)]
        bool GetConsoleEvents();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(349)]
        void SetConsoleEvents([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// GetDRMInfo takes an in-only BSTR and returns a new BSTR. Both are converted by the
        /// marshaler, and the returned native string is freed once it has been copied.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(350)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetDRMInfo([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// SetShowVideo (351) is a setter with no matching getter in this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(351)]
        void SetShowVideo([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// AddLicense sends its string as an in-only BSTR and returns nothing. Rejection arrives
        /// only as an exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(352)]
        void AddLicense([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// SetVideoOverlay (353) is a VARIANT_BOOL setter with no getter here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(353)]
        void SetVideoOverlay([System.Runtime.InteropServices.InAttribute()] bool bVal);
        
        /// <summary>
        /// As the last declared member, this sets the end of the vtable that the native object must
        /// supply. Any member added after it needs a slot that really exists on the native side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(354)]
        void EnsureTranscryptionLicense([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
    }
    
    /// <summary>
    /// The coclass interface: IRealAudio with the player's events, created as RealAudioClass.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()] [System.Runtime.InteropServices.GuidAttribute("CFCDAA01-8BE4-11CF-B84B-0020AFBBCCFA")] [System.Runtime.InteropServices.CoClassAttribute(typeof(RealAudioClass))]
    public interface RealAudio : IRealAudio, DRealAudioEvents_Event
    {
    }
    
    /// <summary>
    /// The event side of RealAudioClass. No member of it is called.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public interface DRealAudioEvents_Event
    {
    }
}
