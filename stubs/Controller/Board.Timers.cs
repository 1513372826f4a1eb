// Stand-in for the controller board: the timer calibration value and sixteen relay timers that
// run for the hours, minutes and seconds given. Starting timers is answered 0x5A; while a test is
// on (FE 32 86 to FE 32 87) the board sends 0x5B on its own when the last running timer ends.
using System;
using System.Linq;
using System.Threading;

namespace Controller
{
    public partial class Board
    {
        /// <summary>Counts of the board's timer clock that make one timer second.</summary>
        public int TimerCalibration = 10000;
        /// <summary>Counts the board's timer clock gives in one real second.</summary>
        public int TimerClock = 10000;
        public bool TimerTest;
        /// <summary>Each timer's hours, minutes, seconds and relay.</summary>
        public readonly byte[][] Timers = Enumerable.Range(0, 16).Select(i => new byte[4]).ToArray();
        private readonly Timer[] running = new Timer[16];

        private bool SetTimers(string name, int[] n, byte[] bytes)
        {
            switch (name)
            {
                case "timercalibration": TimerCalibration = n[0]; return true;
                case "timerclock": TimerClock = n[0]; return true;
            }
            return false;
        }

        private byte[] DispatchTimers(byte[] c)
        {
            if (!Is(c, 254, 50) || c.Length < 3) return null;
            int t = c[2];
            if (t >= 50 && t < 66 && c.Length == 7)
            {
                Array.Copy(c, 3, Timers[t - 50], 0, 4);
                StartTimer(t - 50);
                return new byte[] { 90 };
            }
            if (t >= 90 && t < 106 && c.Length == 7)
            {
                Array.Copy(c, 3, Timers[t - 90], 0, 4);
                return new byte[] { 85 };
            }
            if (t == 131 && c.Length == 5)
            {
                int mask = c[3] + 256 * c[4];
                for (int i = 0; i < 16; i++)
                {
                    if ((mask >> i & 1) == 1) StartTimer(i);
                }
                return new byte[] { 90 };
            }
            if (t == 132 && c.Length == 5) TimerCalibration = c[3] + 256 * c[4];
            else if (t == 133 && c.Length == 3) return new[] { (byte)TimerCalibration, (byte)(TimerCalibration >> 8) };
            else if (t == 134 && c.Length == 3) TimerTest = true;
            else if (t == 135 && c.Length == 3) TimerTest = false;
            else return null;
            return new byte[] { 85 };
        }

        /// <summary>A timer second lasts TimerCalibration counts of the board's clock.</summary>
        private void StartTimer(int t)
        {
            running[t]?.Dispose();
            byte[] time = Timers[t];
            long ms = (time[0] * 3600L + time[1] * 60 + time[2]) * 1000 * TimerCalibration / TimerClock;
            Timer timer = null;
            timer = new Timer(state => EndTimer(t, timer), null, Timeout.Infinite, Timeout.Infinite);
            running[t] = timer;
            timer.Change(ms, Timeout.Infinite);
        }

        private void EndTimer(int t, Timer timer)
        {
            lock (this)
            {
                if (running[t] != timer) return;
                timer.Dispose();
                running[t] = null;
                if (TimerTest && running.All(r => r == null)) Output(new byte[] { 91 });
            }
        }
    }
}
