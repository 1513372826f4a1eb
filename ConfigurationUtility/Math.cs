namespace ConfigurationUtility
{
    public partial class NCDLib
    {
        public class Math
        {
            /// <summary>The low byte of a 16-bit value.</summary>
            public static byte GetLSB(ushort value)
            {
                return (byte)(value & 255);
            }

            /// <summary>The high byte of a 16-bit value.</summary>
            public static byte GetMSB(ushort value)
            {
                return (byte)(value >> 8);
            }
        }
    }
}
