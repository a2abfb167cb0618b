/*
 * Outgoing dispatch interface that the control calls back on: the sink helper implements it, and
 * the control invokes DoFrameRate by DispId 1 with the frame rate as a BSTR.
 */
namespace NCACTIVEXLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("E5E99122-84DF-4944-BD72-7F1E5E4246AF")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _DNCActiveXEvents
    {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DoFrameRate([MarshalAs(UnmanagedType.BStr)] string frameRate);
    }
}
