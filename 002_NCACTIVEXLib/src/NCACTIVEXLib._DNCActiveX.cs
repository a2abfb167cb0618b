/*
 * Dispatch-only interface for the control's methods. Because it is InterfaceIsIDispatch, every
 * call goes through IDispatch::Invoke using each member's DispId, so those IDs, not the order of
 * the members, must match the control. The hidden flag keeps it out of normal type browsing, and
 * NCActiveX exposes it instead.
 */
namespace NCACTIVEXLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    [Guid("A931A882-5526-4047-BF6E-27999601873E")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport]
    public interface _DNCActiveX
    {
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void doSaveStop(short command);

        [DispId(11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void doSnapShot();

        /// <summary>
        /// The flip argument crosses as a BSTR; the control decides which string values it accepts,
        /// and this declaration does not limit them.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void doVerticalFlip([MarshalAs(UnmanagedType.BStr)] string flip);

        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void setMaxFrameRate(double maxFrameRate);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(14)]
        void doHorizontalFlip([MarshalAs(UnmanagedType.BStr)] string flip);

        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
    }
}
