// Stand-in for the controller board: its analog inputs. FE A6 answers the eight 8-bit levels,
// set by the profile line "analog v1 … v8".
namespace Controller
{
    public partial class Board
    {
        /// <summary>The levels of analog inputs 1 to 8, 0 to 255.</summary>
        public byte[] Analog = new byte[8];

        private byte[] DispatchAnalog(byte[] c)
        {
            if (Is(c, 254, 166) && c.Length == 2) return (byte[])Analog.Clone();
            return null;
        }

        private bool SetAnalog(string name, int[] n, byte[] bytes)
        {
            if (name != "analog") return false;
            Analog = bytes;
            return true;
        }
    }
}
