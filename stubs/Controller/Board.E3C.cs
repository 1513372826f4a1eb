// Stand-in for the controller board: E3C networking. The board is one numbered device on a small
// E3C network of other numbered, named devices; it answers for them as the line would.
using System.Collections.Generic;
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        public int E3CNumber;
        /// <summary>Every device on the network, this board included: number and name.</summary>
        public readonly SortedDictionary<int, string> E3CNetwork = new SortedDictionary<int, string>();

        private bool SetE3C(string name, int[] n, byte[] bytes)
        {
            // e3c NUMBER NAME... (this board), e3cdevice NUMBER NAME... (another device); the name
            // is given as ASCII codes.
            if (name != "e3c" && name != "e3cdevice") return false;
            if (name == "e3c") E3CNumber = n[0];
            E3CNetwork[n[0]] = new string(bytes.Skip(1).Select(b => (char)b).ToArray());
            return true;
        }

        private byte[] DispatchE3C(byte[] c)
        {
            if (Is(c, 254, 247) && c.Length == 2) return new[] { (byte)E3CNumber };
            // Discovery: each device answers 0x55, its number, checksum; or 0x56, its number,
            // its name in 16 characters, checksum.
            if (Is(c, 254, 247, 1)) return E3CNetwork.Keys.SelectMany(d => Packet(85, d, "")).ToArray();
            if (Is(c, 254, 247, 2)) return E3CNetwork.SelectMany(d => Packet(86, d.Key, d.Value.PadRight(16).Substring(0, 16))).ToArray();
            if (Is(c, 254, 252) && c.Length == 3)
            {
                // Only the chosen device stays enabled, and it answers with its number.
                E3CEnabled = c[2] == E3CNumber;
                return E3CNetwork.ContainsKey(c[2]) ? new[] { c[2] } : null;
            }
            if (Is(c, 254, 249)) E3CEnabled = false;
            // Addressed packet: 0xAB, device, length, payload, checksum; the device acknowledges
            // in API framing.
            if (Is(c, 171) && c.Length > 3 && c.Length == c[2] + 4 && E3CNetwork.ContainsKey(c[1]))
            {
                return BoardServer.Frame(new byte[] { 85 });
            }
            return null;
        }

        private static byte[] Packet(int head, int device, string name)
        {
            var packet = new List<byte> { (byte)head, (byte)device };
            packet.AddRange(name.Select(ch => (byte)ch));
            packet.Add((byte)packet.Sum(b => b));
            return packet.ToArray();
        }
    }
}
