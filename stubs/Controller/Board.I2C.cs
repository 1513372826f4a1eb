// Stand-in for the controller board: its I2C bus. A transaction BC (32h+port) n addr8 tx... rxCount
// writes the n-1 tx bytes to the chip at addr8 >> 1 and reads rxCount bytes back (one byte, 85, for
// a write); no chip at that address answers BC 5A A5 43 (no acknowledge). The chips sit in I2C by
// 7-bit address: a further chip is one more I2CDevice class and one profile setting.
using System;
using System.Collections.Generic;
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        public abstract class I2CDevice
        {
            public abstract void Write(byte[] tx);
            public abstract byte[] Read(int count);
        }

        /// <summary>The chips on the I2C bus, by 7-bit address.</summary>
        public readonly Dictionary<int, I2CDevice> I2C = new Dictionary<int, I2CDevice>();

        private byte[] DispatchI2C(byte[] c)
        {
            if (c.Length < 5 || c[0] != 0xBC || c.Length != c[2] + 4) return null;
            I2CDevice chip;
            if (!I2C.TryGetValue(c[3] >> 1, out chip)) return new byte[] { 0xBC, 0x5A, 0xA5, 0x43 };
            chip.Write(c.Skip(4).Take(c[2] - 1).ToArray());
            int count = c[c.Length - 1];
            return count == 0 ? new byte[] { 85 } : chip.Read(count);
        }

        private bool SetI2C(string name, int[] n, byte[] bytes)
        {
            switch (name)
            {
                case "ads7828": I2C[n[0]] = new Ads7828 { Channels = n.Skip(1).ToArray() }; return true;
                case "mcp23017": I2C[n[0]] = new Mcp23017(); return true;
                default: return false;
            }
        }

        /// <summary>8-channel 12-bit converter: the command byte selects the channel, a read gives its value high byte first.</summary>
        public class Ads7828 : I2CDevice
        {
            public int[] Channels = new int[8];
            private int channel;

            public override void Write(byte[] tx)
            {
                if (tx.Length > 0) channel = ((tx[0] >> 6) & 1) | ((tx[0] >> 3) & 6);
            }

            public override byte[] Read(int count)
            {
                int value = Channels[channel] & 0xFFF;
                return new[] { (byte)(value >> 8), (byte)value }.Concat(new byte[Math.Max(0, count - 2)]).Take(count).ToArray();
            }
        }

        /// <summary>16-bit expander: a write sets the register pointer then fills registers from it, a read returns them from it.</summary>
        public class Mcp23017 : I2CDevice
        {
            /// <summary>IODIRA/B at 00/01 (all inputs after reset), GPIOA/B at 12h/13h.</summary>
            public byte[] Registers = new byte[22];
            private int pointer;

            public Mcp23017()
            {
                Registers[0] = Registers[1] = 0xFF;
            }

            public override void Write(byte[] tx)
            {
                if (tx.Length == 0) return;
                pointer = tx[0];
                foreach (byte b in tx.Skip(1))
                {
                    Registers[pointer % Registers.Length] = b;
                    pointer++;
                }
            }

            public override byte[] Read(int count)
            {
                return Enumerable.Range(pointer, count).Select(r => Registers[r % Registers.Length]).ToArray();
            }
        }
    }
}
