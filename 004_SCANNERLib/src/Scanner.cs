// The parts of the scanner control's type library import that the two Interop files use and do
// not hold: the class interface Scanner, the event interface _DScannerEvents_Event with its event
// provider, and ScannerClass's events. The provider hands each handler on to the framework's
// ComEventsHelper, which advises the control's connection point for _DScannerEvents.
namespace SCANNERLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Class interface of the control: its dispatch interface with its events; new Scanner()
    /// creates a ScannerClass.
    /// </summary>
    [ComImport()]
    [Guid("280E4435-54EE-402D-B86C-ED3AC662AD0D")]
    [CoClass(typeof(ScannerClass))]
    public interface Scanner : _DScanner, _DScannerEvents_Event
    {
    }

    /// <summary>
    /// The events of _DScannerEvents as .NET events; adding a handler goes through
    /// _DScannerEvents_EventProvider.
    /// </summary>
    [ComEventInterface(typeof(_DScannerEvents), typeof(_DScannerEvents_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface _DScannerEvents_Event
    {
        event _DScannerEvents_ClickEventHandler Click;

        event _DScannerEvents_DblClickEventHandler DblClick;

        event _DScannerEvents_MouseDownEventHandler MouseDown;

        event _DScannerEvents_MouseMoveEventHandler MouseMove;

        event _DScannerEvents_MouseUpEventHandler MouseUp;

        event _DScannerEvents_EndScanEventHandler EndScan;

        event _DScannerEvents_OCRRecognizedEventHandler OCRRecognized;
    }

    /// <summary>
    /// Created by the runtime for a ScannerClass object when a handler is first added. Each event
    /// is joined to the control's call with the DispId that _DScannerEvents gives it.
    /// </summary>
    internal sealed class _DScannerEvents_EventProvider : _DScannerEvents_Event
    {
        private readonly object rcw;

        public _DScannerEvents_EventProvider(object rcw)
        {
            this.rcw = rcw;
        }

        private void Add(int dispId, Delegate handler)
        {
            ComEventsHelper.Combine(rcw, typeof(_DScannerEvents).GUID, dispId, handler);
        }

        private void Remove(int dispId, Delegate handler)
        {
            ComEventsHelper.Remove(rcw, typeof(_DScannerEvents).GUID, dispId, handler);
        }

        public event _DScannerEvents_ClickEventHandler Click { add { Add(-600, value); } remove { Remove(-600, value); } }

        public event _DScannerEvents_DblClickEventHandler DblClick { add { Add(-601, value); } remove { Remove(-601, value); } }

        public event _DScannerEvents_MouseDownEventHandler MouseDown { add { Add(-605, value); } remove { Remove(-605, value); } }

        public event _DScannerEvents_MouseMoveEventHandler MouseMove { add { Add(-606, value); } remove { Remove(-606, value); } }

        public event _DScannerEvents_MouseUpEventHandler MouseUp { add { Add(-607, value); } remove { Remove(-607, value); } }

        public event _DScannerEvents_EndScanEventHandler EndScan { add { Add(1, value); } remove { Remove(1, value); } }

        public event _DScannerEvents_OCRRecognizedEventHandler OCRRecognized { add { Add(2, value); } remove { Remove(2, value); } }
    }

    public partial class ScannerClass
    {
        /// <summary>
        /// Extern like the methods: the runtime routes adding and removing a handler to the
        /// event provider that _DScannerEvents_Event names.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_ClickEventHandler Click;

        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_DblClickEventHandler DblClick;

        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_MouseDownEventHandler MouseDown;

        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_MouseMoveEventHandler MouseMove;

        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_MouseUpEventHandler MouseUp;

        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_EndScanEventHandler EndScan;

        [method: MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern event _DScannerEvents_OCRRecognizedEventHandler OCRRecognized;
    }
}
