/*
 * Declares the managed view of a COM dispatch event interface raised by a media playback control,
 * plus one delegate per event with a matching parameter list. The control calls the interface
 * through IDispatch and selects each method by its DispId, so an object implementing the interface
 * receives playback, metadata, seek, buffering, error and input notifications. The delegates suit
 * exposing each callback as a .NET event with its arguments passed on unchanged. That only holds
 * while every delegate's signature stays in step with its interface method.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace RealAudioObjects
{
	/// <summary>
	/// The interface is dispatch-only, so callers reach members by DispId through IDispatch::Invoke
	/// rather than by vtable slot. Member order here therefore does not matter, but each DispId and
	/// parameter type must stay as the type library declares them. The Guid identifies the outgoing
	/// interface that a sink connects to.
	/// </summary>
	[ComImport]
	[TypeLibType((short)4112)]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[Guid("CFCDAA02-8BE4-11CF-B84B-0020AFBBCCFA")]
	public interface DRealAudioEvents
	{
		/// <summary>
		/// InternalCall with the Runtime code type means there is no managed body, because the
		/// runtime supplies the call plumbing. PreserveSig keeps the signature as declared instead
		/// of turning a failed HRESULT into an exception. Strings arrive as BSTRs, and a null BSTR
		/// marshals to a null string, so handlers should accept a null url or target.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(301)]
		void OnGotoURL([MarshalAs(UnmanagedType.BStr)] string url, [MarshalAs(UnmanagedType.BStr)] string target);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(302)]
		void OnClipOpened([MarshalAs(UnmanagedType.BStr)] string shortClipName, [MarshalAs(UnmanagedType.BStr)] string url);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(303)]
		void OnClipClosed();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(304)]
		void OnShowStatus([MarshalAs(UnmanagedType.BStr)] string statusText);
		/// <summary>
		/// Both values are 32-bit integers passed by value and their unit is not defined here. A
		/// handler computing progress as lPos divided by lLen must guard against lLen being zero.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1005)]
		void OnPositionChange(int lPos, int lLen);
		/// <summary>
		/// The volume is declared as a 16-bit short, so keep this type in step with the type
		/// library rather than widening it to int.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1007)]
		void OnVolumeChange(short nVol);
		/// <summary>
		/// bMute stays a plain int rather than bool, so no boolean marshaling is applied and
		/// handlers see the raw value.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1008)]
		void OnMuteChange(int bMute);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1009)]
		void OnTitleChange([MarshalAs(UnmanagedType.BStr)] string bstrTitle);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1010)]
		void OnAuthorChange([MarshalAs(UnmanagedType.BStr)] string bstrAuthor);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1011)]
		void OnCopyrightChange([MarshalAs(UnmanagedType.BStr)] string bstrCopyright);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1013)]
		void OnPlayStateChange(int lNewState);
		/// <summary>
		/// The six arguments come in a fixed order: a 16-bit severity, two integer codes and three
		/// strings. Swapping parameters of the same type would still compile, yet it would silently
		/// deliver values under the wrong names.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1014)]
		void OnErrorMessage(short uSeverity, int uRMACode, int uUserCode, [MarshalAs(UnmanagedType.BStr)] string pUserString, [MarshalAs(UnmanagedType.BStr)] string pMoreInfoURL, [MarshalAs(UnmanagedType.BStr)] string pErrorString);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1015)]
		void OnStatsInfoChange([MarshalAs(UnmanagedType.BStr)] string bstrStats);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1016)]
		void OnContacting([MarshalAs(UnmanagedType.BStr)] string bstrContacting);
		/// <summary>
		/// Both arguments are times passed by value. OnPostSeek at 1018 has the same shape, so one
		/// handler method can serve both through their delegates.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1017)]
		void OnPreSeek(int lOldTime, int lNewTime);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1018)]
		void OnPostSeek(int lOldTime, int lNewTime);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1019)]
		void OnPresentationOpened();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1020)]
		void OnPresentationClosed();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1021)]
		void OnPreFetchComplete();
		/// <summary>
		/// Each mouse event carries a flags word and x, y coordinates as ints. The same three-int
		/// shape repeats for the right button and OnMouseMove, so their delegates match in
		/// signature but are told apart only by DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1031)]
		void OnLButtonDown(int nFlags, int nX, int nY);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1032)]
		void OnLButtonUp(int nFlags, int nX, int nY);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1034)]
		void OnRButtonDown(int nFlags, int nX, int nY);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1035)]
		void OnRButtonUp(int nFlags, int nX, int nY);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1037)]
		void OnMouseMove(int nFlags, int nX, int nY);
		/// <summary>
		/// Each key event carries a flags word and a key value, and the same two-int shape is used
		/// by OnKeyUp and OnKeyPress.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1038)]
		void OnKeyDown(int nFlags, int nKey);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1039)]
		void OnKeyUp(int nFlags, int nKey);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1040)]
		void OnKeyPress(int nFlags, int nKey);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1041)]
		void OnBuffering(int lFlags, int lPercentage);
		/// <summary>
		/// This event reports both the old and the new state, whereas OnPlayStateChange at 1013
		/// passes only the new one. A handler that needs the transition itself should use this
		/// event.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1042)]
		void OnStateChange(int lOldState, int lNewState);
	}


	/// <summary>
	/// ComVisible(false) keeps the delegate out of any type library exported from this assembly, so
	/// it is for managed subscribers only. Its parameter list copies OnAuthorChange, including the
	/// BStr marshaling, so arguments can be passed on without conversion.
	/// </summary>
	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnAuthorChangeEventHandler([MarshalAs(UnmanagedType.BStr)] string bstrAuthor);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnBufferingEventHandler(int lFlags, int lPercentage);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnClipClosedEventHandler();

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnClipOpenedEventHandler([MarshalAs(UnmanagedType.BStr)] string shortClipName, [MarshalAs(UnmanagedType.BStr)] string url);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnContactingEventHandler([MarshalAs(UnmanagedType.BStr)] string bstrContacting);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnCopyrightChangeEventHandler([MarshalAs(UnmanagedType.BStr)] string bstrCopyright);

	/// <summary>
	/// This delegate must list the same six parameters in the same order as OnErrorMessage, so a
	/// change made on one side has to be made on the other.
	/// </summary>
	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnErrorMessageEventHandler(short uSeverity, int uRMACode, int uUserCode, [MarshalAs(UnmanagedType.BStr)] string pUserString, [MarshalAs(UnmanagedType.BStr)] string pMoreInfoURL, [MarshalAs(UnmanagedType.BStr)] string pErrorString);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnGotoURLEventHandler([MarshalAs(UnmanagedType.BStr)] string url, [MarshalAs(UnmanagedType.BStr)] string target);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnKeyDownEventHandler(int nFlags, int nKey);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnKeyPressEventHandler(int nFlags, int nKey);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnKeyUpEventHandler(int nFlags, int nKey);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnLButtonDownEventHandler(int nFlags, int nX, int nY);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnLButtonUpEventHandler(int nFlags, int nX, int nY);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnMouseMoveEventHandler(int nFlags, int nX, int nY);

	/// <summary>
	/// bMute stays an int to match OnMuteChange, so no conversion is needed when passing the value
	/// on.
	/// </summary>
	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnMuteChangeEventHandler(int bMute);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPlayStateChangeEventHandler(int lNewState);

	/// <summary>
	/// lPos and lLen are declared exactly as in OnPositionChange, so no scaling happens between the
	/// interface and the delegate.
	/// </summary>
	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPositionChangeEventHandler(int lPos, int lLen);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPostSeekEventHandler(int lOldTime, int lNewTime);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPreFetchCompleteEventHandler();

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPreSeekEventHandler(int lOldTime, int lNewTime);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPresentationClosedEventHandler();

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnPresentationOpenedEventHandler();

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnRButtonDownEventHandler(int nFlags, int nX, int nY);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnRButtonUpEventHandler(int nFlags, int nX, int nY);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnShowStatusEventHandler([MarshalAs(UnmanagedType.BStr)] string statusText);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnStateChangeEventHandler(int lOldState, int lNewState);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnStatsInfoChangeEventHandler([MarshalAs(UnmanagedType.BStr)] string bstrStats);

	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnTitleChangeEventHandler([MarshalAs(UnmanagedType.BStr)] string bstrTitle);

	/// <summary>
	/// The volume uses short to match OnVolumeChange, so subscribers receive the value in the same
	/// 16-bit range the control sends.
	/// </summary>
	[ComVisible(false)]
	public delegate void DRealAudioEvents_OnVolumeChangeEventHandler(short nVol);
}
