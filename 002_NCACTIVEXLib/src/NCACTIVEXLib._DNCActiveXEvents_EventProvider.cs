/*
 * Connects managed DoFrameRate handlers to the control's connection point. Each added handler gets
 * its own sink helper, advised separately so it holds its own cookie. The sinks are kept in a list
 * so that a later remove can find the matching one and unadvise it. The connection point and the
 * list are created lazily on the first add. The accessors are synchronized on the instance, so
 * adds and removes never interleave.
 */
namespace NCACTIVEXLib
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    internal sealed partial class _DNCActiveXEvents_EventProvider : _DNCActiveXEvents_Event, IDisposable
    {
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        private UCOMIConnectionPoint m_ConnectionPoint;
        
        private void Init()
        {
            UCOMIConnectionPoint connectionPoint = null;
            Guid eventsInterfaceId = new Guid(new byte[]
            {
                34, 
                145, 
                233, 
                229, 
                223, 
                132, 
                68, 
                73, 
                189, 
                114, 
                127, 
                30, 
                94, 
                66, 
                70, 
                175
            });
            // Asks the container for the connection point of the interface ID built above and
            // stores it, so that later adds skip Init.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref eventsInterfaceId, out connectionPoint);
            this.m_ConnectionPoint = connectionPoint;
            this.m_aEventSinkHelpers = new ArrayList();
        }
        
        [MethodImpl(MethodImplOptions.Synchronized)]
        public void add_DoFrameRate(_DNCActiveXEvents_DoFrameRateEventHandler handler)
        {
            if (this.m_ConnectionPoint == null)
            {
                this.Init();
            }
            _DNCActiveXEvents_SinkHelper sink = new _DNCActiveXEvents_SinkHelper();
            int dwCookie = 0;
            // Advise hands the sink to the control and returns the cookie that Unadvise needs
            // later. The delegate is set only afterwards, so the sink ignores any callback that
            // arrives before then.
            this.m_ConnectionPoint.Advise(sink, out dwCookie);
            sink.m_dwCookie = dwCookie;
            sink.m_DoFrameRateDelegate = handler;
            // Duplicates are allowed: adding the same handler twice advises two sinks, and each
            // remove takes away one of them.
            this.m_aEventSinkHelpers.Add(sink);
        }
        
        [MethodImpl(MethodImplOptions.Synchronized)]
        public void remove_DoFrameRate(_DNCActiveXEvents_DoFrameRateEventHandler handler)
        {
            // Only the first sink whose delegate equals the handler is removed. A handler that is
            // not found, or a remove with no sink left, leaves everything unchanged.
            if (this.m_aEventSinkHelpers == null)
            {
                return;
            }
            int count = this.m_aEventSinkHelpers.Count;
            for (int i = 0; i < count; i++)
            {
                _DNCActiveXEvents_SinkHelper sink = (_DNCActiveXEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                // This uses delegate equality, so a new delegate with the same method and target
                // still matches.
                if (sink.m_DoFrameRateDelegate != null && sink.m_DoFrameRateDelegate.Equals(handler))
                {
                    this.m_aEventSinkHelpers.RemoveAt(i);
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    // When the last sink goes, the connection point and list are cleared. The next
                    // add then calls Init again.
                    if (count <= 1)
                    {
                        this.m_ConnectionPoint = null;
                        this.m_aEventSinkHelpers = null;
                    }
                    break;
                }
            }
        }

        /// <summary>
        /// Casting the container to the connection point container throws if the object does not
        /// implement that interface.
        /// </summary>
        public _DNCActiveXEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
        }
        
        public void Dispose()
        {
            this.UnadviseAll();
            GC.SuppressFinalize(this);
        }
    }
}
