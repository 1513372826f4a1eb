// Stand-in for the controller board: the IOSensor's start-up memory read (FE 34 a n) and the AC
// current monitor on its I2C bus (port 0), answering the calibration read and write.
using System;
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        /// <summary>The current monitor's 7-bit I2C address.</summary>
        public int MonitorAddress;
        /// <summary>The monitor's calibration value per channel, or null when none is fitted.</summary>
        public int[] MonitorCalibration;

        private byte[] DispatchIOSensor(byte[] c)
        {
            // FE 34 a n: n+1 bytes of the start-up memory from a.
            if (IOSensorIdentity != null && Is(c, 254, 52) && c.Length == 4) return Eeprom.Skip(c[2]).Take(c[3] + 1).ToArray();
            // BC 32 n addr8 tx... rxCount: a transaction with the monitor on port 0.
            if (MonitorCalibration == null || !Is(c, 188, 50) || c.Length < 5 || c[2] != c.Length - 4 || c[3] != MonitorAddress * 2) return null;
            byte[] tx = c.Skip(4).Take(c[2] - 1).ToArray();
            int rx = c[c.Length - 1];
            // 92 6A 03 first last 00 00 count cs: read the channels' values, high byte first, and
            // their checksum.
            if (Is(tx, 146, 106, 3) && tx.Length == 9)
            {
                var data = Enumerable.Range(tx[3], Math.Max(0, tx[4] - tx[3] + 1))
                    .SelectMany(ch => ch >= 1 && ch <= MonitorCalibration.Length
                        ? new[] { (byte)(MonitorCalibration[ch - 1] >> 8), (byte)MonitorCalibration[ch - 1] }
                        : new byte[] { 255, 255 }).ToList();
                data.Add((byte)data.Sum(v => v));
                return data.Concat(Enumerable.Repeat((byte)255, rx)).Take(rx).ToArray();
            }
            // 92 6A 04 ch ch msb lsb cs: store one channel when the checksum (sum of the bytes
            // before it) holds.
            if (Is(tx, 146, 106, 4) && tx.Length == 8 && tx[7] == (byte)tx.Take(7).Sum(v => v)
                && tx[3] == tx[4] && tx[3] >= 1 && tx[3] <= MonitorCalibration.Length)
            {
                MonitorCalibration[tx[3] - 1] = tx[5] * 256 + tx[6];
            }
            return new byte[] { 85 };
        }

        private bool SetIOSensor(string name, int[] n, byte[] bytes)
        {
            if (name != "acmonitor") return false;
            MonitorAddress = n[0];
            MonitorCalibration = n.Skip(1).ToArray();
            return true;
        }
    }
}
