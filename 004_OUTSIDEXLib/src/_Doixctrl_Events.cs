/*
 * Declares the handler types for the viewer control's events, plus _Doixctrl_SinkHelper, which
 * keeps an int cookie and one delegate field of each type. Besides the scroll, selection, printing
 * and other notifications, the Open, Close, Read, Write, Seek, Tell, GetInfo and GenSecond
 * handlers serve a redirected file. They receive FileSpec and varData, all but Open also receive a
 * varFile, and they report a result code through out pResult. OITUtilRedirectedIO's methods return
 * codes of that kind, and the data and count from its Read and the info from its GetInfo match
 * pData, pCount and pInfo.
 */
namespace OUTSIDEXLib
{
	// One delegate per _Doixctrl event, with the parameters of that event's method.
	public delegate void _Doixctrl_ErrorEventHandler();
	public delegate void _Doixctrl_HScrollPageSizeEventHandler(int lPageSize);
	public delegate void _Doixctrl_HScrollPositionEventHandler(int lPosition);
	public delegate void _Doixctrl_HScrollRangeEventHandler(int lMin, int lMax);
	public delegate void _Doixctrl_HScrollStateEventHandler(int bEnabled);
	public delegate void _Doixctrl_VScrollPageSizeEventHandler(int lPageSize);
	public delegate void _Doixctrl_VScrollPositionEventHandler(int lPosition);
	public delegate void _Doixctrl_VScrollRangeEventHandler(int lMin, int lMax);
	public delegate void _Doixctrl_VScrollStateEventHandler(int bEnabled);
	public delegate void _Doixctrl_SelChangeEventHandler();
	public delegate void _Doixctrl_ContextMenuEventHandler(int lXPos, int lYPos);
	public delegate void _Doixctrl_KeydownEventHandler(int lVKey);
	/// <summary>
	/// Continue is an out parameter, so every handler must assign it; with several handlers
	/// attached, the caller sees the value set by the last one to run.
	/// </summary>
	public delegate void _Doixctrl_PrinterAbortEventHandler(int hDC, int Err, out int Continue);
	public delegate void _Doixctrl_AnnotationEventEventHandler(int lEvent, int lId, object varData);
	public delegate void _Doixctrl_ViewThisFileEventHandler(object FileSpec, short iSpecType, out short iReturn);
	public delegate void _Doixctrl_DisplayEngineChangeEventHandler();
	public delegate void _Doixctrl_OptionChangeEventHandler(int lOptionId);
	public delegate void _Doixctrl_DoHelpEventHandler(short iDialog);
	public delegate void _Doixctrl_EnableAppEventHandler(int bEnable, out short iReturn);
	public delegate void _Doixctrl_FileChangeEventHandler(int bOpen, int bOpenFollowing);
	public delegate void _Doixctrl_RawTextEventEventHandler(int lTextOffset);
	/// <summary>
	/// pvarFile and pResult are both out parameters, so a handler must set them even when it fails.
	/// </summary>
	public delegate void _Doixctrl_OpenEventHandler(object FileSpec, object varData, out object pvarFile, out int pResult);
	public delegate void _Doixctrl_CloseEventHandler(object FileSpec, object varData, object varFile, out int pResult);
	public delegate void _Doixctrl_ReadEventHandler(object FileSpec, object varData, object varFile, out object pData, int Size, out int pCount, out int pResult);
	/// <summary>
	/// Only Write takes pData by ref, since its bytes come in; Read returns its bytes through out
	/// pData.
	/// </summary>
	public delegate void _Doixctrl_WriteEventHandler(object FileSpec, object varData, object varFile, ref object pData, int Size, out int pCount, out int pResult);
	/// <summary>
	/// From comes before Offset here, the reverse of OITUtilRedirectedIO.Seek(offset, from), so a
	/// handler passes them swapped.
	/// </summary>
	public delegate void _Doixctrl_SeekEventHandler(object FileSpec, object varData, object varFile, short From, int Offset, out int pResult);
	/// <summary>
	/// OITUtilRedirectedIO.Tell returns the position itself, not a code; a handler puts it in
	/// pOffset and sets pResult separately.
	/// </summary>
	public delegate void _Doixctrl_TellEventHandler(object FileSpec, object varData, object varFile, out int pOffset, out int pResult);
	/// <summary>
	/// OITUtilRedirectedIO.GetInfo answers InfoId 3 (IOGETINFO_FILENAME) with the file name and 6
	/// (IOGETINFO_PATHNAME) with the full path, and returns -7 for any other id.
	/// </summary>
	public delegate void _Doixctrl_GetInfoEventHandler(object FileSpec, object varData, object varFile, int InfoId, out object pInfo, out int pResult);
	public delegate void _Doixctrl_GenSecondEventHandler(object FileSpec, object varData, object varFile, string FileName, out object pFileSpec, out int SpecType, out object pvarData, out int pResult);
	public delegate void _Doixctrl_ReadAheadDoneEventHandler();
	public delegate void _Doixctrl_StatEventHandler(out short iReturn);
	public delegate void _Doixctrl_GetCredentialsEventHandler(string FileName, int lRequestID, int lAttemptNumber, int lMaxLength, out object pStrCredentials, out int pResult);
	public delegate void _Doixctrl_GetTechPathEventHandler(out object pStrTechPath, out int pResult);
	public delegate void _Doixctrl_VScrollRangeMinEventHandler(int lRangeMin);
	public delegate void _Doixctrl_VScrollRangeMaxEventHandler(int lRangeMax);

	public sealed partial class _Doixctrl_SinkHelper
	{
		/// <summary>
		/// 0 until assigned; each delegate field below is null while no handler is attached.
		/// </summary>
		public int m_dwCookie;
		public _Doixctrl_ErrorEventHandler m_ErrorDelegate;
		public _Doixctrl_HScrollPageSizeEventHandler m_HScrollPageSizeDelegate;
		public _Doixctrl_HScrollPositionEventHandler m_HScrollPositionDelegate;
		public _Doixctrl_HScrollRangeEventHandler m_HScrollRangeDelegate;
		public _Doixctrl_HScrollStateEventHandler m_HScrollStateDelegate;
		public _Doixctrl_VScrollPageSizeEventHandler m_VScrollPageSizeDelegate;
		public _Doixctrl_VScrollPositionEventHandler m_VScrollPositionDelegate;
		public _Doixctrl_VScrollRangeEventHandler m_VScrollRangeDelegate;
		public _Doixctrl_VScrollStateEventHandler m_VScrollStateDelegate;
		public _Doixctrl_SelChangeEventHandler m_SelChangeDelegate;
		public _Doixctrl_ContextMenuEventHandler m_ContextMenuDelegate;
		public _Doixctrl_KeydownEventHandler m_KeydownDelegate;
		public _Doixctrl_PrinterAbortEventHandler m_PrinterAbortDelegate;
		public _Doixctrl_AnnotationEventEventHandler m_AnnotationEventDelegate;
		public _Doixctrl_ViewThisFileEventHandler m_ViewThisFileDelegate;
		public _Doixctrl_DisplayEngineChangeEventHandler m_DisplayEngineChangeDelegate;
		public _Doixctrl_OptionChangeEventHandler m_OptionChangeDelegate;
		public _Doixctrl_DoHelpEventHandler m_DoHelpDelegate;
		public _Doixctrl_EnableAppEventHandler m_EnableAppDelegate;
		public _Doixctrl_FileChangeEventHandler m_FileChangeDelegate;
		public _Doixctrl_RawTextEventEventHandler m_RawTextEventDelegate;
		public _Doixctrl_OpenEventHandler m_OpenDelegate;
		public _Doixctrl_CloseEventHandler m_CloseDelegate;
		public _Doixctrl_ReadEventHandler m_ReadDelegate;
		public _Doixctrl_WriteEventHandler m_WriteDelegate;
		public _Doixctrl_SeekEventHandler m_SeekDelegate;
		public _Doixctrl_TellEventHandler m_TellDelegate;
		public _Doixctrl_GetInfoEventHandler m_GetInfoDelegate;
		public _Doixctrl_GenSecondEventHandler m_GenSecondDelegate;
		public _Doixctrl_ReadAheadDoneEventHandler m_ReadAheadDoneDelegate;
		public _Doixctrl_StatEventHandler m_StatDelegate;
		public _Doixctrl_GetCredentialsEventHandler m_GetCredentialsDelegate;
		public _Doixctrl_GetTechPathEventHandler m_GetTechPathDelegate;
		public _Doixctrl_VScrollRangeMinEventHandler m_VScrollRangeMinDelegate;
		public _Doixctrl_VScrollRangeMaxEventHandler m_VScrollRangeMaxDelegate;
	}
}
