// Stand-in for the controller board: the IOSensor's start-up memory read (FE 34 a n) and the AC
// current monitor on its I2C bus, answering the calibration read and write.
using System;
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        private byte[] DispatchIOSensor(byte[] c)
        {
            // FE 34 a n: n+1 bytes of the start-up memory from a.
            if (IOSensorIdentity != null && Is(c, 254, 52) && c.Length == 4) return Eeprom.Skip(c[2]).Take(c[3] + 1).ToArray();
            return null;
        }

        private bool SetIOSensor(string name, int[] n, byte[] bytes)
        {
            if (name != "acmonitor") return false;
            I2C[n[0]] = new AcCurrentMonitor { Calibration = n.Skip(1).ToArray() };
            return true;
        }

        /// <summary>AC current monitor: each channel's calibration value.</summary>
        public class AcCurrentMonitor : I2CDevice
        {
            public int[] Calibration;
            private byte[] reply = new byte[0];

            public override void Write(byte[] tx)
            {
                // 92 6A 03 first last 00 00 count cs: the channels' values, high byte first, and
                // their checksum.
                if (Is(tx, 146, 106, 3) && tx.Length == 9)
                {
                    var data = Enumerable.Range(tx[3], Math.Max(0, tx[4] - tx[3] + 1))
                        .SelectMany(ch => ch >= 1 && ch <= Calibration.Length
                            ? new[] { (byte)(Calibration[ch - 1] >> 8), (byte)Calibration[ch - 1] }
                            : new byte[] { 255, 255 }).ToList();
                    data.Add((byte)data.Sum(v => v));
                    reply = data.ToArray();
                }
                // 92 6A 04 ch ch msb lsb cs: stores one channel when the checksum (sum of the bytes
                // before it) holds.
                else if (Is(tx, 146, 106, 4) && tx.Length == 8 && tx[7] == (byte)tx.Take(7).Sum(v => v)
                    && tx[3] == tx[4] && tx[3] >= 1 && tx[3] <= Calibration.Length)
                {
                    Calibration[tx[3] - 1] = tx[5] * 256 + tx[6];
                }
            }

            public override byte[] Read(int count)
            {
                return reply.Concat(Enumerable.Repeat((byte)255, count)).Take(count).ToArray();
            }
        }
    }
}
