namespace NCACTIVEXLib
{
    using System;

    internal sealed partial class _DNCActiveXEvents_EventProvider
    {
        event _DNCActiveXEvents_DoFrameRateEventHandler _DNCActiveXEvents_Event.DoFrameRate
        {
            add { this.add_DoFrameRate(value); }
            remove { this.remove_DoFrameRate(value); }
        }

        /// <summary>
        /// The control may be gone when the finalizer runs; an exception here would end the
        /// process, so it is dropped.
        /// </summary>
        ~_DNCActiveXEvents_EventProvider()
        {
            try
            {
                this.UnadviseAll();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Detaches every sink still advised, as remove_DoFrameRate does for one, and clears the
        /// connection point and the list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        private void UnadviseAll()
        {
            if (this.m_ConnectionPoint == null)
            {
                return;
            }
            foreach (_DNCActiveXEvents_SinkHelper sink in this.m_aEventSinkHelpers)
            {
                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
            }
            this.m_ConnectionPoint = null;
            this.m_aEventSinkHelpers = null;
        }
    }
}
