using System.Drawing;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.Threading;

namespace libDraneTia
{
    public class SendMouseClick
    {
        //Mouse actions
        private const int MOUSEEVENTF_LEFTDOWN = 0x02;
        private const int MOUSEEVENTF_LEFTUP = 0x04;

        private const int MOUSEEVENTF_RIGHTDOWN = 0x08;
        private const int MOUSEEVENTF_RIGHTUP = 0x10;

        [DllImport("user32.dll",CharSet=CharSet.Auto, CallingConvention=CallingConvention.StdCall)]
        private static extern void mouse_event(uint dwFlags, uint dx, uint dy, uint cButtons, uint dwExtraInfo);

        private delegate void MouseClickDelegate();

        public static void LeftClick(Point p)
        {
            // The click runs on its own thread so it can reach a modal dialog that is blocking the
            // calling thread.
            Thread clickThread = new Thread(ThreadClick); //need to run on separate thread to allow clicking on dialog box that is waiting
            clickThread.Start(p);
        }

        private static void ThreadClick(object point)
        {
            MouseClick((Point)point);
        }

        private static void MouseClick(Point p)
        {

            // The cursor is moved first so the click lands on p, since the coordinates passed
            // below do not set the position without an absolute-move flag.
            System.Windows.Forms.Cursor.Position = p;
            mouse_event(MOUSEEVENTF_LEFTDOWN, (uint)p.X, (uint)p.Y, 0, 0);
            // Holding the button for 200 ms gives the target time to register the press before the
            // release.
            Thread.Sleep(200);
            mouse_event(MOUSEEVENTF_LEFTUP, (uint)p.X, (uint)p.Y, 0, 0);
        }
    }
}
