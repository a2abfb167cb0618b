using System;
using NCACTIVEXLib;

// Example of 002 NCACTIVEXLib: subscribes to DoFrameRate, makes each of the control's calls
// through the library's interfaces, and prints what comes back.
static class Program
{
    static void Main()
    {
        var control = new NCActiveXStandIn.Camera();
        NCActiveX camera = control;
        _DNCActiveXEvents_Event events = control;
        int received = 0;
        _DNCActiveXEvents_DoFrameRateEventHandler onFrameRate = frameRate =>
        {
            received++;
            Console.WriteLine("DoFrameRate: " + frameRate);
        };

        events.DoFrameRate += onFrameRate;
        camera.setMaxFrameRate(15);
        camera.doSnapShot();
        camera.doHorizontalFlip("1");
        camera.doVerticalFlip("1");
        camera.doSnapShot();
        camera.doSaveStop(1);
        camera.doSaveStop(0);
        camera.AboutBox();
        events.DoFrameRate -= onFrameRate;
        camera.setMaxFrameRate(30);
        Console.WriteLine("DoFrameRate events received: " + received);
    }
}
