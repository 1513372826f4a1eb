// Stand-in for the controller board: the counters the Fusion master control panel shows (E9 65 06)
// and the radio on port 2. A transmit frame (126, length, 16, …) carries data to a 64-bit address;
// a second board of the same profile runs that data as a command and its answer comes back in a
// receive frame (126, length, 144, …) from that address.
using System;
using System.Collections.Generic;
using System.Linq;

namespace Controller
{
    public partial class Board
    {
        /// <summary>Each counter's bit byte and its value, as E9 65 06 reports them.</summary>
        public byte[] CounterBits = new byte[16];
        public byte[] Counters = new byte[16];
        /// <summary>The board within radio reach, of the same profile, made at the first radio frame.</summary>
        private Board neighbour;

        private byte[] DispatchOverview(byte[] c)
        {
            if (Is(c, 233, 101, 6) && c.Length == 3) return CounterBits.Concat(Counters).ToArray();
            return null;
        }

        private bool SetOverview(string name, int[] n, byte[] bytes)
        {
            switch (name)
            {
                case "counterbits": CounterBits = bytes; return true;
                case "counters": Counters = bytes; return true;
            }
            return false;
        }

        /// <summary>
        /// Reads the rest of a transmit frame (126 came first) through next, which gives -1 or -2
        /// when no byte comes, and returns the receive frame with the neighbour's answer, or null.
        /// The neighbour answers framed data framed and raw data raw.
        /// </summary>
        public byte[] Radio(Func<int> next)
        {
            var f = new List<byte> { 126 };
            while (f.Count < 3 || f.Count < f[1] * 256 + f[2] + 4)
            {
                int b = next();
                if (b < 0) return null;
                f.Add((byte)b);
            }
            if (f.Count < 18 || f[3] != 16 || (byte)f.Skip(3).Sum(v => v) != 255) return null;
            byte[] address = f.Skip(5).Take(8).ToArray();
            byte[] data = f.Skip(17).Take(f.Count - 18).ToArray();
            byte[] payload = data.Length > 2 ? data.Skip(2).Take(data[1]).ToArray() : null;
            bool framed = payload != null && data[0] == 170 && data.SequenceEqual(BoardServer.Frame(payload));
            lock (this)
            {
                if (neighbour == null) neighbour = Load(Profile);
            }
            byte[] answer = neighbour.Execute(framed ? payload : data);
            if (answer == null) return null;
            if (framed) answer = BoardServer.Frame(answer);
            var r = new List<byte> { 126, (byte)((answer.Length + 12) >> 8), (byte)(answer.Length + 12), 144 };
            r.AddRange(address);
            r.AddRange(new byte[] { 255, 254, 1 });
            r.AddRange(answer);
            r.Add((byte)(255 - r.Skip(3).Sum(v => v)));
            return r.ToArray();
        }
    }
}
