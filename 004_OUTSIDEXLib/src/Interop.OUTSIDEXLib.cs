using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

#pragma warning disable 1591

namespace OUTSIDEXLib
{
    /// <summary>
    /// The GUID must equal the interface identifier the COM object answers to, or casting a COM
    /// object to this interface throws InvalidCastException. With no InterfaceType attribute the
    /// interface is treated as dual, so declaration order fixes each member's vtable slot, and
    /// reordering, inserting or removing members moves later calls onto other native methods.
    /// </summary>
    [Guid("65CB3A94-5A16-4DC7-B363-7B8DFCA24237")]
    [TypeLibType(4160)]
    [ComImport]
    public interface IOixPos
    {
        /// <summary>
        /// The getter and setter share DispId 1 and are told apart by the dispatch call kind,
        /// property get or put. Each of the other three properties follows the same pattern with
        /// its own id.
        /// </summary>
        [DispId(1)]
        int ChangeId { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [param: In] set; }
        [DispId(2)]
        int ExtraId { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In] set; }
        [DispId(3)]
        int Data1 { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [param: In] set; }
        [DispId(4)]
        int Data2 { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [param: In] set; }
    }

    /// <summary>
    /// The DispIds are not contiguous and mix hex and decimal notation. Each must equal the id the
    /// COM object publishes for that member, because late-bound calls are dispatched by that number
    /// and not by name. Position-like parameters are typed object, so nothing here ties them to
    /// IOixPos.
    /// </summary>
    [Guid("740E0378-0613-4CA8-9694-E5959EDC21A2")]
    [TypeLibType(4160)]
    [ComImport]
    public interface Ioixctrl
    {
        /// <summary>
        /// bDialog and FileSpec are required. The six trailing parameters are Optional, so C#
        /// callers may leave them out, and Type.Missing is then sent as a VARIANT marked as a
        /// missing parameter. All eight arguments are VARIANTs, so the control decides which value
        /// types it accepts.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ViewFile([In][MarshalAs(UnmanagedType.Struct)] object bDialog, [In][MarshalAs(UnmanagedType.Struct)] object FileSpec, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iSpecType, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iViewAs, [In][Optional][MarshalAs(UnmanagedType.Struct)] object bUseDisplayName, [In][Optional][MarshalAs(UnmanagedType.Struct)] object szDisplayName, [In][Optional][MarshalAs(UnmanagedType.Struct)] object bDeleteOnClose, [In][Optional][MarshalAs(UnmanagedType.Struct)] object Redirect);
        
        [DispId(0x16)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ArchiveSave(short newVal);
        
        [DispId(0x19)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IMGZoom(short nZoomType);
        
        [DispId(0x1a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IMGShowFullScreen(int bShow);
        
        /// <summary>
        /// szSearchText is passed as a BSTR. The three short parameters take 16-bit values, so an
        /// int argument needs an explicit cast at the call site.
        /// </summary>
        [DispId(0x1d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Search([In] int bDialog, [In][MarshalAs(UnmanagedType.BStr)] string szSearchText, [In] short iSearchType, [In] short iSearchFrom, [In] short iSearchDirection);
        
        [DispId(30)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short SearchNext([In] short iSearchDirection);
        
        /// <summary>
        /// The result comes back as a plain int, while Position goes in as a VARIANT. The same
        /// Position value can be given to SetActualCount below.
        /// </summary>
        [DispId(0x24)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetActualCount([In][MarshalAs(UnmanagedType.Struct)] object Position);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)]
        void SetActualCount([In][MarshalAs(UnmanagedType.Struct)] object Position, [In] int Count);
        
        [DispId(0x26)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopyPosition([In][MarshalAs(UnmanagedType.Struct)] object DestPos, [In][MarshalAs(UnmanagedType.Struct)] object SrcPos);
        
        [DispId(0x27)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int FindPosition([In][MarshalAs(UnmanagedType.Struct)] object StartPos, [In][MarshalAs(UnmanagedType.Struct)] object DestPos, [In] short iFindMethod);
        
        [DispId(40)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short ComparePositions([In][MarshalAs(UnmanagedType.Struct)] object PosA, [In][MarshalAs(UnmanagedType.Struct)] object PosB);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x29)]
        void DisplayPosition([In][MarshalAs(UnmanagedType.Struct)] object Position, short iDisplayOptions);
        
        [DispId(0x2a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetPositionToCurrent([In][MarshalAs(UnmanagedType.Struct)] object Position);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2b)]
        void SetPositionToSelection([In][MarshalAs(UnmanagedType.Struct)] object StartPos, [In][MarshalAs(UnmanagedType.Struct)] object EndPos);
        
        [DispId(60)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopyToClip();
        
        [DispId(0x3e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ClipboardOptions();
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40)]
        void SelectAll();
        
        [DispId(0x48)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int HScroll([In] int dwScrollOp, [In] int lPosition);
        
        [DispId(0x49)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VScroll([In] int dwScrollOp, [In] int lPosition);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x54)]
        short PrintOptions();
        
        [DispId(0x55)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PrintSetup();
        
        [DispId(0x5a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PrintOI(int bDoSetupDialog, int dwFlags, int bDoAbortDialog, int bStartDocAlreadyDone);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x5b)]
        void Clear();
        
        [DispId(0x5c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DisplayOptions();
        
        /// <summary>
        /// hModule is a 32-bit int under the stdole.OLE_HANDLE alias. ComAliasName only records the
        /// type name and does not change how the value is marshaled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x5f)]
        void IdleBitmap([In][ComAliasName("stdole.OLE_HANDLE")] int hModule, [In] int ResId);
        
        /// <summary>
        /// The format size arguments come width then height here and in ExtDrawPage, but height
        /// then width in DrawPageEx, so arguments cannot be copied between these calls unchanged.
        /// </summary>
        [DispId(0x60)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DrawPage([In] int lPageNumber, [In] int lTop, [In] int lLeft, [In] int lBottom, [In] int lRight, [In] int lFormatWidth, [In] int lFormatHeight, [In] short iUnitsPerInch);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x61)]
        int InitDrawPage();
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x62)]
        void DeinitDrawPage();
        
        [DispId(0x63)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetDrawPageInfo([In] int lPageNumber, [In] short iUnitsPerInch, [In][ComAliasName("stdole.OLE_HANDLE")] int hOutputDC, [In][ComAliasName("stdole.OLE_HANDLE")] int hFormatDC);
        
        [DispId(100)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DrawPageEx([In] int lPageNumber, [In] int lFlags, [In] int lTop, [In] int lLeft, [In] int lBottom, [In] int lRight, [In] int lFormatHeight, [In] int lFormatWidth, [In] short iUnitsPerInch, [In][ComAliasName("stdole.OLE_HANDLE")] int hOutputDC, [In][ComAliasName("stdole.OLE_HANDLE")] int hFormatDC, [In][ComAliasName("stdole.OLE_HANDLE")] int hPalette);
        
        /// <summary>
        /// Colors are OLE_COLOR values declared as uint. A System.Drawing color can be supplied as,
        /// for example, (uint)ColorTranslator.ToOle(color).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)]
        int HiliteStyle([In] short iStyleid, [In] int lOptions, [ComAliasName("stdole.OLE_COLOR")][In] uint dwForeColor, [In][ComAliasName("stdole.OLE_COLOR")] uint dwBackColor, [In] short iCharAttr);
        
        /// <summary>
        /// varData, StartPos and EndPos travel as VARIANTs, while lId and the short style and event
        /// codes pass by value. The other AddAnnotation methods share this lId-plus-VARIANT shape.
        /// </summary>
        [DispId(0x6d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddAnnotationHilite([In] int lId, [In] short iStyle, [In] short iEvent, [In] short iBackground, [In] short iForeground, [In][MarshalAs(UnmanagedType.Struct)] object varData, [In][MarshalAs(UnmanagedType.Struct)] object StartPos, [In][MarshalAs(UnmanagedType.Struct)] object EndPos);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(110)]
        void AddAnnotationHideText([In] int lId, [In][MarshalAs(UnmanagedType.Struct)] object varData, [In][MarshalAs(UnmanagedType.Struct)] object StartPos, [In][MarshalAs(UnmanagedType.Struct)] object EndPos);
        
        [DispId(0x6f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddAnnotationPicture([In] int lId, [MarshalAs(UnmanagedType.Struct), In] object Picture, [In] short iEvent, [In][MarshalAs(UnmanagedType.Struct)] object varData, [MarshalAs(UnmanagedType.Struct), In] object Pos);
        
        /// <summary>
        /// iMask and lRemoveId go across as plain short and int values, so their meaning is set
        /// entirely by the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x70)]
        void ClearAnnotations([In] short iMask, [In] int lRemoveId);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x71)]
        int FindAnnotation([In] short iFindType, [In] short iMask, [In] int lFindId, [MarshalAs(UnmanagedType.Struct), In] object SearchPos);
        
        [DispId(0x77)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AnnotationSetPos([In] int bSelect);
        
        [DispId(120)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetAnnotationData([In] int lId, [In] short iAnnotation);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x79)]
        int GotoAnnotation([In] short iFindType, [In] short iMask, [In] int lFindId);
        
        [DispId(0x7c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Copy([In] int lFormatId, [In][MarshalAs(UnmanagedType.Struct)] object StartPos, [In][MarshalAs(UnmanagedType.Struct)] object EndPos);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x7d)]
        int GetRawText(int lTextOffset);
        
        [DispId(0x9d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SystemIdle();
        
        [DispId(160)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ExtDrawPage([In] int lPageNumber, [In] int lTop, [In] int lLeft, [In] int lBottom, [In] int lRight, [In] int lFormatWidth, [In] int lFormatHeight, [In] short iUnitsPerInch, [In] short sFormatID);
        
        [DispId(0xa4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddAnnotationInsertText([In] int lId, [In][MarshalAs(UnmanagedType.Struct)] object varData, [In][MarshalAs(UnmanagedType.Struct)] object varInsertPos, [In][MarshalAs(UnmanagedType.Struct)] object varInsertText);
        
        /// <summary>
        /// pPropName and pPropData are out BSTRs; the marshaler turns the returned BSTRs into
        /// strings and frees them. The Optional lPropId comes after the out parameters, so a caller
        /// that omits it must still pass both out variables.
        /// </summary>
        [DispId(0xab)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetProperty([In] int lPropMode, [MarshalAs(UnmanagedType.BStr), Out] out string pPropName, [Out][MarshalAs(UnmanagedType.BStr)] out string pPropData, [In][Optional][MarshalAs(UnmanagedType.Struct)] object lPropId);
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(180)]
        int SetCustomEMailHeader([In] int bVisible, [In] int lHeaderID, [In] int lSubtypeID, [MarshalAs(UnmanagedType.BStr), In] string strMimeHeaderName, [MarshalAs(UnmanagedType.BStr), In] string strMimeHeaderLabel);
        
        /// <summary>
        /// This mirrors SetCustomEMailHeader's argument list, but lSubtypeID and the two header
        /// strings are outputs here. The int is written straight back, and the strings are
        /// converted from BSTRs.
        /// </summary>
        [DispId(0xb5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetCustomEMailHeader([In] int bVisible, [In] int lHeaderID, out int lSubtypeID, [Out][MarshalAs(UnmanagedType.BStr)] out string strMimeHeaderName, [MarshalAs(UnmanagedType.BStr), Out] out string strMimeHeaderLabel);
    }

    /// <summary>
    /// This interface declares a single method. Its attributes are listed in a different order from
    /// the others, which has no effect.
    /// </summary>
    [ComImport]
    [Guid("573D5529-2C90-4E6A-9763-42CBDB8EA32E")]
    [TypeLibType(4160)]
    public interface Ioixio
    {
        /// <summary>
        /// The return attribute marshals the result as a VARIANT. The caller receives whatever
        /// boxed value or COM object the control placed in it and must cast it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object OpenFile([In][MarshalAs(UnmanagedType.Struct)] object varFile);
    }
}

#pragma warning restore 1591
