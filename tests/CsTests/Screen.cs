using System;
using System.Drawing;
using System.IO;
using System.Threading;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace CsTests
{
    /// <summary>Data files in a fresh current folder, and screen pixels for drawing.</summary>
    static class Screen
    {
        /// <summary>Copies the given files (paths from the root of the set) into a new temporary
        /// folder and makes it the current one.</summary>
        public static string InFreshFolder(params string[] files)
        {
            var root = AppDomain.CurrentDomain.BaseDirectory;
            while (!File.Exists(Path.Combine(root, "FrontEnd.sln")))
                root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar));
            var folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
            Directory.CreateDirectory(folder);
            foreach (var file in files)
                File.Copy(Path.Combine(root, file), Path.Combine(folder, Path.GetFileName(file)));
            Directory.SetCurrentDirectory(folder);
            return folder;
        }

        /// <summary>Lets the shown forms paint.</summary>
        public static void Pump()
        {
            for (int i = 0; i < 20; i++)
            {
                Application.DoEvents();
                Thread.Sleep(10);
            }
        }

        public static Bitmap Grab(Control control)
        {
            Pump();
            var area = control.RectangleToScreen(control.ClientRectangle);
            var bmp = new Bitmap(area.Width, area.Height);
            using (var g = Graphics.FromImage(bmp))
                g.CopyFromScreen(area.Location, Point.Empty, area.Size);
            return bmp;
        }

        /// <summary>Pixels of the given colour, in the rows from top to bottom (all by default).</summary>
        public static int CountColor(Bitmap bmp, Color color, int top = 0, int bottom = int.MaxValue) =>
            Count(bmp, pixel => pixel.ToArgb() == color.ToArgb(), top, bottom);

        public static int Count(Bitmap bmp, Func<Color, bool> match, int top = 0, int bottom = int.MaxValue)
        {
            int n = 0;
            for (int x = 0; x < bmp.Width; x++)
                for (int y = top; y < Math.Min(bottom, bmp.Height); y++)
                    if (match(bmp.GetPixel(x, y))) n++;
            return n;
        }
    }
}
