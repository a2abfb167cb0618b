// Stand-in for the NCActiveX camera control: an ActiveX control driving a camera device through
// COM, neither of which exists here. A plain .NET object implementing the library's interfaces:
// it keeps what it is told, writes each call to standard output, and is its own connection point
// for _DNCActiveXEvents, so "+=" and "-=" go through the event provider that the library's
// _DNCActiveXEvents_Event names, as the runtime does for the COM control. Setting the frame rate
// raises DoFrameRate, as a text, to every advised sink.
namespace NCActiveXStandIn
{
    using System;
    using System.Collections.Generic;
    using System.Globalization;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using NCACTIVEXLib;

    public class Camera : NCActiveX, _DNCActiveXEvents_Event, UCOMIConnectionPointContainer, UCOMIConnectionPoint
    {
        private readonly Dictionary<int, _DNCActiveXEvents> sinks = new Dictionary<int, _DNCActiveXEvents>();
        private int lastCookie;
        private _DNCActiveXEvents_Event provider;
        private double maxFrameRate;
        private string horizontalFlip = "0", verticalFlip = "0";
        private int snapshots;

        public void setMaxFrameRate(double maxFrameRate)
        {
            this.maxFrameRate = maxFrameRate;
            Console.WriteLine("camera: maximum frame rate " + maxFrameRate.ToString(CultureInfo.InvariantCulture));
            foreach (_DNCActiveXEvents sink in new List<_DNCActiveXEvents>(sinks.Values))
            {
                sink.DoFrameRate(maxFrameRate.ToString(CultureInfo.InvariantCulture));
            }
        }

        public void doSnapShot()
        {
            snapshots++;
            Console.WriteLine("camera: snapshot {0} (horizontal flip {1}, vertical flip {2}, {3} frames/s)",
                snapshots, horizontalFlip, verticalFlip, maxFrameRate.ToString(CultureInfo.InvariantCulture));
        }

        public void doHorizontalFlip(string flip)
        {
            horizontalFlip = flip;
            Console.WriteLine("camera: horizontal flip " + flip);
        }

        public void doVerticalFlip(string flip)
        {
            verticalFlip = flip;
            Console.WriteLine("camera: vertical flip " + flip);
        }

        public void doSaveStop(short command)
        {
            Console.WriteLine("camera: save/stop command {0}: {1}", command, command != 0 ? "saving" : "stopped");
        }

        public void AboutBox()
        {
            Console.WriteLine("camera: about: NCActiveX camera control (stand-in)");
        }

        public event _DNCActiveXEvents_DoFrameRateEventHandler DoFrameRate
        {
            add { Provider.DoFrameRate += value; }
            remove { Provider.DoFrameRate -= value; }
        }

        private _DNCActiveXEvents_Event Provider
        {
            get
            {
                if (provider == null)
                {
                    var events = (ComEventInterfaceAttribute)Attribute.GetCustomAttribute(typeof(_DNCActiveXEvents_Event), typeof(ComEventInterfaceAttribute));
                    provider = (_DNCActiveXEvents_Event)Activator.CreateInstance(events.EventProvider,
                        BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic, null, new object[] { this }, null);
                }
                return provider;
            }
        }

        public void FindConnectionPoint(ref Guid riid, out UCOMIConnectionPoint ppCP)
        {
            if (riid != typeof(_DNCActiveXEvents).GUID)
            {
                throw new COMException("no connection point for " + riid, unchecked((int)0x80040200));
            }
            ppCP = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++lastCookie;
            // A sink without _DNCActiveXEvents makes this cast throw InvalidCastException, where a
            // COM connection point returns CONNECT_E_CANNOTCONNECT.
            sinks.Add(pdwCookie, (_DNCActiveXEvents)pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            if (!sinks.Remove(dwCookie))
            {
                throw new COMException("no sink with cookie " + dwCookie, unchecked((int)0x80040200));
            }
        }

        public void GetConnectionInterface(out Guid pIID)
        {
            pIID = typeof(_DNCActiveXEvents).GUID;
        }

        public void GetConnectionPointContainer(out UCOMIConnectionPointContainer ppCPC)
        {
            ppCPC = this;
        }

        void UCOMIConnectionPointContainer.EnumConnectionPoints(out UCOMIEnumConnectionPoints ppEnum)
        {
            throw new NotImplementedException();
        }

        void UCOMIConnectionPoint.EnumConnections(out UCOMIEnumConnections ppEnum)
        {
            throw new NotImplementedException();
        }
    }
}
