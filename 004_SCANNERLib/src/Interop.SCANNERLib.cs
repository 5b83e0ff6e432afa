/*
 * Declares the managed face of a COM coclass: because the class carries ComImport and a GUID,
 * creating it with new asks COM to create that class. None of its extern members has a managed
 * body; the runtime forwards each call to the COM object. The TypeLibType flags mark the class as
 * creatable, licensed and a control, so creating it can depend on the control's licensing.
 * ClassInterfaceType.None means no class interface is generated: callers reach members through the
 * implemented interfaces, and the events of the source interface named in ComSourceInterfaces are
 * exposed through _DScannerEvents_Event. Every call crosses into unmanaged code, so the object's
 * COM threading rules apply.
 */
namespace SCANNERLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport()]
    [Guid("831A607C-77CA-4F8E-B37F-980574AC63FA")]
    [ComSourceInterfaces("SCANNERLib._DScannerEvents\0\0")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    [ClassInterface(ClassInterfaceType.None)]
    public partial class ScannerClass : _DScanner, Scanner, _DScannerEvents_Event
    {
        /// <summary>
        /// InternalCall with no body sends the call to the COM object. The DispId is the dispatch
        /// id used when the member is invoked through IDispatch, so the numbers from 41 upward must
        /// stay as the control's type library defines them. Renumbering one would send late-bound
        /// calls to a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(41)]
        public virtual extern void Rotate90();

        /// <summary>
        /// A bool in a COM method signature is marshalled by default as VARIANT_BOOL, where 0 is
        /// false and any nonzero value, normally -1, is true.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(42)]
        public virtual extern bool Copy2Clipboard();

        /// <summary>
        /// Both strings are marshalled as BSTRs, and a null reference becomes a null BSTR. The
        /// short result comes back as the control returns it; no managed code checks it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(43)]
        public virtual extern short Save([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(44)]
        public virtual extern void Rotate180();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(45)]
        public virtual extern void Rotate270();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(46)]
        public virtual extern short PrintImage(bool bShow);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(47)]
        public virtual extern int Copy2HBITMAP();

        /// <summary>
        /// The result is marshalled as an interface pointer and arrives as a runtime-callable
        /// wrapper around a stdole StdPicture object. It is not a managed image.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(48)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern stdole.StdPicture Copy2PictureBox();

        /// <summary>
        /// The width and height are shorts, so sizes must fit in -32768..32767. For example, an
        /// unchecked cast of 40000 to short yields -25536, and the control receives that negative
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(49)]
        public virtual extern short SaveBySize([MarshalAs(UnmanagedType.BStr)] string strFileName, [MarshalAs(UnmanagedType.BStr)] string strFileType, short iUserWidth, short iUserHeight);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(50)]
        public virtual extern void Redraw();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(51)]
        public virtual extern short PrintImage2Printer([MarshalAs(UnmanagedType.BStr)] string strPrintName);

        /// <summary>
        /// OLE_COLOR packs red in the lowest byte, then green, then blue. Pure blue is therefore
        /// 0x00FF0000, not 0x0000FF. ColorTranslator.ToOle from System.Drawing produces this
        /// layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(52)]
        public virtual extern void SetBackgroundColor([ComAliasName("stdole.OLE_COLOR")] uint bgColor);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(53)]
        public virtual extern short PrintImageBySize(bool bShow, short iUserWidth, short iUserHeight);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(54)]
        public virtual extern short PrintImageBySize2Printer(short iUserWidth, short iUserHeight, [MarshalAs(UnmanagedType.BStr)] string strPrinterName);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(55)]
        public virtual extern void SelectImageSource();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(56)]
        public virtual extern bool SetImageSource(short iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(57)]
        public virtual extern short GetNumImageSources();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(58)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetImageSourceName(short iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(59)]
        public virtual extern int GetHorzScrollBarPos();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(60)]
        public virtual extern int GetVertScrollBarPos();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(61)]
        public virtual extern void SetScrollBarPos(int x, int y);

        /// <summary>
        /// The argument is marshalled as an IUnknown pointer. A managed object passed here is
        /// exposed to the control through a COM-callable wrapper, and an existing COM object is
        /// passed as its own IUnknown.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(62)]
        public virtual extern bool WriteBinary([MarshalAs(UnmanagedType.IUnknown)] object pField);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(63)]
        public virtual extern short Scan();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(64)]
        public virtual extern bool ApplyChange();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(65)]
        public virtual extern void DrawText(short iXPos, short iYPos, [MarshalAs(UnmanagedType.BStr)] string strText);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(66)]
        public virtual extern short GetActivePageNo();

        /// <summary>
        /// The file name goes as a BSTR, the flag as a VARIANT_BOOL and the starting number as a
        /// short. The TIF variant below has the same signature and parameter order.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(67)]
        public virtual extern bool SaveAllPage2PDF([MarshalAs(UnmanagedType.BStr)] string strFileName, bool bSaveMultiPage2OneFile, short iStartSerialno);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(68)]
        public virtual extern bool SaveAllPage2TIF([MarshalAs(UnmanagedType.BStr)] string strFileName, bool bSaveMultiPage2OneFile, short iStartSerialno);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(69)]
        public virtual extern bool SelectImageSourceByIndex(short iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(70)]
        public virtual extern void SetActivePageNo(short iPageNo);

        /// <summary>
        /// The brush style is a short, followed by two OLE_COLOR values in fore-then-back order.
        /// Swapping them swaps the colours without any error.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(71)]
        public virtual extern void SetHashBrushValue(short iBrushStyle, [ComAliasName("stdole.OLE_COLOR")] uint clrForeColor, [ComAliasName("stdole.OLE_COLOR")] uint clrBackColor);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(72)]
        public virtual extern void SetOutlineTextBackColor([ComAliasName("stdole.OLE_COLOR")] uint clrBack);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(73)]
        public virtual extern void SetOutlineTextBorderColor([ComAliasName("stdole.OLE_COLOR")] uint clrBorder);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(74)]
        public virtual extern void SetTextureBrushImage([MarshalAs(UnmanagedType.BStr)] string strImage);

        /// <summary>
        /// Rotate takes the angle as a short and can only pass whole numbers. RotateAt below takes
        /// a double, so fractional angles can only be passed through RotateAt.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(75)]
        public virtual extern void Rotate(short iValue);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(76)]
        public virtual extern bool DeletePage(short iPageNo);

        /// <summary>
        /// The four coordinates are doubles in left, top, width, height order, the same order
        /// GetCaptureArea reports them in.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(77)]
        public virtual extern void SetCaptureArea(double iLeft, double iTop, double iWidth, double iHeight);

        /// <summary>
        /// The four parameters are passed by reference, so the control writes its values into the
        /// caller's variables. C# requires each one to be assigned first, for example double l = 0,
        /// t = 0, w = 0, h = 0; GetCaptureArea(ref l, ref t, ref w, ref h).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(78)]
        public virtual extern void GetCaptureArea(ref double iLeft, ref double iTop, ref double iWidth, ref double iHeight);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(79)]
        public virtual extern void RotateAt(double iAngle);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(80)]
        public virtual extern int OCRGetRecognizedCharBottom(int iCharIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(81)]
        public virtual extern int OCRGetRecognizedCharCode(int iCharIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(82)]
        public virtual extern int OCRGetRecognizedCharConfidence(int iCharIndex);

        /// <summary>
        /// Takes no parameters and returns an int count. The neighbouring getters each take an int
        /// index; the valid range of that index is decided by the control, not checked here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(83)]
        public virtual extern int OCRGetRecognizedCharCount();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(84)]
        public virtual extern int OCRGetRecognizedCharLeft(int iCharIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(85)]
        public virtual extern int OCRGetRecognizedCharLine(int iCharIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(86)]
        public virtual extern int OCRGetRecognizedCharRight(int iCharIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(87)]
        public virtual extern int OCRGetRecognizedCharSpaces(int iCharIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(88)]
        public virtual extern int OCRGetRecognizedCharTop(int iCharIndex);

        /// <summary>
        /// The control returns a BSTR, which the marshaller copies into a managed string and then
        /// frees. The caller never handles the unmanaged buffer.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(89)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string OCRGetRecognizedText();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(90)]
        public virtual extern bool OCRIsRecognizing();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(91)]
        public virtual extern bool OCRSaveRecognizedText([MarshalAs(UnmanagedType.BStr)] string strTextFile);

        /// <summary>
        /// The rectangle is given as ints in left, top, width, height order. BarCodeReadByZone uses
        /// the same order, while SetCaptureArea uses it with doubles.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(92)]
        public virtual extern void OCRSetRect(int iLeft, int iTop, int iWidth, int iHeight);

        /// <summary>
        /// The dictionary is chosen by a short type value plus a path string.
        /// OCR2SearchableMultipagePDF below takes the same pair after its output file name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(93)]
        public virtual extern short OCRStartScan(short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(94)]
        public virtual extern void OCRStopScan();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(95)]
        public virtual extern short OCR2SearchableMultipagePDF([MarshalAs(UnmanagedType.BStr)] string strPDFFile, short iDictionaryType, [MarshalAs(UnmanagedType.BStr)] string strDictionaryPath);

        /// <summary>
        /// The three barcode getters each take a short index. The read methods below return short
        /// results; how those results relate to valid indexes is decided by the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(96)]
        public virtual extern short BarCodeGetScore(short iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(97)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetType(short iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(98)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string BarCodeGetValue(short iIndex);

        /// <summary>
        /// The zone is passed as four ints, while BarCodeReadFullPage takes no area at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(99)]
        public virtual extern short BarCodeReadByZone(int iLeft, int iTop, int iWidth, int iHeight);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(100)]
        public virtual extern short BarCodeReadFullPage();

        /// <summary>
        /// -552 is the standard OLE dispatch id DISPID_ABOUTBOX, which container tools use to show
        /// a control's About dialog. This is why it stands apart from the 41..100 range above.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();
    }
}
