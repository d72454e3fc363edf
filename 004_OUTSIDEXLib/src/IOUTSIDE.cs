/*
 * Declares a dispatch-only COM interface of thirty-five methods, each bound to a fixed DispId from
 * 1 to 35, and a sealed sink class that implements every one of them by forwarding to a matching
 * delegate field. When a COM caller invokes a method on the sink, the method checks its delegate:
 * if one is set, all arguments go to it and any out values come from the handler; otherwise the
 * method returns at once, after writing zero or null into each out parameter. The delegate fields
 * and m_dwCookie are per-instance state that the internal constructor clears, so a handler must be
 * assigned before a call for that call to reach it.
 */
namespace OUTSIDEXLib
{
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	
	
	/// <summary>
	/// Because the interface is imported and typed InterfaceIsIDispatch, calls arrive through
	/// IDispatch by DispId. The DispId numbers, not the order of the declarations, identify each
	/// member. InternalCall means no managed body exists here, and PreserveSig keeps each signature
	/// exactly as written.
	/// </summary>
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FDispatchable)]
	[Guid("2CF8EC45-EF37-4575-9F6D-B39614074902")]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _Doixctrl
	{
		
		/// <summary>
		/// DispId 1 starts a sequence that runs without gaps to 35. Renumbering or reusing an id
		/// would route a dispatched call to a different method of the sink.
		/// </summary>
		[DispId(1)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Error();
		
		[DispId(2)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HScrollPageSize([In()] int lPageSize);
		
		[DispId(3)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HScrollPosition([In()] int lPosition);
		
		/// <summary>
		/// The two range values pass through in the order lMin, lMax. Nothing on this interface or
		/// in the sink checks that lMin is not greater than lMax.
		/// </summary>
		[DispId(4)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HScrollRange([In()] int lMin, [In()] int lMax);
		
		[DispId(5)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HScrollState([In()] int bEnabled);
		
		[DispId(6)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VScrollPageSize([In()] int lPageSize);
		
		[DispId(7)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VScrollPosition([In()] int lPosition);
		
		[DispId(8)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VScrollRange([In()] int lMin, [In()] int lMax);
		
		[DispId(9)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VScrollState([In()] int bEnabled);
		
		[DispId(10)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SelChange();
		
		[DispId(11)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ContextMenu([In()] int lXPos, [In()] int lYPos);
		
		[DispId(12)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Keydown([In()] int lVKey);
		
		/// <summary>
		/// Continue is the only value that goes back to the caller here. The sink writes 0 into it
		/// when no handler is assigned.
		/// </summary>
		[DispId(13)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void PrinterAbort([In()] int hDC, [In()] int Err, out int Continue);
		
		/// <summary>
		/// UnmanagedType.Struct on an object parameter marshals it as a VARIANT, so varData can
		/// carry any VARIANT-compatible value, including an empty one.
		/// </summary>
		[DispId(14)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AnnotationEvent([In()] int lEvent, [In()] int lId, [MarshalAs(UnmanagedType.Struct)] [In()] object varData);
		
		[DispId(15)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ViewThisFile([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [In()] short iSpecType, out short iReturn);
		
		[DispId(16)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DisplayEngineChange();
		
		[DispId(17)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void OptionChange([In()] int lOptionId);
		
		[DispId(18)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DoHelp([In()] short iDialog);
		
		[DispId(19)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void EnableApp([In()] int bEnable, out short iReturn);
		
		[DispId(20)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void FileChange([In()] int bOpen, [In()] int bOpenFollowing);
		
		[DispId(21)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RawTextEvent([In()] int lTextOffset);
		
		/// <summary>
		/// Open returns a VARIANT through pvarFile. Close, Read, Write, Seek, Tell, GetInfo and
		/// GenSecond all take FileSpec, varData and varFile as their first three parameters, in
		/// that order.
		/// </summary>
		[DispId(22)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Open([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] out object pvarFile, out int pResult);
		
		[DispId(23)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Close([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, out int pResult);
		
		[DispId(24)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, [MarshalAs(UnmanagedType.Struct)] out object pData, [In()] int Size, out int pCount, out int pResult);
		
		/// <summary>
		/// pData is passed by reference in both directions, so a handler may replace it and the
		/// caller then sees the new value. The parallel Read method uses a plain out parameter
		/// instead.
		/// </summary>
		[DispId(25)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Write([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, [MarshalAs(UnmanagedType.Struct)] [In()] ref object pData, [In()] int Size, out int pCount, out int pResult);
		
		[DispId(26)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Seek([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, [In()] short From, [In()] int Offset, out int pResult);
		
		[DispId(27)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Tell([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, out int pOffset, out int pResult);
		
		[DispId(28)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GetInfo([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, [In()] int InfoId, [MarshalAs(UnmanagedType.Struct)] out object pInfo, out int pResult);
		
		/// <summary>
		/// FileName is marshalled as a BSTR. The four out parameters return a file spec, a spec
		/// type, data and a result together.
		/// </summary>
		[DispId(29)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GenSecond([MarshalAs(UnmanagedType.Struct)] [In()] object FileSpec, [MarshalAs(UnmanagedType.Struct)] [In()] object varData, [MarshalAs(UnmanagedType.Struct)] [In()] object varFile, [MarshalAs(UnmanagedType.BStr)] [In()] string FileName, [MarshalAs(UnmanagedType.Struct)] out object pFileSpec, out int SpecType, [MarshalAs(UnmanagedType.Struct)] out object pvarData, out int pResult);
		
		[DispId(30)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadAheadDone();
		
		[DispId(31)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Stat(out short iReturn);
		
		/// <summary>
		/// lMaxLength is only passed along to the handler. Neither this declaration nor the sink
		/// bounds the length of the returned pStrCredentials.
		/// </summary>
		[DispId(32)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GetCredentials([MarshalAs(UnmanagedType.BStr)] [In()] string FileName, [In()] int lRequestID, [In()] int lAttemptNumber, [In()] int lMaxLength, [MarshalAs(UnmanagedType.Struct)] out object pStrCredentials, out int pResult);
		
		[DispId(33)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void GetTechPath([MarshalAs(UnmanagedType.Struct)] out object pStrTechPath, out int pResult);

		/// <summary>
		/// These two ids, 34 and 35, set the vertical range one bound at a time. VScrollRange,
		/// DispId 8, sets both bounds in a single call.
		/// </summary>
		[DispId(34)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VScrollRangeMin([In()] int lRangeMin);

		[DispId(35)]
		[PreserveSig()]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VScrollRangeMax([In()] int lRangeMax);
	}
	
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ClassInterface(ClassInterfaceType.None)]
	public sealed partial class _Doixctrl_SinkHelper : _Doixctrl
	{
		
		/// <summary>
		/// The delegate must assign both out values before it returns. If no handler is set, the
		/// caller gets a null pStrTechPath and a pResult of 0.
		/// </summary>
		public void GetTechPath(out object pStrTechPath, out int pResult)
		{
			if ((this.m_GetTechPathDelegate != null))
			{
				this.m_GetTechPathDelegate(out pStrTechPath, out pResult);
				return;
			}
			// These fallback values are needed because C# requires every out parameter to be
			// assigned on each return path. They are also what the COM caller receives when no
			// handler is attached.
			pStrTechPath = null;
			pResult = 0;
		}

		/// <summary>
		/// Methods without out parameters, like this one, do nothing when their delegate is null.
		/// The call is simply dropped, with no error and no value sent back.
		/// </summary>
		public void VScrollRangeMin(int lRangeMin)
		{
			if ((this.m_VScrollRangeMinDelegate != null))
			{
				this.m_VScrollRangeMinDelegate(lRangeMin);
				return;
			}
		}

		public void VScrollRangeMax(int lRangeMax)
		{
			if ((this.m_VScrollRangeMaxDelegate != null))
			{
				this.m_VScrollRangeMaxDelegate(lRangeMax);
				return;
			}
		}

		/// <summary>
		/// Error takes no arguments, so a handler learns only that the call happened.
		/// </summary>
		public void Error()
		{
			if ((this.m_ErrorDelegate != null))
			{
				this.m_ErrorDelegate();
				return;
			}
		}
		
		/// <summary>
		/// lPageSize is forwarded unchanged; the sink does not check its sign or compare it with
		/// any range.
		/// </summary>
		public void HScrollPageSize(int lPageSize)
		{
			if ((this.m_HScrollPageSizeDelegate != null))
			{
				this.m_HScrollPageSizeDelegate(lPageSize);
				return;
			}
		}
		
		public void HScrollPosition(int lPosition)
		{
			if ((this.m_HScrollPositionDelegate != null))
			{
				this.m_HScrollPositionDelegate(lPosition);
				return;
			}
		}
		
		public void HScrollRange(int lMin, int lMax)
		{
			if ((this.m_HScrollRangeDelegate != null))
			{
				this.m_HScrollRangeDelegate(lMin, lMax);
				return;
			}
		}
		
		/// <summary>
		/// bEnabled is an int, not a bool. Whatever value arrives is passed as it is, and the sink
		/// does not map it to true or false.
		/// </summary>
		public void HScrollState(int bEnabled)
		{
			if ((this.m_HScrollStateDelegate != null))
			{
				this.m_HScrollStateDelegate(bEnabled);
				return;
			}
		}
		
		public void VScrollPageSize(int lPageSize)
		{
			if ((this.m_VScrollPageSizeDelegate != null))
			{
				this.m_VScrollPageSizeDelegate(lPageSize);
				return;
			}
		}
		
		public void VScrollPosition(int lPosition)
		{
			if ((this.m_VScrollPositionDelegate != null))
			{
				this.m_VScrollPositionDelegate(lPosition);
				return;
			}
		}
		
		public void VScrollRange(int lMin, int lMax)
		{
			if ((this.m_VScrollRangeDelegate != null))
			{
				this.m_VScrollRangeDelegate(lMin, lMax);
				return;
			}
		}
		
		public void VScrollState(int bEnabled)
		{
			if ((this.m_VScrollStateDelegate != null))
			{
				this.m_VScrollStateDelegate(bEnabled);
				return;
			}
		}
		
		public void SelChange()
		{
			if ((this.m_SelChangeDelegate != null))
			{
				this.m_SelChangeDelegate();
				return;
			}
		}
		
		/// <summary>
		/// The two coordinates are forwarded as the caller supplied them, with no conversion
		/// between coordinate spaces.
		/// </summary>
		public void ContextMenu(int lXPos, int lYPos)
		{
			if ((this.m_ContextMenuDelegate != null))
			{
				this.m_ContextMenuDelegate(lXPos, lYPos);
				return;
			}
		}
		
		public void Keydown(int lVKey)
		{
			if ((this.m_KeydownDelegate != null))
			{
				this.m_KeydownDelegate(lVKey);
				return;
			}
		}
		
		/// <summary>
		/// When a handler is set, the value of Continue comes entirely from that handler. Otherwise
		/// Continue is set to 0.
		/// </summary>
		public void PrinterAbort(int hDC, int Err, out int Continue)
		{
			if ((this.m_PrinterAbortDelegate != null))
			{
				this.m_PrinterAbortDelegate(hDC, Err, out Continue);
				return;
			}
			Continue = 0;
		}
		
		public void AnnotationEvent(int lEvent, int lId, object varData)
		{
			if ((this.m_AnnotationEventDelegate != null))
			{
				this.m_AnnotationEventDelegate(lEvent, lId, varData);
				return;
			}
		}
		
		/// <summary>
		/// FileSpec is passed as an object without any inspection. iReturn is 0 unless a handler
		/// sets another value.
		/// </summary>
		public void ViewThisFile(object FileSpec, short iSpecType, out short iReturn)
		{
			if ((this.m_ViewThisFileDelegate != null))
			{
				this.m_ViewThisFileDelegate(FileSpec, iSpecType, out iReturn);
				return;
			}
			iReturn = 0;
		}
		
		public void DisplayEngineChange()
		{
			if ((this.m_DisplayEngineChangeDelegate != null))
			{
				this.m_DisplayEngineChangeDelegate();
				return;
			}
		}
		
		public void OptionChange(int lOptionId)
		{
			if ((this.m_OptionChangeDelegate != null))
			{
				this.m_OptionChangeDelegate(lOptionId);
				return;
			}
		}
		
		public void DoHelp(short iDialog)
		{
			if ((this.m_DoHelpDelegate != null))
			{
				this.m_DoHelpDelegate(iDialog);
				return;
			}
		}
		
		/// <summary>
		/// Like PrinterAbort and ViewThisFile, this method has a fallback that sends 0 back through
		/// its short or int out parameter.
		/// </summary>
		public void EnableApp(int bEnable, out short iReturn)
		{
			if ((this.m_EnableAppDelegate != null))
			{
				this.m_EnableAppDelegate(bEnable, out iReturn);
				return;
			}
			iReturn = 0;
		}
		
		public void FileChange(int bOpen, int bOpenFollowing)
		{
			if ((this.m_FileChangeDelegate != null))
			{
				this.m_FileChangeDelegate(bOpen, bOpenFollowing);
				return;
			}
		}
		
		public void RawTextEvent(int lTextOffset)
		{
			if ((this.m_RawTextEventDelegate != null))
			{
				this.m_RawTextEventDelegate(lTextOffset);
				return;
			}
		}
		
		/// <summary>
		/// With no handler set, pvarFile is null and pResult is 0. A caller that then passes this
		/// pvarFile as varFile to Read or Close will give a null varFile to any handler attached
		/// afterwards.
		/// </summary>
		public void Open(object FileSpec, object varData, out object pvarFile, out int pResult)
		{
			if ((this.m_OpenDelegate != null))
			{
				this.m_OpenDelegate(FileSpec, varData, out pvarFile, out pResult);
				return;
			}
			pvarFile = null;
			pResult = 0;
		}
		
		public void Close(object FileSpec, object varData, object varFile, out int pResult)
		{
			if ((this.m_CloseDelegate != null))
			{
				this.m_CloseDelegate(FileSpec, varData, varFile, out pResult);
				return;
			}
			pResult = 0;
		}
		
		/// <summary>
		/// Size is used only by the handler. For example, a call with Size 4096 and no handler
		/// returns a null pData, a pCount of 0 and a pResult of 0.
		/// </summary>
		public void Read(object FileSpec, object varData, object varFile, out object pData, int Size, out int pCount, out int pResult)
		{
			if ((this.m_ReadDelegate != null))
			{
				this.m_ReadDelegate(FileSpec, varData, varFile, out pData, Size, out pCount, out pResult);
				return;
			}
			pData = null;
			pCount = 0;
			pResult = 0;
		}
		
		/// <summary>
		/// The fallback clears only pCount and pResult. pData is a ref parameter, so it keeps
		/// whatever value the caller passed in.
		/// </summary>
		public void Write(object FileSpec, object varData, object varFile, ref object pData, int Size, out int pCount, out int pResult)
		{
			if ((this.m_WriteDelegate != null))
			{
				this.m_WriteDelegate(FileSpec, varData, varFile, ref pData, Size, out pCount, out pResult);
				return;
			}
			pCount = 0;
			pResult = 0;
		}
		
		/// <summary>
		/// From and Offset reach the handler untouched; the sink does not check whether the
		/// resulting position is valid.
		/// </summary>
		public void Seek(object FileSpec, object varData, object varFile, short From, int Offset, out int pResult)
		{
			if ((this.m_SeekDelegate != null))
			{
				this.m_SeekDelegate(FileSpec, varData, varFile, From, Offset, out pResult);
				return;
			}
			pResult = 0;
		}
		
		/// <summary>
		/// With no handler, pOffset is 0, the same value a handler would report for the start of a
		/// file.
		/// </summary>
		public void Tell(object FileSpec, object varData, object varFile, out int pOffset, out int pResult)
		{
			if ((this.m_TellDelegate != null))
			{
				this.m_TellDelegate(FileSpec, varData, varFile, out pOffset, out pResult);
				return;
			}
			pOffset = 0;
			pResult = 0;
		}
		
		/// <summary>
		/// InfoId is forwarded without any check. With no handler, pInfo is null and pResult is 0,
		/// whatever the id.
		/// </summary>
		public void GetInfo(object FileSpec, object varData, object varFile, int InfoId, out object pInfo, out int pResult)
		{
			if ((this.m_GetInfoDelegate != null))
			{
				this.m_GetInfoDelegate(FileSpec, varData, varFile, InfoId, out pInfo, out pResult);
				return;
			}
			pInfo = null;
			pResult = 0;
		}
		
		/// <summary>
		/// All four out parameters need a value on the fallback path. SpecType and pResult become
		/// 0, and pFileSpec and pvarData become null.
		/// </summary>
		public void GenSecond(object FileSpec, object varData, object varFile, string FileName, out object pFileSpec, out int SpecType, out object pvarData, out int pResult)
		{
			if ((this.m_GenSecondDelegate != null))
			{
				this.m_GenSecondDelegate(FileSpec, varData, varFile, FileName, out pFileSpec, out SpecType, out pvarData, out pResult);
				return;
			}
			pFileSpec = null;
			SpecType = 0;
			pvarData = null;
			pResult = 0;
		}
		
		public void ReadAheadDone()
		{
			if ((this.m_ReadAheadDoneDelegate != null))
			{
				this.m_ReadAheadDoneDelegate();
				return;
			}
		}
		
		/// <summary>
		/// Stat has no inputs. With no handler its single out value, iReturn, is 0.
		/// </summary>
		public void Stat(out short iReturn)
		{
			if ((this.m_StatDelegate != null))
			{
				this.m_StatDelegate(out iReturn);
				return;
			}
			iReturn = 0;
		}
		
		/// <summary>
		/// With no handler, pStrCredentials is null and pResult is 0. lRequestID and lAttemptNumber
		/// are not stored by the sink, so each call stands on its own.
		/// </summary>
		public void GetCredentials(string FileName, int lRequestID, int lAttemptNumber, int lMaxLength, out object pStrCredentials, out int pResult)
		{
			if ((this.m_GetCredentialsDelegate != null))
			{
				this.m_GetCredentialsDelegate(FileName, lRequestID, lAttemptNumber, lMaxLength, out pStrCredentials, out pResult);
				return;
			}
			pStrCredentials = null;
			pResult = 0;
		}
		
		/// <summary>
		/// Because the constructor is internal, only code in this assembly can create a sink. Each
		/// assignment below gives a field the value it would already have by default, so every
		/// method takes its fallback path until a delegate is set.
		/// </summary>
		internal _Doixctrl_SinkHelper()
		{
			// m_dwCookie starts at 0. No code shown in this class reads it or changes it.
			this.m_dwCookie = 0;
			this.m_GetTechPathDelegate = null;
			this.m_VScrollRangeMinDelegate = null;
			this.m_VScrollRangeMaxDelegate = null;
			this.m_ErrorDelegate = null;
			this.m_HScrollPageSizeDelegate = null;
			this.m_HScrollPositionDelegate = null;
			this.m_HScrollRangeDelegate = null;
			this.m_HScrollStateDelegate = null;
			this.m_VScrollPageSizeDelegate = null;
			this.m_VScrollPositionDelegate = null;
			this.m_VScrollRangeDelegate = null;
			this.m_VScrollStateDelegate = null;
			this.m_SelChangeDelegate = null;
			this.m_ContextMenuDelegate = null;
			this.m_KeydownDelegate = null;
			this.m_PrinterAbortDelegate = null;
			this.m_AnnotationEventDelegate = null;
			this.m_ViewThisFileDelegate = null;
			this.m_DisplayEngineChangeDelegate = null;
			this.m_OptionChangeDelegate = null;
			this.m_DoHelpDelegate = null;
			this.m_EnableAppDelegate = null;
			this.m_FileChangeDelegate = null;
			this.m_RawTextEventDelegate = null;
			this.m_OpenDelegate = null;
			this.m_CloseDelegate = null;
			this.m_ReadDelegate = null;
			this.m_WriteDelegate = null;
			this.m_SeekDelegate = null;
			this.m_TellDelegate = null;
			this.m_GetInfoDelegate = null;
			this.m_GenSecondDelegate = null;
			this.m_ReadAheadDoneDelegate = null;
			this.m_StatDelegate = null;
			this.m_GetCredentialsDelegate = null;
		}
	}
}
