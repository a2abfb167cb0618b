/*
 * Managed sink that the control calls through _DNCActiveXEvents. It forwards DoFrameRate to the
 * single handler it holds and keeps the cookie from Advise for unadvising.
 */
namespace NCACTIVEXLib
{
    using System.Runtime.InteropServices;
    
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class _DNCActiveXEvents_SinkHelper : _DNCActiveXEvents
    {
        public _DNCActiveXEvents_DoFrameRateEventHandler m_DoFrameRateDelegate;
        public int m_dwCookie;
        
        public void DoFrameRate(string frameRate)
        {
            // Covers callbacks that arrive between Advise and the delegate being set.
            if (this.m_DoFrameRateDelegate != null)
            {
                this.m_DoFrameRateDelegate(frameRate);
            }
        }
        
        internal _DNCActiveXEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_DoFrameRateDelegate = null;
        }
    }
}
