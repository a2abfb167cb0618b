/*
 * Runtime-implemented wrapper class for the COM control: each extern method has no managed body,
 * and the CLR dispatches it to the COM object using its DispId, which matches the ID on
 * _DNCActiveX. The source-interface attribute names _DNCActiveXEvents as the control's outgoing
 * interface. Managed code receives that interface's frame-rate callback by subscribing to the
 * DoFrameRate event.
 */
namespace NCACTIVEXLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("B53F8B51-D461-4095-9CF0-BDABCCA41DEB")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ComSourceInterfaces("NCACTIVEXLib._DNCActiveXEvents\0\0")]
    [ComImport]
    public class NCActiveXClass : _DNCActiveX, NCActiveX, _DNCActiveXEvents_Event
    {
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void doSaveStop(short command);

        [DispId(11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void doSnapShot();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(12)]
        public virtual extern void doVerticalFlip([MarshalAs(UnmanagedType.BStr)] string flip);

        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void setMaxFrameRate(double maxFrameRate);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(14)]
        public virtual extern void doHorizontalFlip([MarshalAs(UnmanagedType.BStr)] string flip);

        /// <summary>
        /// DispId -552 is the standard OLE dispatch ID for an About box, so hosts that look for
        /// that ID find this method.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();

        /// <summary>
        /// An extern event: the runtime, not managed code, supplies its add and remove accessors.
        /// </summary>
        public virtual extern event _DNCActiveXEvents_DoFrameRateEventHandler DoFrameRate;
    }
}
