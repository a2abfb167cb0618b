/*
 * Handler signature for the frame-rate callback, which receives the rate as a string.
 */
namespace NCACTIVEXLib
{
    using System.Runtime.InteropServices;
    
    [ComVisible(false)]
    public delegate void _DNCActiveXEvents_DoFrameRateEventHandler([MarshalAs(UnmanagedType.BStr)] string frameRate);
}
