/*
 * Declares the managed view of a COM scanner control. _DScanner carries the calls a host makes:
 * acquiring, rotating, saving, printing, OCR, barcode reading, and page and scroll handling.
 * _DScannerEvents carries the notifications the control raises back. Both are dispatch-only
 * interfaces, so each call is routed through IDispatch by its DispId rather than by vtable slot,
 * and the attribute values must match what the control's type library defines. The delegates at
 * the end mirror each event method parameter for parameter, so managed handlers can be bound to
 * those events.
 */
namespace SCANNERLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is how COM identifies this interface, so altering it makes the cast from the
    /// control's object fail. Because calls are routed by DispId, reordering or renaming members
    /// here changes nothing at run time, but an edited DispId reaches a different member or none.
    /// The ids run from 41 through 100 without a gap, plus -552 for AboutBox. The TypeLibType short
    /// is a flags value taken from the type library and differs from the one on _DScannerEvents.
    /// </summary>
    [GuidAttribute("280E4435-54EE-402D-B86C-ED3AC662AD0D")]
    [ComImportAttribute()]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(((short)(4112)))]
    public interface _DScanner
    {
        
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime means there is no managed body and the runtime
        /// builds the dispatch call. Every member in both interfaces carries this same pair, and
        /// any new member should copy it together with a DispId that exists in the control.
        /// </summary>
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Rotate90();
        
        /// <summary>
        /// Copy2Clipboard reports success as a bool, whereas Save and the print methods return a
        /// short code, so each result must be tested according to its own type.
        /// </summary>
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Copy2Clipboard();
        
        /// <summary>
        /// Both strings are marshalled as BSTRs. The meaning of the short result is defined by the
        /// control, so compare it against the control's own codes rather than assuming any
        /// particular value means success.
        /// </summary>
        [DispIdAttribute(43)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short Save([MarshalAsAttribute(UnmanagedType.BStr)] string strFileName, [MarshalAsAttribute(UnmanagedType.BStr)] string strFileType);
        
        [DispIdAttribute(44)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Rotate180();
        
        [DispIdAttribute(45)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Rotate270();
        
        [DispIdAttribute(46)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short PrintImage(bool bShow);
        
        /// <summary>
        /// The result is a plain 32-bit int; nothing in the signature marks it as a handle, so the
        /// runtime neither wraps it nor releases it.
        /// </summary>
        [DispIdAttribute(47)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int Copy2HBITMAP();
        
        /// <summary>
        /// StdPicture comes from the stdole interop assembly, so the project needs that reference.
        /// The result arrives as an interface pointer held by a runtime callable wrapper.
        /// </summary>
        [DispIdAttribute(48)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        stdole.StdPicture Copy2PictureBox();
        
        /// <summary>
        /// Width and height are short, so an int taken from a form must be cast. An unchecked cast
        /// wraps around: (short)40000 becomes 40000 - 65536 = -25536, and the control receives a
        /// negative size.
        /// </summary>
        [DispIdAttribute(49)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short SaveBySize([MarshalAsAttribute(UnmanagedType.BStr)] string strFileName, [MarshalAsAttribute(UnmanagedType.BStr)] string strFileType, short iUserWidth, short iUserHeight);
        
        [DispIdAttribute(50)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Redraw();
        
        /// <summary>
        /// The printer is chosen by name. PrintImage2Printer takes the name as its only argument,
        /// while PrintImageBySize2Printer takes it last, after the two sizes.
        /// </summary>
        [DispIdAttribute(51)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short PrintImage2Printer([MarshalAsAttribute(UnmanagedType.BStr)] string strPrintName);
        
        /// <summary>
        /// The OLE_COLOR alias means the uint is an OLE color, not a System.Drawing ARGB value.
        /// ColorTranslator.ToOle(Color.Red) gives 255 (0x0000FF), which must be cast to uint before
        /// it is passed. The same conversion applies to every OLE_COLOR parameter in this
        /// interface.
        /// </summary>
        [DispIdAttribute(52)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetBackgroundColor([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint bgColor);
        
        /// <summary>
        /// This combines the bShow flag of PrintImage with the short size pair of SaveBySize, so
        /// the same short range limit applies to both sizes.
        /// </summary>
        [DispIdAttribute(53)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short PrintImageBySize(bool bShow, short iUserWidth, short iUserHeight);
        
        [DispIdAttribute(54)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short PrintImageBySize2Printer(short iUserWidth, short iUserHeight, [MarshalAsAttribute(UnmanagedType.BStr)] string strPrinterName);
        
        /// <summary>
        /// This takes no index and returns nothing. SetImageSource and SelectImageSourceByIndex
        /// take a short index and report success as bool. GetNumImageSources and GetImageSourceName
        /// let a caller list the sources before choosing one.
        /// </summary>
        [DispIdAttribute(55)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SelectImageSource();
        
        [DispIdAttribute(56)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetImageSource(short iIndex);
        
        [DispIdAttribute(57)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetNumImageSources();
        
        [DispIdAttribute(58)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string GetImageSourceName(short iIndex);
        
        /// <summary>
        /// The two getters return the same int pair that SetScrollBarPos accepts, in the order
        /// horizontal then vertical. A position read earlier can therefore be restored with
        /// SetScrollBarPos(h, v).
        /// </summary>
        [DispIdAttribute(59)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetHorzScrollBarPos();
        
        [DispIdAttribute(60)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetVertScrollBarPos();
        
        [DispIdAttribute(61)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetScrollBarPos(int x, int y);
        
        /// <summary>
        /// The object is passed as its IUnknown pointer. A managed object is exposed through a COM
        /// callable wrapper, and whatever the control needs from it must be obtained by querying
        /// that pointer.
        /// </summary>
        [DispIdAttribute(62)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool WriteBinary([MarshalAsAttribute(UnmanagedType.IUnknown)] object pField);
        
        /// <summary>
        /// Scan returns a short code. The events interface separately declares EndScan with no
        /// arguments, so any detail beyond this code has to be read back through this interface,
        /// for example with GetActivePageNo.
        /// </summary>
        [DispIdAttribute(63)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short Scan();
        
        [DispIdAttribute(64)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ApplyChange();
        
        [DispIdAttribute(65)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DrawText(short iXPos, short iYPos, [MarshalAsAttribute(UnmanagedType.BStr)] string strText);
        
        /// <summary>
        /// GetActivePageNo, SetActivePageNo and DeletePage all use short page numbers, so a value
        /// read from one can be passed to the others without conversion.
        /// </summary>
        [DispIdAttribute(66)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetActivePageNo();
        
        /// <summary>
        /// The TIF variant takes the same three arguments in the same order, so switching format
        /// only changes which method is called. The serial number is short and is subject to the
        /// same cast limit as the sizes.
        /// </summary>
        [DispIdAttribute(67)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SaveAllPage2PDF([MarshalAsAttribute(UnmanagedType.BStr)] string strFileName, bool bSaveMultiPage2OneFile, short iStartSerialno);
        
        [DispIdAttribute(68)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SaveAllPage2TIF([MarshalAsAttribute(UnmanagedType.BStr)] string strFileName, bool bSaveMultiPage2OneFile, short iStartSerialno);
        
        [DispIdAttribute(69)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SelectImageSourceByIndex(short iIndex);
        
        [DispIdAttribute(70)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetActivePageNo(short iPageNo);
        
        /// <summary>
        /// The brush style is a short, and the two colors are OLE_COLOR values that need the same
        /// ToOle conversion as SetBackgroundColor.
        /// </summary>
        [DispIdAttribute(71)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetHashBrushValue(short iBrushStyle, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint clrForeColor, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint clrBackColor);
        
        [DispIdAttribute(72)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOutlineTextBackColor([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint clrBack);
        
        [DispIdAttribute(73)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOutlineTextBorderColor([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint clrBorder);
        
        [DispIdAttribute(74)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetTextureBrushImage([MarshalAsAttribute(UnmanagedType.BStr)] string strImage);
        
        /// <summary>
        /// Rotate takes a whole-number short, while RotateAt takes a double; only RotateAt can
        /// express a fractional angle.
        /// </summary>
        [DispIdAttribute(75)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Rotate(short iValue);
        
        [DispIdAttribute(76)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool DeletePage(short iPageNo);
        
        /// <summary>
        /// The capture area accepts doubles, whereas OCRSetRect and BarCodeReadByZone take ints.
        /// Casting a double to int truncates toward zero, so (int)12.7 becomes 12.
        /// </summary>
        [DispIdAttribute(77)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetCaptureArea(double iLeft, double iTop, double iWidth, double iHeight);
        
        /// <summary>
        /// The four values are passed by reference and written back. C# requires the locals to be
        /// assigned before the call, and because the order matches SetCaptureArea, the results can
        /// be passed straight back to it.
        /// </summary>
        [DispIdAttribute(78)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void GetCaptureArea(ref double iLeft, ref double iTop, ref double iWidth, ref double iHeight);
        
        [DispIdAttribute(79)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RotateAt(double iAngle);
        
        /// <summary>
        /// Every per-character getter takes the same int index. One loop bounded by
        /// OCRGetRecognizedCharCount can therefore read the edges, code, confidence, line and
        /// spaces of each character together.
        /// </summary>
        [DispIdAttribute(80)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharBottom(int iCharIndex);
        
        /// <summary>
        /// The character code arrives as an int, not as a char or string.
        /// </summary>
        [DispIdAttribute(81)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharCode(int iCharIndex);
        
        [DispIdAttribute(82)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharConfidence(int iCharIndex);
        
        [DispIdAttribute(83)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharCount();
        
        [DispIdAttribute(84)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharLeft(int iCharIndex);
        
        [DispIdAttribute(85)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharLine(int iCharIndex);
        
        [DispIdAttribute(86)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharRight(int iCharIndex);
        
        [DispIdAttribute(87)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharSpaces(int iCharIndex);
        
        [DispIdAttribute(88)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int OCRGetRecognizedCharTop(int iCharIndex);
        
        /// <summary>
        /// The whole recognized text comes back as one BSTR. OCRSaveRecognizedText writes it to a
        /// file instead and reports success as bool.
        /// </summary>
        [DispIdAttribute(89)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string OCRGetRecognizedText();
        
        /// <summary>
        /// This can be polled, while the events interface also declares OCRRecognized with a
        /// success flag. OCRStopScan takes no arguments and returns nothing.
        /// </summary>
        [DispIdAttribute(90)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool OCRIsRecognizing();
        
        [DispIdAttribute(91)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool OCRSaveRecognizedText([MarshalAsAttribute(UnmanagedType.BStr)] string strTextFile);
        
        /// <summary>
        /// The order is left, top, width, height, the same as BarCodeReadByZone, so one rectangle
        /// can serve both calls.
        /// </summary>
        [DispIdAttribute(92)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OCRSetRect(int iLeft, int iTop, int iWidth, int iHeight);
        
        /// <summary>
        /// The dictionary type and path pair is taken again by OCR2SearchableMultipagePDF, placed
        /// after the PDF file name.
        /// </summary>
        [DispIdAttribute(93)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short OCRStartScan(short iDictionaryType, [MarshalAsAttribute(UnmanagedType.BStr)] string strDictionaryPath);
        
        [DispIdAttribute(94)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OCRStopScan();
        
        [DispIdAttribute(95)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short OCR2SearchableMultipagePDF([MarshalAsAttribute(UnmanagedType.BStr)] string strPDFFile, short iDictionaryType, [MarshalAsAttribute(UnmanagedType.BStr)] string strDictionaryPath);
        
        /// <summary>
        /// BarCodeGetScore, BarCodeGetType and BarCodeGetValue share a short index, so one index
        /// reads the score, type string and value string of the same barcode.
        /// </summary>
        [DispIdAttribute(96)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short BarCodeGetScore(short iIndex);
        
        [DispIdAttribute(97)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string BarCodeGetType(short iIndex);
        
        [DispIdAttribute(98)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string BarCodeGetValue(short iIndex);
        
        /// <summary>
        /// This uses the same int order as OCRSetRect. BarCodeReadFullPage takes no area at all.
        /// </summary>
        [DispIdAttribute(99)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short BarCodeReadByZone(int iLeft, int iTop, int iWidth, int iHeight);
        
        [DispIdAttribute(100)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short BarCodeReadFullPage();
        
        /// <summary>
        /// -552 is the standard OLE dispatch id reserved for AboutBox and lies outside the
        /// control's own 41 to 100 range, so it must stay negative.
        /// </summary>
        [DispIdAttribute(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
    }
    
    /// <summary>
    /// This is the interface the control calls back into. The negative ids on Click, DblClick and
    /// the mouse events are standard OLE stock event ids, while EndScan and OCRRecognized use the
    /// control's own ids 1 and 2. Events are matched to handlers by these ids, so changing one
    /// leaves its handler uncalled.
    /// </summary>
    [GuidAttribute("D1913FC4-615F-448D-A78D-1921405C63AC")]
    [ComImportAttribute()]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(((short)(4096)))]
    public interface _DScannerEvents
    {
        
        [DispIdAttribute(-600)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Click();
        
        [DispIdAttribute(-601)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DblClick();
        
        /// <summary>
        /// Button and Shift arrive as shorts. The OLE_XPOS_PIXELS and OLE_YPOS_PIXELS aliases mark
        /// x and y as pixel positions. MouseMove and MouseUp take the same four parameters in the
        /// same order.
        /// </summary>
        [DispIdAttribute(-605)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseDown(short Button, short Shift, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_YPOS_PIXELS")] int y);
        
        [DispIdAttribute(-606)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseMove(short Button, short Shift, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_YPOS_PIXELS")] int y);
        
        [DispIdAttribute(-607)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MouseUp(short Button, short Shift, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_YPOS_PIXELS")] int y);
        
        [DispIdAttribute(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndScan();
        
        /// <summary>
        /// The bool reports whether recognition succeeded. The text itself is then read through
        /// OCRGetRecognizedText or the per-character getters.
        /// </summary>
        [DispIdAttribute(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OCRRecognized(bool bSuccess);
    }
    
    /// <summary>
    /// ComVisible(false) keeps these delegates from being exposed to COM. Each of the seven matches
    /// one event method exactly, so a handler with any other parameter types will not bind.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_ClickEventHandler();
    
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_DblClickEventHandler();
    
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_EndScanEventHandler();
    
    /// <summary>
    /// The mouse delegates repeat the ComAliasName attributes of their event methods, so the x and
    /// y values stay pixel positions as ints.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_MouseDownEventHandler(short Button, short Shift, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_YPOS_PIXELS")] int y);
    
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_MouseMoveEventHandler(short Button, short Shift, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_YPOS_PIXELS")] int y);
    
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_MouseUpEventHandler(short Button, short Shift, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_YPOS_PIXELS")] int y);
    
    /// <summary>
    /// This single-bool delegate is the one a handler uses to learn the OCR outcome without polling
    /// OCRIsRecognizing.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DScannerEvents_OCRRecognizedEventHandler(bool bSuccess);
}
