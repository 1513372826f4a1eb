// Stand-in for the controller board: its state and the commands it answers. Every answer is
// computed from the state, and writes change it. Load reads a profile: one setting a line, a name
// then decimal numbers (or "include" and another profile's file name), '#' starts a comment.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        public const int Run = 85, Configuration = 86, Lockdown = 87;

        /// <summary>Whether framed (API) packets are answered; an older board answers raw only.</summary>
        public bool Api = true;
        public int Mode = Run;
        public byte[] Identity = { 255, 255, 255 };
        /// <summary>Answer to the R1x-family probe FE 04, or -1 for none.</summary>
        public int FamilyProbe = -1;
        public bool E3CEnabled = true;
        public byte[] Eeprom = Enumerable.Repeat((byte)255, 256).ToArray();
        /// <summary>Whether the TLEE expansion module is fitted (answers block reads and writes).</summary>
        public bool Tlee;
        public readonly Dictionary<int, byte[]> TleeBlocks = new Dictionary<int, byte[]>();
        /// <summary>Extended memory on the CPU (FE 37 / FE 38).</summary>
        public byte[] Extended = Enumerable.Repeat((byte)255, 65536).ToArray();
        public byte[] SensorFocus = new byte[16];
        /// <summary>IOSensor identity (FE 37 90 0F), or null on other boards.</summary>
        public byte[] IOSensorIdentity;
        public byte[] IOSensorInfo = { 0 };
        public int Gateway;

        /// <summary>Where the board sends what it gives out on its own.</summary>
        public Action<byte[]> Output = data => { };

        /// <summary>The profile file the board was loaded from.</summary>
        public string Profile;

        public static Board Load(string path)
        {
            var board = new Board { Profile = path };
            board.Read(path);
            return board;
        }

        /// <summary>Applies a profile's settings; "include FILE" first applies another profile beside it.</summary>
        private void Read(string path)
        {
            foreach (string text in File.ReadAllLines(path))
            {
                string line = text.Split('#')[0].Trim();
                if (line.Length == 0) continue;
                string[] words = line.Split((char[])null, StringSplitOptions.RemoveEmptyEntries);
                if (words[0] == "include")
                {
                    Read(Path.Combine(Path.GetDirectoryName(path), words[1]));
                    continue;
                }
                int[] n = words.Skip(1).Select(int.Parse).ToArray();
                byte[] bytes = n.Select(v => (byte)v).ToArray();
                Set(words[0], n, bytes);
            }
        }

        private void Set(string name, int[] n, byte[] bytes)
        {
            switch (name)
            {
                case "api": Api = n[0] != 0; break;
                case "mode": Mode = n[0]; break;
                case "identity": Identity = bytes; break;
                case "family": FamilyProbe = n[0]; break;
                case "eeprom": Array.Copy(bytes, 1, Eeprom, n[0], bytes.Length - 1); break;
                case "tlee": Tlee = n[0] != 0; break;
                case "block": TleeBlocks[n[0]] = bytes.Skip(1).ToArray(); break;
                case "extended": Array.Copy(bytes, 1, Extended, n[0], bytes.Length - 1); break;
                case "sensorfocus": SensorFocus = bytes; break;
                case "iosensor": IOSensorIdentity = bytes; break;
                case "iosensorinfo": IOSensorInfo = bytes; break;
                case "gateway": Gateway = n[0]; break;
                default:
                    if (SetI2C(name, n, bytes)) break;
                    if (SetOverview(name, n, bytes)) break;
                    if (SetIOSensor(name, n, bytes)) break;
                    if (SetFusion(name, n, bytes)) break;
                    if (SetAnalog(name, n, bytes)) break;
                    if (SetE3C(name, n, bytes)) break;
                    if (SetPeripherals(name, n, bytes)) break;
                    if (SetTimers(name, n, bytes)) break;
                    throw new InvalidDataException("unknown profile setting " + name);
            }
        }

        /// <summary>The answer to one command's payload, or null when the board stays silent.</summary>
        public byte[] Execute(byte[] c)
        {
            lock (this)
            {
                return Dispatch(c);
            }
        }

        private static bool Is(byte[] c, params int[] head)
        {
            if (c.Length < head.Length) return false;
            for (int i = 0; i < head.Length; i++)
            {
                if (c[i] != head[i]) return false;
            }
            return true;
        }

        private byte[] Dispatch(byte[] c)
        {
            if (Is(c, 254, 33))
            {
                if (c.Length == 2) return new[] { (byte)Mode };
                if (Is(c, 254, 33, 140, 86, 120)) Mode = Configuration;
                else if (Is(c, 254, 33, 140, 99)) Mode = Run;
                else return null;
                // The lock sequence with a trailing 1 is not answered: its callers read the mode next.
                return c.Length == 6 ? null : new[] { (byte)Mode };
            }
            if (Is(c, 254, 53) && c.Length == 3) return new[] { Eeprom[c[2]] };
            if (Is(c, 254, 53) && c.Length == 4) return Eeprom.Skip(c[2]).Take(c[3] + 1).ToArray();
            if (Is(c, 254, 54) && c.Length > 3)
            {
                Array.Copy(c, 3, Eeprom, c[2], Math.Min(c.Length - 3, 256 - c[2]));
                return new byte[] { 85 };
            }
            if (Is(c, 254, 246)) return Identity;
            if (Is(c, 254, 4)) return FamilyProbe < 0 ? null : new[] { (byte)FamilyProbe };
            if (Is(c, 254, 248))
            {
                E3CEnabled = true;
                return null;
            }
            if (Is(c, 0, 3) && c.Length == 4) return ReadBlock(c[2] + 256 * c[3]);
            if (Is(c, 0, 4) && c.Length == 21 && Tlee && c[20] == (byte)c.Skip(4).Take(16).Sum(v => v))
            {
                TleeBlocks[c[2] + 256 * c[3]] = c.Skip(4).Take(16).ToArray();
                return null;
            }
            if (Is(c, 254, 55) && c.Length == 5) return Extended.Skip(c[2] * 256 + c[3]).Take(c[4]).ToArray();
            if (Is(c, 254, 56) && c.Length > 4)
            {
                Array.Copy(c, 4, Extended, c[2] * 256 + c[3], c.Length - 4);
                return new byte[] { 85 };
            }
            if (Is(c, 233, 109)) return SensorFocus;
            if (IOSensorIdentity != null)
            {
                if (Is(c, 254, 55, 144, 15)) return IOSensorIdentity;
                if (Is(c, 254, 55, 145)) return new[] { (byte)Gateway };
                if (Is(c, 254, 55, 146)) return IOSensorInfo;
            }
            byte[] i2c = DispatchI2C(c); if (i2c != null) return i2c;
            byte[] overview = DispatchOverview(c); if (overview != null) return overview;
            byte[] iosensor = DispatchIOSensor(c); if (iosensor != null) return iosensor;
            byte[] fusion = DispatchFusion(c); if (fusion != null) return fusion;
            byte[] analog = DispatchAnalog(c); if (analog != null) return analog;
            byte[] e3c = DispatchE3C(c); if (e3c != null) return e3c;
            byte[] peripherals = DispatchPeripherals(c); if (peripherals != null) return peripherals;
            byte[] timers = DispatchTimers(c); if (timers != null) return timers;
            return null;
        }

        /// <summary>A TLEE block: 16 values and their checksum; erased blocks read 255.</summary>
        private byte[] ReadBlock(int id)
        {
            if (!Tlee) return null;
            byte[] values;
            if (!TleeBlocks.TryGetValue(id, out values)) values = Enumerable.Repeat((byte)255, 16).ToArray();
            return values.Concat(new[] { (byte)values.Sum(v => v) }).ToArray();
        }
    }
}
