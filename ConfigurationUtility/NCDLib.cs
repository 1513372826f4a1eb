using System;
using System.Collections;
using System.Threading;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ConfigurationUtility
{
    public partial class NCDLib
    {
        /// <summary>
        /// These are shared by all callers and overwritten on each send or receive, so they reflect
        /// only the most recent exchange.
        /// </summary>
        private static string LastSendString;
        private static string LastRecString;
        private static int StringFormat = 0;

        /// <summary>
        /// Writes the bytes one at a time, pausing sleep milliseconds after each. Nothing is framed
        /// or recorded.
        /// </summary>
        public static void WriteBytes(ref NCD.NCDComponent ncdObj, int sleep, params byte[] data)
        {
            int c = 0;
            {
                int first = c;
                int num = checked(data.Length - 1);
                for (int i = first; i <= num; i = checked(i + 1))
                {
                    ncdObj.WriteByte(data[i]);
                    Thread.Sleep(sleep);
                }
            }
        }

        public static void SetStringFormat(int format)
        {
            NCDLib.StringFormat = format;
        }

        public static string GetLastTransmitString()
        {
            string result;
            result = NCDLib.LastSendString;
            return result;
        }

        public static string GetLastReceivingString()
        {
            string result;
            result = NCDLib.LastRecString;
            return result;
        }

        /// <summary>
        /// Format 0 shows decimal, as in "170 "; any other value shows hex, as in "0xAA ". Each
        /// entry ends with a space.
        /// </summary>
        private static string GetShowString(int num)
        {
            string result;
            if (NCDLib.StringFormat == 0)
            {
                result = num + " ";
            }
            else
            {
                result = string.Format("0x{0:X2} ", num);
            }
            return result;
        }

        /// <summary>
        /// Frames data as 170, length, payload, checksum. The checksum is (170 + length + sum of
        /// payload) % 256. For payload {254, 33} that is 170 + 2 + 254 + 33 = 459, and 459 % 256 =
        /// 203, so the bytes sent are 170 2 254 33 203. The length byte counts only the payload, so
        /// data must not exceed 255 bytes or the ToByte conversion below fails.
        /// </summary>
        public static bool WriteBytesAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI, params byte[] data)
        {
            NCDLib.LastSendString = "";
            // Discards pending input first, so the next read sees only the reply to this packet
            // and not leftovers from an earlier exchange.
            ncdObj.Purge();
            if (UsingAPI)
            {
                // In framed mode the write pace is set to zero so the whole frame goes out at
                // once.
                ncdObj.SetTcpWritePace(0);
                ArrayList arrayList = new ArrayList();
                arrayList.Add(170);
                NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(170);
                arrayList.Add(data.Length);
                NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(data.Length);
                arrayList.AddRange(data);
                // The sum starts from 170 plus the length, so the header bytes are part of the
                // checksum, not only the payload.
                int num = checked(170 + data.Length);
                int first = 0;
                int num2 = checked(data.Length - 1);
                for (int num3 = first; num3 <= num2; num3 = checked(num3 + 1))
                {
                    num = checked(num + data[num3]);
                    NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(data[num3]);
                }
                // Only the low byte of the running sum is kept. Overflow past 255 is expected
                // here, not an error.
                num %= 256;
                arrayList.Add(num);
                NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(num);
                byte[] array = new byte[checked(arrayList.Count - 1 + 1)];
                int start = 0;
                int num5 = checked(arrayList.Count - 1);
                for (int num4 = start; num4 <= num5; num4 = checked(num4 + 1))
                {
                    array[num4] = Conversions.ToByte(arrayList[num4]);
                }
                ncdObj.WriteBytes(array);
                ncdObj.Flush();
            }
            else
            {
                ncdObj.WriteBytes(data);
                ncdObj.Flush();
                byte[] array = data;
                for (int i = 0; i < array.Length; i = checked(i + 1))
                {
                    byte b = array[i];
                    NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(b);
                }
            }
            return true;
        }

        /// <summary>
        /// Reads one reply. In framed mode the reply must start with 170, its length byte must
        /// equal bytesCount, and its checksum must match. The method returns null on any mismatch
        /// or when a read returns -1, and the caller has to check for null. The header, length and
        /// checksum failures purge the input. A timeout partway through the payload returns null
        /// without purging.
        /// </summary>
        public static byte[] ReadBytesAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI, int bytesCount)
        {
            NCDLib.LastRecString = "";
            // Gives the controller time to answer before the first read. Shortening this can make
            // the header read return -1 and the call fail.
            ncdObj.Sleep(200);
            byte[] result;
            ArrayList arrayList = new ArrayList();
            if (UsingAPI)
            {
                int num = ncdObj.ReadByte();
                if (num != 170)
                {
                    ncdObj.Purge();
                    result = null;
                    return result;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(170);
                int num2 = ncdObj.ReadByte();
                // The expected length is fixed by the caller. A reply of any other size is
                // rejected even if its checksum would be valid.
                if (num2 != bytesCount)
                {
                    ncdObj.Purge();
                    result = null;
                    return result;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num2);
                int num3 = checked(170 + num2);
                int first = 0;
                int num4 = checked(bytesCount - 1);
                for (int i = first; i <= num4; i = checked(i + 1))
                {
                    int num5 = ncdObj.ReadByte();
                    if (num5 == -1)
                    {
                        result = null;
                        return result;
                    }
                    arrayList.Add(num5);
                    num3 = checked(num3 + num5);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num5);
                }
                int num6 = ncdObj.ReadByte();
                // A timeout (-1) and a wrong checksum are treated alike: both purge and return
                // null.
                if (num6 == -1 | num6 != num3 % 256)
                {
                    ncdObj.Purge();
                    result = null;
                    return result;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num6);
            }
            else
            {
                int first = 0;
                int num7 = checked(bytesCount - 1);
                for (int i = first; i <= num7; i = checked(i + 1))
                {
                    int num8 = ncdObj.ReadByte();
                    if (num8 == -1)
                    {
                        result = null;
                        return result;
                    }
                    arrayList.Add(num8);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num8);
                }
            }
            // The result always holds exactly bytesCount bytes taken from the list, in the order
            // they were received.
            byte[] array = new byte[checked(bytesCount - 1 + 1)];
            int start = 0;
            int num9 = checked(bytesCount - 1);
            for (int i = start; i <= num9; i = checked(i + 1))
            {
                array[i] = Conversions.ToByte(arrayList[i]);
            }
            result = array;
            return result;
        }

        /// <summary>
        /// Reads a framed reply whose length comes from the packet itself. Element 0 of the result
        /// holds that length and elements 1..length hold the payload.
        /// </summary>
        public static byte[] ReadUnknownNumberOfBytesAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI)
        {
            NCDLib.LastRecString = "";
            int num = 0;
            int num2 = 0;
            ArrayList arrayList = new ArrayList();
            if (UsingAPI)
            {
                num2 = ncdObj.ReadByte();
                if (num2 != 170)
                {
                    ncdObj.Purge();
                    byte[] result = null;
                    return result;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(170);
                num2 = ncdObj.ReadByte();
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num2);
                int num3 = checked(170 + num2);
                // Placeholder at index 0, so list indices line up with the result array, where
                // index 0 is overwritten with the length.
                arrayList.Add(0);
                int first = 1;
                int num4 = num2;
                for (int i = first; i <= num4; i = checked(i + 1))
                {
                    int b = ncdObj.ReadByte();
                    arrayList.Add(b);
                    num3 = checked(num3 + b);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(b);
                }
                int num5 = ncdObj.ReadByte();
                if (num5 == -1 | num5 != num3 % 256)
                {
                    ncdObj.Purge();
                    byte[] result = null;
                    return result;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num5);
            }
            else
            {
                // Unframed mode reads at most 256 bytes and stops at the first -1.
                int num6 = 0;
                do
                {
                    int num7 = ncdObj.ReadByte();
                    if (num7 == -1)
                    {
                        num = checked(num6 + 1);
                        break;
                    }
                    arrayList.Add(num7);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(num7);
                    num6 = checked(num6 + 1);
                }
                while (num6 <= 255);
            }
            // The result size is always num2 + 1. num2 is only set in the framed branch.
            byte[] array = new byte[checked(num2 + 1)];
            array[0] = checked((byte)num2);
            int start = 1;
            int num8 = num2;
            for (int i = start; i <= num8; i = checked(i + 1))
            {
                array[i] = Conversions.ToByte(arrayList[i]);
            }
            return array;
        }

        /// <summary>
        /// Returns the single payload byte, or -1 when the framed read fails. Callers can tell
        /// failure apart because valid bytes are 0..255.
        /// </summary>
        public static int ReadByteAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI)
        {
            byte[] array = NCDLib.ReadBytesAPI(ref ncdObj, UsingAPI, 1);
            int result;
            if (array == null)
            {
                result = -1;
            }
            else
            {
                result = (int)array[0];
            }
            return result;
        }

        /// <summary>
        /// Writes Bytes to controller memory starting at Start, sent as 254 56 hi lo data... in a
        /// framed packet. Returns the one-byte reply array, or null after showing a message box.
        /// </summary>
        public static object StoreExtendedEEPROMonCPU(ref NCD.NCDComponent ncdObj, int Start, params byte[] Bytes)
        {
            // Splits Start into high and low bytes. For example, 0x1234 gives 18 and 52. Bits
            // above 16 are dropped by the masks.
            int num = checked((int)System.Math.Round((Start & 65280) / 256.0));
            int num2 = Start & 255;
            byte[] bytesOut = new byte[checked(Bytes.Length + 3 + 1)];
            bytesOut[0] = 254;
            bytesOut[1] = 56;
            bytesOut[2] = checked((byte)num);
            bytesOut[3] = checked((byte)num2);
            Array.Copy(Bytes, 0, bytesOut, 4, Bytes.Length);
            NCDLib.WriteBytesAPI(ref ncdObj, true, bytesOut);
            byte[] response = NCDLib.ReadBytesAPI(ref ncdObj, true, 1);
            object result = null;
            if (response != null)
            {
                result = response;
            }
            else
            {
                Interaction.MsgBox("Firmware Update Required for Fusion Controller: Unable to store extended data (NCDLib.StoreExtendedEEPROMonCPU", MsgBoxStyle.OkOnly, null);
            }
            return result;
        }

        /// <summary>
        /// Requests Length bytes from address Start with 254 55 hi lo len. Length must be 0..255,
        /// or the checked byte conversion throws. Returns null when the reply fails validation.
        /// </summary>
        public static byte[] ReadExtendedEEPROMonCPU(ref NCD.NCDComponent ncdObj, int Start, int Length)
        {
            const int len = 5;
            int num = checked((int)System.Math.Round((Start & 65280) / 256.0));
            int num2 = Start & 255;
            byte[] bytesOut = new byte[len];
            bytesOut[0] = 254;
            bytesOut[1] = 55;
            bytesOut[2] = checked((byte)num);
            bytesOut[3] = checked((byte)num2);
            bytesOut[4] = checked((byte)Length);
            NCDLib.WriteBytesAPI(ref ncdObj, true, bytesOut);
            byte[] result = NCDLib.ReadBytesAPI(ref ncdObj, true, Length);
            return result;
        }

        public object Junk()
        {
            return null;
        }

        public class Wireless
        {
            public class S3B_API
            {
                /// <summary>
                /// Builds a radio transmit frame: 126, length hi, length lo, type 16, frame id 0,
                /// address, 255 254, two zero bytes, then TXData, then the checksum.
                /// </summary>
                public static void Send(ref NCD.NCDComponent _ncd, Array Address, Array TXData)
                {
                    ArrayList arrayList = new ArrayList();
                    // The 14 counts type 1 + frame id 1 + address 8 + 255/254 2 + two zeros 2. It
                    // is correct only when Address holds 8 bytes.
                    int length = checked(TXData.Length + 14);
                    byte b = checked((byte)(length >> 8));
                    byte b2 = checked((byte)(length & 255));
                    arrayList.Add(126);
                    arrayList.Add(b);
                    arrayList.Add(b2);
                    arrayList.Add(16);
                    arrayList.Add(0);
                    arrayList.AddRange(Address);
                    arrayList.Add(255);
                    arrayList.Add(254);
                    arrayList.Add(0);
                    arrayList.Add(0);
                    arrayList.AddRange(TXData);
                    // The checksum covers everything after the length bytes, starting at index 3.
                    // It is 255 minus the low byte of that sum. For a sum of 300, 300 % 256 = 44,
                    // giving 211.
                    int num = 0;
                    int first = 3;
                    int num2 = checked(arrayList.Count - 1);
                    for (int i = first; i <= num2; i = checked(i + 1))
                    {
                        num = Conversions.ToInteger(Operators.AddObject(num, arrayList[i]));
                    }
                    num = checked(255 - num % 256);
                    arrayList.Add(num);
                    byte[] data = new byte[checked(arrayList.Count - 1 + 1)];
                    int start = 0;
                    int num4 = checked(arrayList.Count - 1);
                    for (int i = start; i <= num4; i = checked(i + 1))
                    {
                        data[i] = Conversions.ToByte(arrayList[i]);
                    }
                    // Sent with no pause between bytes.
                    NCDLib.WriteBytes(ref _ncd, 0, data);
                }

                /// <summary>
                /// Parses one receive frame, type 144. Valid stays false if the start byte, the
                /// type, or any read fails. Callers must test Valid before using Addr or Data.
                /// </summary>
                public static ZigBeeData Receive(ref NCD.NCDComponent _ncd)
                {
                    ZigBeeData zigBeeData = new ZigBeeData();
                    zigBeeData.Valid = false;
                    int num = _ncd.ReadByte();
                    if (num != 126)
                    {
                        return zigBeeData;
                    }
                    int num2 = _ncd.ReadByte();
                    int num3 = _ncd.ReadByte();
                    if (num2 == -1 | num3 == -1)
                    {
                        return zigBeeData;
                    }
                    // The two length bytes are big-endian. For example, 0 and 20 give 20.
                    int num4 = checked(num2 * 256 + num3);
                    int num5 = _ncd.ReadByte();
                    if (num5 != 144)
                    {
                        return zigBeeData;
                    }
                    ArrayList arrayList = new ArrayList();
                    int num6 = 1;
                    do
                    {
                        int num7 = _ncd.ReadByte();
                        if (num7 != -1)
                        {
                            arrayList.Add(num7);
                        }
                        else
                        {
                            return zigBeeData;
                        }
                        num6 = checked(num6 + 1);
                    }
                    while (num6 <= 8);
                    // Two bytes after the 8-byte address are read and discarded.
                    int num8 = _ncd.ReadByte();
                    if (num8 == -1)
                    {
                        return zigBeeData;
                    }
                    num8 = _ncd.ReadByte();
                    if (num8 == -1)
                    {
                        return zigBeeData;
                    }
                    // One more header byte is consumed. It is not stored.
                    int num9 = _ncd.ReadByte();
                    if (num9 == -1)
                    {
                        return zigBeeData;
                    }
                    ArrayList arrayList2 = new ArrayList();
                    int first = 1;
                    // The data length is the frame length minus 12, which is type 1 + address 8 +
                    // the two discarded bytes 2 + the one header byte 1. A frame length of 20
                    // leaves 8 data bytes.
                    int num11 = checked(num4 - 12);
                    for (int i = first; i <= num11; i = checked(i + 1))
                    {
                        int num10 = _ncd.ReadByte();
                        if (num10 != -1)
                        {
                            arrayList2.Add(num10);
                        }
                        else
                        {
                            return zigBeeData;
                        }
                    }
                    // Consumes the trailing checksum byte so the next frame starts aligned. Only a
                    // -1 here marks the frame invalid.
                    int num12 = _ncd.ReadByte();
                    if (num12 == -1)
                    {
                        return zigBeeData;
                    }
                    byte[] array = new byte[8];
                    int num13 = 0;
                    do
                    {
                        array[num13] = Conversions.ToByte(arrayList[num13]);
                        num13 = checked(num13 + 1);
                    }
                    while (num13 <= 7);
                    byte[] array2 = new byte[checked(arrayList2.Count - 1 + 1)];
                    int start = 0;
                    int num15 = checked(arrayList2.Count - 1);
                    for (int i = start; i <= num15; i = checked(i + 1))
                    {
                        array2[i] = Conversions.ToByte(arrayList2[i]);
                    }
                    zigBeeData.Addr = array;
                    zigBeeData.Data = array2;
                    zigBeeData.Valid = true;
                    return zigBeeData;
                }

                public class ZigBeeData
                {
                    public Array Addr;
                    public Array Data;
                    public bool Valid;
                }
            }
        }

        public class Safe
        {
            /// <summary>
            /// Compares versions as large * 256 + small. Required 2.10 is 522 and current 3.0 is
            /// 768, so the check passes. This works as long as small stays below 256. Returns a
            /// boxed bool, and shows a message only when DialogBox is set and the check fails.
            /// </summary>
            public static object FusionFirmwareVersionCheck(int RequiredFirmwareVersionLarge, int RequiredFirmwareVersionSmall, int CurrentFirmwareVersionLarge, int CurrentFirmwareVersionSmall, bool DialogBox)
            {
                checked
                {
                    object result = false;
                    int num = RequiredFirmwareVersionLarge * 256 + RequiredFirmwareVersionSmall;
                    int num2 = CurrentFirmwareVersionLarge * 256 + CurrentFirmwareVersionSmall;
                    if (num2 >= num)
                    {
                        result = true;
                        return result;
                    }
                    if (DialogBox)
                    {
                        Interaction.MsgBox(string.Concat(new string[]
                        {
                            "Fusion Firmware Version 4.",
                            Conversion.Str(RequiredFirmwareVersionLarge),
                            ".",
                            Conversion.Str(RequiredFirmwareVersionSmall),
                            " or Later is Required to Set Counter Events, Please Contact Contoso Support to Arrange for a Firmware Upgrade.  Your Fusion Controller is Using Firmware Version 4.",
                            Conversion.Str(CurrentFirmwareVersionLarge),
                            ".",
                            Conversion.Str(CurrentFirmwareVersionSmall),
                            "."
                        }), MsgBoxStyle.OkOnly, null);
                    }
                    return result;
                }
            }

            /// <summary>
            /// Clamps to 0..255 and returns the result as a boxed int.
            /// </summary>
            public static object Limit_8BIT(int Value)
            {
                if (Value > 255)
                {
                    Value = 255;
                }
                if (Value < 0)
                {
                    Value = 0;
                }
                return Value;
            }

            public static object Limit_10BIT(int Value)
            {
                if (Value > 1023)
                {
                    Value = 1023;
                }
                if (Value < 0)
                {
                    Value = 0;
                }
                return Value;
            }

            public static object Limit_12BIT(int Value)
            {
                if (Value > 4095)
                {
                    Value = 4095;
                }
                if (Value < 0)
                {
                    Value = 0;
                }
                return Value;
            }

            public static object Limit_16BIT(int Value)
            {
                if (Value > 65535)
                {
                    Value = 65535;
                }
                if (Value < 0)
                {
                    Value = 0;
                }
                return Value;
            }

            /// <summary>
            /// The lower limit is applied last, so when LowerLimit &gt; UpperLimit the result is
            /// always LowerLimit.
            /// </summary>
            public static object Limit_Value(int Value, int LowerLimit, int UpperLimit)
            {
                if (Value > UpperLimit)
                {
                    Value = UpperLimit;
                }
                if (Value < LowerLimit)
                {
                    Value = LowerLimit;
                }
                return Value;
            }
        }

        public class Fusion
        {
            public const int CON_BlockCount = 64;
            public const int CON_AllConfiguration = 0;
            public const int CON_DeviceConfiguration = 1;
            public const int CON_ProxrRelayMap = 2;
            public const int CON_Taralist = 3;
            public const int CON_ReactorStandard = 4;
            public const int CON_ReactorTLEE = 5;
            public const int CON_RemoteAccess = 6;
            public const int MAX_DATA_SIZE = 33024;

            /// <summary>
            /// Sends 16 values as block _BlockID using command 0 4 LSB MSB, the values, and a
            /// checksum, inside a framed packet. F must have at least 16 elements. Values outside
            /// 0..255 are clamped in place, so the caller's array is modified.
            /// </summary>
            public static void SaveTLEEBlock(ref NCD.NCDComponent _ncd, int _BlockID, Array F)
            {
                int num = 0;
                int num2 = 0;
                do
                {
                    if (Operators.ConditionalCompareObjectLess(NewLateBinding.LateIndexGet(F, new object[] { num2 }, null), 0, false))
                    {
                        NewLateBinding.LateIndexSet(F, new object[] { num2, 0 }, null);
                    }
                    if (Operators.ConditionalCompareObjectGreater(NewLateBinding.LateIndexGet(F, new object[] { num2 }, null), 255, false))
                    {
                        NewLateBinding.LateIndexSet(F, new object[] { num2, 255 }, null);
                    }
                    num2 = checked(num2 + 1);
                }
                while (num2 <= 15);
                num = 0;
                int num3 = 0;
                do
                {
                    num = Conversions.ToInteger(Operators.AddObject(num, NewLateBinding.LateIndexGet(F, new object[] { num3 }, null)));
                    num3 = checked(num3 + 1);
                }
                while (num3 <= 15);
                // The block checksum is the low byte of the sum of the 16 clamped values. It is
                // separate from the frame checksum added by WriteBytesAPI.
                num &= 255;
                byte[] bytesOut = new byte[]
                {
                    0,
                    4,
                    NCDLib.Math.GetLSB(checked((ushort)_BlockID)),
                    NCDLib.Math.GetMSB(checked((ushort)_BlockID)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 0 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 1 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 2 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 3 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 4 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 5 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 6 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 7 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 8 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 9 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 10 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 11 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 12 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 13 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 14 }, null)),
                    Conversions.ToByte(NewLateBinding.LateIndexGet(F, new object[] { 15 }, null)),
                    checked((byte)num)
                };
                NCDLib.WriteBytesAPI(ref _ncd, true, bytesOut);
            }

            /// <summary>
            /// Reads block _BlockID as 16 values plus a checksum. On a failed read or a checksum
            /// mismatch it returns a 17-byte array whose first 16 entries are 255, so callers
            /// always get an array.
            /// </summary>
            public static object LoadTLEEBlock(ref NCD.NCDComponent _ncd, int _BlockID)
            {
                int num = 0;
                NCDLib.WriteBytesAPI(ref _ncd, true, new byte[]
                {
                    0,
                    3,
                    NCDLib.Math.GetLSB(checked((ushort)_BlockID)),
                    NCDLib.Math.GetMSB(checked((ushort)_BlockID))
                });
                Array array = NCDLib.ReadBytesAPI(ref _ncd, true, 17);
                if (array != null)
                {
                    int num2 = 0;
                    do
                    {
                        num = Conversions.ToInteger(Operators.AddObject(num, NewLateBinding.LateIndexGet(array, new object[] { num2 }, null)));
                        num2 = checked(num2 + 1);
                    }
                    while (num2 <= 15);
                    // The checksum matches the one written by SaveTLEEBlock: the sum of bytes
                    // 0..15 & 255, compared with byte 16.
                    num &= 255;
                    if (Operators.ConditionalCompareObjectEqual(num, NewLateBinding.LateIndexGet(array, new object[] { 16 }, null), false))
                    {
                        return array;
                    }
                }
                if (array == null)
                {
                    array = new byte[17];
                }
                int num3 = 0;
                do
                {
                    // Only indices 0..15 are set to 255. Index 16 keeps the received checksum, or
                    // 0 when the read failed.
                    NewLateBinding.LateIndexSet(array, new object[] { num3, 255 }, null);
                    num3 = checked(num3 + 1);
                }
                while (num3 <= 15);
                return array;
            }
        }

        public partial class ReactorV2
        {
            public static int InterpreterListSize = 10;

            /// <summary>
            /// Converts a raw reading into display text, chosen by the name of the conversion
            /// method. An unrecognised name, or any exception, returns the int 0 instead of a
            /// string, so callers should not cast the result straight to string.
            /// </summary>
            public static object Translate(string Method, int Dat, bool LongDescription)
            {
                object result;
                try
                {
                    string text = Method;
                    if (Operators.CompareString(text, "8-Bit Analog Voltage", false) == 0)
                    {
                        int num = 5;
                        int num2 = Dat;
                        // Scales 5 V over 256 steps. For example, Dat 128 gives 2.50 V. The 10-,
                        // 12- and 16-bit branches divide by 1024, 4096 and 65536 instead.
                        double num3 = num / 256.0 * num2;
                        string value;
                        if (!LongDescription)
                        {
                            value = string.Format("{0:f2} V", num3);
                        }
                        else
                        {
                            value = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", num3);
                        }
                        result = value;
                    }
                    else if (Operators.CompareString(text, "10-Bit Analog Voltage", false) == 0)
                    {
                        int num4 = 5;
                        int num5 = Dat;
                        double num6 = num4 / 1024.0 * num5;
                        string value2;
                        if (!LongDescription)
                        {
                            value2 = string.Format("{0:f2} V", num6);
                        }
                        else
                        {
                            value2 = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", num6);
                        }
                        result = value2;
                    }
                    else if (Operators.CompareString(text, "12-Bit Analog Voltage", false) == 0)
                    {
                        int num7 = 5;
                        int num8 = Dat;
                        double num9 = num7 / 4096.0 * num8;
                        string value3;
                        if (!LongDescription)
                        {
                            value3 = string.Format("{0:f2} V", num9);
                        }
                        else
                        {
                            value3 = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", num9);
                        }
                        result = value3;
                    }
                    else if (Operators.CompareString(text, "16-Bit Analog Voltage", false) == 0)
                    {
                        int num10 = 5;
                        int num11 = Dat;
                        double num12 = num10 / 65536.0 * num11;
                        string value4;
                        if (!LongDescription)
                        {
                            value4 = string.Format("{0:f2} V", num12);
                        }
                        else
                        {
                            value4 = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", num12);
                        }
                        result = value4;
                    }
                    else if (Operators.CompareString(text, "Distance in Inches", false) == 0)
                    {
                        int num13 = Dat;
                        // Each count is a quarter inch. Dat 48 gives 12.00 In.
                        double num14 = 0.25 * num13;
                        string value5;
                        if (!LongDescription)
                        {
                            value5 = string.Format("{0:f2} In", num14);
                        }
                        else
                        {
                            value5 = string.Format("{0:f2} Inches", num14);
                        }
                        result = value5;
                    }
                    else if (Operators.CompareString(text, "Distance in Feet", false) == 0)
                    {
                        int num15 = Dat;

                        // Converts quarter inches to feet. Dat 48 gives 1.00 Ft.
                        double num16 = 0.25 * num15 / 12.0;
                        string value6;
                        if (!LongDescription)
                        {
                            value6 = string.Format("{0:f2} Ft", num16);
                        }
                        else
                        {
                            value6 = string.Format("{0:f2} Feet", num16);
                        }
                        result = value6;
                    }
                    else if (Operators.CompareString(text, "Distance in Centimeters", false) == 0)
                    {
                        int num17 = Dat;

                        // Dat 48 gives 12 in × 2.54 = 30.48 cm.
                        double num18 = 0.25 * num17 * 2.54;
                        string value7;
                        if (!LongDescription)
                        {
                            value7 = string.Format("{0:f2} cm", num18);
                        }
                        else
                        {
                            value7 = string.Format("{0:f2} Centimeters", num18);
                        }
                        result = value7;
                    }
                    else if (Operators.CompareString(text, "Distance in Meters", false) == 0)
                    {
                        int num19 = Dat;
                        double num20 = 0.25 * num19 * 2.54 / 100.0;
                        string value8;
                        if (!LongDescription)
                        {
                            value8 = string.Format("{0:f2} M", num20);
                        }
                        else
                        {
                            value8 = string.Format("{0:f2} Meters", num20);
                        }
                        result = value8;
                    }
                    else if (Operators.CompareString(text, "Current in Amps/ma ACS712ELCTR-05B 185mv per Amp", false) == 0)
                    {
                        double num21 = 0.185;
                        // 0.01953125 is 5 / 256 volts per count, and dividing by 0.185 V per amp
                        // gives amps. Dat 37 gives 0.7227 V / 0.185 ≈ 3.91 A.
                        double num22 = 0.01953125;
                        int num23 = Dat;
                        double num24 = num23 * num22 / num21;
                        string value9;
                        if (!LongDescription)
                        {
                            value9 = string.Format("{0:f2} A", num24);
                        }
                        else
                        {
                            value9 = string.Format("{0:f2} Amps.  Amperage Values are Approximate.", num24);
                        }
                        result = value9;
                    }
                    else
                    {
                        result = 0;
                    }
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                    result = 0;
                }
                return result;
            }

            /// <summary>
            /// InterpreterListSize is the highest index, not the count, so the array holds 11
            /// names. The names must match the strings Translate compares against exactly.
            /// </summary>
            public static object InterpreterList()
            {
                string[] list = new string[checked(InterpreterListSize + 1)];
                list[0] = "8-Bit Analog Voltage";
                list[1] = "10-Bit Analog Voltage";
                list[2] = "12-Bit Analog Voltage";
                list[3] = "16-Bit Analog Voltage";
                list[4] = "Distance in Inches";
                list[5] = "Distance in Feet";
                list[6] = "Distance in Centimeters";
                list[7] = "Distance in Meters";
                list[8] = "Temperature in Celsius";
                list[9] = "Temperature in Fahrenheit";
                list[10] = "Current in Amps/ma ACS712ELCTR-05B 185mv per Amp";
                return list;
            }
        }
    }
}
