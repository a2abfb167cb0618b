namespace NCACTIVEXLib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The .NET side of the control's events: ComEventInterface names the source interface and
    /// the provider that turns "+=" and "-=" into Advise and Unadvise on the connection point.
    /// </summary>
    [ComEventInterface(typeof(_DNCActiveXEvents), typeof(_DNCActiveXEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DNCActiveXEvents_Event
    {
        event _DNCActiveXEvents_DoFrameRateEventHandler DoFrameRate;
    }
}
