// Stand-in for the controller board: its potentiometers with their power-up values and the eight
// scratchpad bytes.
using System;

namespace Controller
{
    public partial class Board
    {
        public byte[] Pots = new byte[256];
        public byte[] PotPowerUp = new byte[256];
        /// <summary>Scratchpad bytes 1 to 8 (index 0 is byte 1).</summary>
        public byte[] Scratchpad = new byte[8];

        private bool SetPeripherals(string name, int[] n, byte[] bytes)
        {
            switch (name)
            {
                // potpowerup FIRST VALUES...: stored values, which the pots take at power-up.
                case "potpowerup":
                    Array.Copy(bytes, 1, PotPowerUp, n[0], bytes.Length - 1);
                    Array.Copy(bytes, 1, Pots, n[0], bytes.Length - 1);
                    return true;
                case "scratchpad": Scratchpad = bytes; return true;
            }
            return false;
        }

        private byte[] DispatchPeripherals(byte[] c)
        {
            var ok = new byte[] { 85 };
            if (Is(c, 254, 170) && c.Length == 4)
            {
                Pots[c[2]] = c[3];
                return ok;
            }
            if (Is(c, 254, 171) && c.Length == 3)
            {
                for (int i = 0; i < Pots.Length; i++) Pots[i] = c[2];
                return ok;
            }
            if (Is(c, 254, 172) && c.Length == 4)
            {
                PotPowerUp[c[2]] = c[3];
                return ok;
            }
            if (Is(c, 254, 173) && c.Length == 3)
            {
                Pots[c[2]] = PotPowerUp[c[2]];
                return new[] { Pots[c[2]] };
            }
            // Scratchpad bytes 1 to 8; an IOSensor uses FE 34 for its own memory.
            bool scratch = IOSensorIdentity == null && c.Length > 2 && c[2] >= 1 && c[2] <= 8;
            if (scratch && Is(c, 254, 51) && c.Length == 3) return new[] { Scratchpad[c[2] - 1] };
            if (scratch && Is(c, 254, 52) && c.Length == 4)
            {
                Scratchpad[c[2] - 1] = c[3];
                return ok;
            }
            return null;
        }
    }
}
