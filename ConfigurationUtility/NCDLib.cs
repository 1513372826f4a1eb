/*
 * Builds, sends and parses byte packets over an NCD.NCDComponent connection, and keeps a readable
 * text copy of the last bytes sent and received. WriteBytesAPI and ReadBytesAPI are the core pair.
 * With UsingAPI true they wrap or unwrap a frame made of header 170, a length byte, the payload
 * and an 8-bit sum checksum, and the EEPROM and Fusion block helpers call them in write-then-read
 * order. The send and receive display strings are static, so every call on any connection
 * overwrites them, and SetStringFormat picks decimal or hex for both. Wireless.S3B_API builds and
 * parses a separate frame that starts with 126, Safe clamps values and compares firmware versions,
 * and ReactorV2 turns raw readings into text with units.
 */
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
        /// Text of the bytes sent by the most recent WriteBytesAPI call, built piece by piece with
        /// GetShowString and reset to empty at the start of each call.
        /// </summary>
        private static string LastSendString;
        /// <summary>
        /// Text of received bytes, reset by ReadBytesAPI and ReadUnknownNumberOfBytesAPI; after a
        /// failed read it holds only the bytes seen before the failure.
        /// </summary>
        private static string LastRecString;
        /// <summary>
        /// 0 selects decimal and any other value selects two-digit hex. GetShowString reads it each
        /// time a byte is appended, so a change affects only text built afterwards.
        /// </summary>
        private static int StringFormat = 0;

        /// <summary>
        /// Writes one byte at a time with Thread.Sleep(sleep) after every byte, including the last.
        /// It leaves LastSendString untouched and sends no frame of its own.
        /// </summary>
        public static void WriteBytes(ref NCD.NCDComponent ncdObj, int sleep, params byte[] data)
        {
            for (int i = 0; i < data.Length; i++)
            {
                ncdObj.WriteByte(data[i]);
                Thread.Sleep(sleep);
            }
        }

        public static void SetStringFormat(int format)
        {
            NCDLib.StringFormat = format;
        }

        public static string GetLastTransmitString()
        {
            return NCDLib.LastSendString;
        }

        public static string GetLastReceivingString()
        {
            return NCDLib.LastRecString;
        }

        /// <summary>
        /// Each piece ends with a space, so a built string reads like "170 2 254 33 203 " in
        /// decimal or "0xAA 0x02 0xFE 0x21 0xCB " in hex, with a trailing space.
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
        /// Returns true on both paths, so callers learn of a bad exchange only from the read that
        /// follows. Purge runs before either path writes anything.
        /// </summary>
        public static bool WriteBytesAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI, params byte[] data)
        {
            NCDLib.LastSendString = "";
            ncdObj.Purge();
            if (UsingAPI)
            {
                // The write pace is set to 0 only on the framed path; the unframed path leaves it
                // as it was.
                ncdObj.SetTcpWritePace(0);
                ArrayList frame = new ArrayList();
                // Frame layout is 170, payload length, payload, checksum. Example: data {254, 33}
                // gives 170, 2, 254, 33 and checksum (170+2+254+33) % 256 = 459 % 256 = 203.
                frame.Add(170);
                NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(170);
                // The length must fit in one byte: with more than 255 payload bytes,
                // Conversions.ToByte throws an OverflowException when the packet is built below.
                frame.Add(data.Length);
                NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(data.Length);
                frame.AddRange(data);
                int checksum = checked(170 + data.Length);
                for (int i = 0; i < data.Length; i++)
                {
                    checksum = checked(checksum + data[i]);
                    NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(data[i]);
                }
                // Keeps only the low 8 bits of the sum, the same rule the read methods use to
                // check a reply.
                checksum %= 256;
                frame.Add(checksum);
                NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(checksum);
                // The ArrayList mixes boxed ints and bytes, so each element is converted back to a
                // byte to form one contiguous write.
                byte[] packet = new byte[frame.Count];
                for (int i = 0; i < frame.Count; i++)
                {
                    packet[i] = Conversions.ToByte(frame[i]);
                }
                ncdObj.WriteBytes(packet);
                ncdObj.Flush();
            }
            else
            {
                // Unframed: data goes out unchanged, and the display string lists just those
                // bytes.
                ncdObj.WriteBytes(data);
                ncdObj.Flush();
                foreach (byte dataByte in data)
                {
                    NCDLib.LastSendString = NCDLib.LastSendString + NCDLib.GetShowString(dataByte);
                }
            }
            return true;
        }

        /// <summary>
        /// Returns exactly bytesCount payload bytes or null. With UsingAPI the reply must start
        /// with 170, carry a length equal to bytesCount and end with a matching sum checksum; any
        /// mismatch purges the input and returns null. A -1 from ReadByte also returns null, but
        /// without a purge, on both paths.
        /// </summary>
        public static byte[] ReadBytesAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI, int bytesCount)
        {
            NCDLib.LastRecString = "";
            ncdObj.Sleep(200);
            ArrayList payload = new ArrayList();
            if (UsingAPI)
            {
                int header = ncdObj.ReadByte();
                if (header != 170)
                {
                    ncdObj.Purge();
                    return null;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(170);
                int length = ncdObj.ReadByte();
                // The length must match exactly: a reply with more or fewer bytes than the caller
                // expects is discarded rather than partly returned.
                if (length != bytesCount)
                {
                    ncdObj.Purge();
                    return null;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(length);
                // Example for a one-byte reply 170, 1, 5, 176: the sum is 170+1+5 = 176 and 176 %
                // 256 = 176, so the reply is accepted and {5} is returned.
                int checksum = checked(170 + length);
                for (int i = 0; i < bytesCount; i++)
                {
                    int dataByte = ncdObj.ReadByte();
                    if (dataByte == -1)
                    {
                        return null;
                    }
                    payload.Add(dataByte);
                    checksum = checked(checksum + dataByte);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(dataByte);
                }
                int receivedChecksum = ncdObj.ReadByte();
                // The non-short-circuit Or evaluates both tests; a -1 would fail the comparison
                // anyway, since checksum % 256 is never negative here.
                if (receivedChecksum == -1 | receivedChecksum != checksum % 256)
                {
                    ncdObj.Purge();
                    return null;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(receivedChecksum);
            }
            else
            {
                for (int i = 0; i < bytesCount; i++)
                {
                    int dataByte = ncdObj.ReadByte();
                    if (dataByte == -1)
                    {
                        return null;
                    }
                    payload.Add(dataByte);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(dataByte);
                }
            }
            // payload has exactly bytesCount entries at this point, because every shorter outcome
            // returned null above.
            byte[] reply = new byte[bytesCount];
            for (int i = 0; i < bytesCount; i++)
            {
                reply[i] = Conversions.ToByte(payload[i]);
            }
            return reply;
        }

        /// <summary>
        /// Reads a reply whose length the caller does not know. The result holds the count in
        /// element 0 and the payload in elements 1..count, e.g. frame 170, 3, 10, 20, 30, 233
        /// returns {3, 10, 20, 30}. With UsingAPI, a wrong header or checksum purges and returns
        /// null. Unlike ReadBytesAPI, no Sleep comes before the first read.
        /// </summary>
        public static byte[] ReadUnknownNumberOfBytesAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI)
        {
            NCDLib.LastRecString = "";
            int length = 0;
            ArrayList payload = new ArrayList();
            if (UsingAPI)
            {
                int header = ncdObj.ReadByte();
                if (header != 170)
                {
                    ncdObj.Purge();
                    return null;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(170);
                // The length byte is taken as sent and not compared with any expected size.
                length = ncdObj.ReadByte();
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(length);
                int checksum = checked(170 + length);
                // The placeholder at index 0 lines payload indices up with reply indices, so
                // element i of payload becomes element i of the reply.
                payload.Add(0);
                for (int i = 1; i <= length; i++)
                {
                    int dataByte = ncdObj.ReadByte();
                    payload.Add(dataByte);
                    checksum = checked(checksum + dataByte);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(dataByte);
                }
                int receivedChecksum = ncdObj.ReadByte();
                if (receivedChecksum == -1 | receivedChecksum != checksum % 256)
                {
                    ncdObj.Purge();
                    return null;
                }
                NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(receivedChecksum);
            }
            else
            {
                // Reads until ReadByte returns -1 or 256 bytes have been taken; count starts at 0
                // and the loop continues while it is at most 255. These bytes reach only
                // LastRecString.
                int count = 0;
                do
                {
                    int dataByte = ncdObj.ReadByte();
                    if (dataByte == -1)
                    {
                        break;
                    }
                    payload.Add(dataByte);
                    NCDLib.LastRecString = NCDLib.LastRecString + NCDLib.GetShowString(dataByte);
                    count = checked(count + 1);
                }
                while (count <= 255);
            }
            // The result size is always length + 1. length is only set in the framed branch.
            byte[] reply = new byte[checked(length + 1)];
            reply[0] = checked((byte)length);
            for (int i = 1; i <= length; i++)
            {
                reply[i] = Conversions.ToByte(payload[i]);
            }
            return reply;
        }

        /// <summary>
        /// Wraps ReadBytesAPI for a single byte and returns -1 on any failure, so callers can tell
        /// a failure apart from a valid byte value 0..255.
        /// </summary>
        public static int ReadByteAPI(ref NCD.NCDComponent ncdObj, bool UsingAPI)
        {
            byte[] reply = NCDLib.ReadBytesAPI(ref ncdObj, UsingAPI, 1);
            int result;
            if (reply == null)
            {
                result = -1;
            }
            else
            {
                result = reply[0];
            }
            return result;
        }

        /// <summary>
        /// Splits Start into two address bytes, sends 254, 56, high, low and then the data bytes as
        /// one framed write, and expects a framed one-byte reply. On success it returns that
        /// one-element byte array as object; otherwise it shows a message box and returns null.
        /// </summary>
        public static object StoreExtendedEEPROMonCPU(ref NCD.NCDComponent ncdObj, int Start, params byte[] Bytes)
        {
            // Example: Start 4660 gives high (4660 & 65280) / 256 = 4608 / 256 = 18 and low 4660 &
            // 255 = 52. The division is exact, so Round only converts the result to int.
            int high = checked((int)System.Math.Round((Start & 65280) / 256.0));
            int low = Start & 255;
            // The buffer holds four leading bytes plus the data, written here as Length + 3 + 1.
            byte[] bytesOut = new byte[checked(Bytes.Length + 3 + 1)];
            bytesOut[0] = 254;
            bytesOut[1] = 56;
            bytesOut[2] = checked((byte)high);
            bytesOut[3] = checked((byte)low);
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
        /// Sends the same address split with command byte 55 and Length as a fifth byte, then reads
        /// a framed reply of exactly Length bytes, returning null on any failure. Length must be
        /// 0..255, or the checked cast throws an OverflowException.
        /// </summary>
        public static byte[] ReadExtendedEEPROMonCPU(ref NCD.NCDComponent ncdObj, int Start, int Length)
        {
            const int len = 5;
            int high = checked((int)System.Math.Round((Start & 65280) / 256.0));
            int low = Start & 255;
            byte[] bytesOut = new byte[len];
            bytesOut[0] = 254;
            bytesOut[1] = 55;
            bytesOut[2] = checked((byte)high);
            bytesOut[3] = checked((byte)low);
            bytesOut[4] = checked((byte)Length);
            NCDLib.WriteBytesAPI(ref ncdObj, true, bytesOut);
            return NCDLib.ReadBytesAPI(ref ncdObj, true, Length);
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
                /// Builds a frame of 126, length high, length low, 16, 0, the Address bytes, 255,
                /// 254, 0, 0, then TXData and a checksum, and writes it with no pause between
                /// bytes. The length field is TXData.Length + 14, which equals the byte count from
                /// index 3 onward when Address holds 8 elements.
                /// </summary>
                public static void Send(ref NCD.NCDComponent _ncd, Array Address, Array TXData)
                {
                    ArrayList frame = new ArrayList();
                    int length = checked(TXData.Length + 14);
                    // The checked byte casts throw an OverflowException if TXData.Length + 14
                    // exceeds 65535.
                    byte high = checked((byte)(length >> 8));
                    byte low = checked((byte)(length & 255));
                    frame.Add(126);
                    frame.Add(high);
                    frame.Add(low);
                    frame.Add(16);
                    frame.Add(0);
                    frame.AddRange(Address);
                    frame.Add(255);
                    frame.Add(254);
                    frame.Add(0);
                    frame.Add(0);
                    frame.AddRange(TXData);
                    // The checksum is the sum of every byte from index 3 on, after the two length
                    // bytes, and then 255 minus its low 8 bits. Example: an all-zero Address and
                    // TXData {1} sum to 16+255+254+1 = 526; 526 % 256 = 14, so the checksum is 255
                    // - 14 = 241.
                    int checksum = 0;
                    for (int i = 3; i < frame.Count; i++)
                    {
                        // AddObject is needed because the frame elements are boxed values of mixed
                        // types taken from Address and TXData.
                        checksum = Conversions.ToInteger(Operators.AddObject(checksum, frame[i]));
                    }
                    checksum = checked(255 - checksum % 256);
                    frame.Add(checksum);
                    byte[] data = new byte[frame.Count];
                    for (int i = 0; i < frame.Count; i++)
                    {
                        data[i] = Conversions.ToByte(frame[i]);
                    }
                    NCDLib.WriteBytes(ref _ncd, 0, data);
                }

                /// <summary>
                /// Reads one frame that starts with 126 and has type byte 144. It returns a
                /// ZigBeeData with Valid false, and Addr and Data null, if either check fails or
                /// any ReadByte returns -1. Nothing is purged on failure: the bytes read so far are
                /// simply consumed.
                /// </summary>
                public static ZigBeeData Receive(ref NCD.NCDComponent _ncd)
                {
                    ZigBeeData zigBeeData = new ZigBeeData();
                    zigBeeData.Valid = false;
                    int startByte = _ncd.ReadByte();
                    if (startByte != 126)
                    {
                        return zigBeeData;
                    }
                    int lengthHigh = _ncd.ReadByte();
                    int lengthLow = _ncd.ReadByte();
                    if (lengthHigh == -1 | lengthLow == -1)
                    {
                        return zigBeeData;
                    }
                    int length = checked(lengthHigh * 256 + lengthLow);
                    int frameType = _ncd.ReadByte();
                    if (frameType != 144)
                    {
                        return zigBeeData;
                    }
                    ArrayList address = new ArrayList();
                    int addressCount = 1;
                    // Reads exactly 8 address bytes, with addressCount running from 1 to 8.
                    do
                    {
                        int addressByte = _ncd.ReadByte();
                        if (addressByte != -1)
                        {
                            address.Add(addressByte);
                        }
                        else
                        {
                            return zigBeeData;
                        }
                        addressCount = checked(addressCount + 1);
                    }
                    while (addressCount <= 8);
                    // Two bytes after the address are read and dropped; only their arrival is
                    // checked.
                    int skipped = _ncd.ReadByte();
                    if (skipped == -1)
                    {
                        return zigBeeData;
                    }
                    skipped = _ncd.ReadByte();
                    if (skipped == -1)
                    {
                        return zigBeeData;
                    }
                    // A third byte after the address is read and discarded in the same way.
                    int headerByte = _ncd.ReadByte();
                    if (headerByte == -1)
                    {
                        return zigBeeData;
                    }
                    ArrayList payload = new ArrayList();
                    // The length counts the type byte, the 8 address bytes and the 3 dropped
                    // bytes, so 12 is removed to get the data size; e.g. a length of 15 gives 3
                    // data bytes. A length below 13 yields an empty Data.
                    int dataLength = checked(length - 12);
                    for (int i = 1; i <= dataLength; i++)
                    {
                        int dataByte = _ncd.ReadByte();
                        if (dataByte != -1)
                        {
                            payload.Add(dataByte);
                        }
                        else
                        {
                            return zigBeeData;
                        }
                    }
                    // The trailing checksum byte is consumed so the frame is fully read; its value
                    // plays no part in Valid.
                    int checksum = _ncd.ReadByte();
                    if (checksum == -1)
                    {
                        return zigBeeData;
                    }
                    byte[] addr = new byte[8];
                    int addrIndex = 0;
                    do
                    {
                        addr[addrIndex] = Conversions.ToByte(address[addrIndex]);
                        addrIndex = checked(addrIndex + 1);
                    }
                    while (addrIndex <= 7);
                    byte[] data = new byte[payload.Count];
                    for (int i = 0; i < payload.Count; i++)
                    {
                        data[i] = Conversions.ToByte(payload[i]);
                    }
                    zigBeeData.Addr = addr;
                    zigBeeData.Data = data;
                    zigBeeData.Valid = true;
                    return zigBeeData;
                }

                /// <summary>
                /// Result of Receive: Addr holds 8 bytes and Data the payload only when Valid is
                /// true.
                /// </summary>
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
            /// Compares versions as large * 256 + small, so 1.5 (261) meets a requirement of 1.4
            /// (260) but not the reverse. Returns boxed true or false, and with DialogBox set a
            /// failure shows both versions. Conversion.Str puts a leading space before non-negative
            /// numbers, so the text reads like "4. 1. 5". Overflow in the checked block throws.
            /// </summary>
            public static object FusionFirmwareVersionCheck(int RequiredFirmwareVersionLarge, int RequiredFirmwareVersionSmall, int CurrentFirmwareVersionLarge, int CurrentFirmwareVersionSmall, bool DialogBox)
            {
                checked
                {
                    object result = false;
                    int required = RequiredFirmwareVersionLarge * 256 + RequiredFirmwareVersionSmall;
                    int current = CurrentFirmwareVersionLarge * 256 + CurrentFirmwareVersionSmall;
                    if (current >= required)
                    {
                        return true;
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
            /// Clamps to 0..255 and returns the value boxed as object; e.g. 300 gives 255 and -4
            /// gives 0.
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

            /// <summary>
            /// Same clamp for the range 0..1023.
            /// </summary>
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

            /// <summary>
            /// Same clamp for the range 0..4095.
            /// </summary>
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

            /// <summary>
            /// Same clamp for the range 0..65535.
            /// </summary>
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
            /// The upper limit is applied before the lower one, so if LowerLimit exceeds UpperLimit
            /// the result is always LowerLimit; e.g. Value 5 with limits 10 and 3 first becomes 3,
            /// then 10.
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
            /// Clamps F[0..15] to 0..255 in place through late binding, so the caller's array
            /// changes too. It then sends 0, 4, GetLSB and GetMSB of the block ID, the 16 values
            /// and the low 8 bits of their sum as one framed write. F needs at least 16 elements,
            /// and any extra ones are ignored. A _BlockID outside 0..65535 makes the checked ushort
            /// cast throw.
            /// </summary>
            public static void SaveTLEEBlock(ref NCD.NCDComponent _ncd, int _BlockID, Array F)
            {
                int clampIndex = 0;
                do
                {
                    if (Operators.ConditionalCompareObjectLess(NewLateBinding.LateIndexGet(F, new object[] { clampIndex }, null), 0, false))
                    {
                        NewLateBinding.LateIndexSet(F, new object[] { clampIndex, 0 }, null);
                    }
                    if (Operators.ConditionalCompareObjectGreater(NewLateBinding.LateIndexGet(F, new object[] { clampIndex }, null), 255, false))
                    {
                        NewLateBinding.LateIndexSet(F, new object[] { clampIndex, 255 }, null);
                    }
                    clampIndex = checked(clampIndex + 1);
                }
                while (clampIndex <= 15);
                // Example: sixteen values of 20 sum to 320, and 320 & 255 = 64 is sent as the
                // final byte.
                int checksum = 0;
                int sumIndex = 0;
                do
                {
                    checksum = Conversions.ToInteger(Operators.AddObject(checksum, NewLateBinding.LateIndexGet(F, new object[] { sumIndex }, null)));
                    sumIndex = checked(sumIndex + 1);
                }
                while (sumIndex <= 15);
                checksum &= 255;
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
                    checked((byte)checksum)
                };
                NCDLib.WriteBytesAPI(ref _ncd, true, bytesOut);
            }

            /// <summary>
            /// Sends 0, 3 and the block ID bytes, then reads a framed 17-byte reply of 16 data
            /// bytes plus their 8-bit sum. A reply whose sum matches is returned as is. Otherwise
            /// it returns a 17-byte array whose first 16 elements are 255; element 16 keeps the
            /// received byte, or is 0 when nothing was read.
            /// </summary>
            public static object LoadTLEEBlock(ref NCD.NCDComponent _ncd, int _BlockID)
            {
                int checksum = 0;
                NCDLib.WriteBytesAPI(ref _ncd, true, new byte[]
                {
                    0,
                    3,
                    NCDLib.Math.GetLSB(checked((ushort)_BlockID)),
                    NCDLib.Math.GetMSB(checked((ushort)_BlockID))
                });
                Array block = NCDLib.ReadBytesAPI(ref _ncd, true, 17);
                if (block != null)
                {
                    int sumIndex = 0;
                    do
                    {
                        checksum = Conversions.ToInteger(Operators.AddObject(checksum, NewLateBinding.LateIndexGet(block, new object[] { sumIndex }, null)));
                        sumIndex = checked(sumIndex + 1);
                    }
                    while (sumIndex <= 15);
                    checksum &= 255;
                    if (Operators.ConditionalCompareObjectEqual(checksum, NewLateBinding.LateIndexGet(block, new object[] { 16 }, null), false))
                    {
                        return block;
                    }
                }
                if (block == null)
                {
                    block = new byte[17];
                }
                int fillIndex = 0;
                do
                {
                    NewLateBinding.LateIndexSet(block, new object[] { fillIndex, 255 }, null);
                    fillIndex = checked(fillIndex + 1);
                }
                while (fillIndex <= 15);
                return block;
            }
        }

        public partial class ReactorV2
        {
            /// <summary>
            /// InterpreterList builds InterpreterListSize + 1 entries, so 10 yields indices 0..10.
            /// </summary>
            public static int InterpreterListSize = 10;

            /// <summary>
            /// Matches Method by exact, case-sensitive comparison and formats Dat to two decimals,
            /// in short or long form depending on LongDescription. An unmatched name returns the
            /// integer 0 rather than a string, and any exception also gives 0.
            /// </summary>
            public static object Translate(string Method, int Dat, bool LongDescription)
            {
                object result;
                try
                {
                    if (Operators.CompareString(Method, "8-Bit Analog Voltage", false) == 0)
                    {
                        int referenceVolts = 5;
                        // Each count is 5 / 256 volts, so Dat 128 gives 2.50 V; the 10-, 12- and
                        // 16-bit branches divide by 1024, 4096 and 65536 instead.
                        double volts = referenceVolts / 256.0 * Dat;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} V", volts);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", volts);
                        }
                    }
                    else if (Operators.CompareString(Method, "10-Bit Analog Voltage", false) == 0)
                    {
                        int referenceVolts = 5;
                        double volts = referenceVolts / 1024.0 * Dat;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} V", volts);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", volts);
                        }
                    }
                    else if (Operators.CompareString(Method, "12-Bit Analog Voltage", false) == 0)
                    {
                        int referenceVolts = 5;
                        double volts = referenceVolts / 4096.0 * Dat;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} V", volts);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", volts);
                        }
                    }
                    else if (Operators.CompareString(Method, "16-Bit Analog Voltage", false) == 0)
                    {
                        int referenceVolts = 5;
                        double volts = referenceVolts / 65536.0 * Dat;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} V", volts);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", volts);
                        }
                    }
                    else if (Operators.CompareString(Method, "Distance in Inches", false) == 0)
                    {
                        // Each count is a quarter inch: Dat 48 gives 12.00 In, and the following
                        // branches turn the same reading into 1.00 Ft, 30.48 cm and 0.30 M.
                        double inches = 0.25 * Dat;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} In", inches);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Inches", inches);
                        }
                    }
                    else if (Operators.CompareString(Method, "Distance in Feet", false) == 0)
                    {
                        double feet = 0.25 * Dat / 12.0;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} Ft", feet);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Feet", feet);
                        }
                    }
                    else if (Operators.CompareString(Method, "Distance in Centimeters", false) == 0)
                    {
                        double centimeters = 0.25 * Dat * 2.54;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} cm", centimeters);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Centimeters", centimeters);
                        }
                    }
                    else if (Operators.CompareString(Method, "Distance in Meters", false) == 0)
                    {
                        double meters = 0.25 * Dat * 2.54 / 100.0;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} M", meters);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Meters", meters);
                        }
                    }
                    else if (Operators.CompareString(Method, "Current in Amps/ma ACS712ELCTR-05B 185mv per Amp", false) == 0)
                    {
                        double voltsPerAmp = 0.185;
                        double voltsPerCount = 0.01953125;
                        // Converts counts to volts, then volts to amps: Dat 100 gives 100 ×
                        // 0.01953125 = 1.953125 V, which divided by 0.185 is about 10.56 A.
                        double amps = Dat * voltsPerCount / voltsPerAmp;
                        if (!LongDescription)
                        {
                            result = string.Format("{0:f2} A", amps);
                        }
                        else
                        {
                            result = string.Format("{0:f2} Amps.  Amperage Values are Approximate.", amps);
                        }
                    }
                    else
                    {
                        result = 0;
                    }
                }
                catch (Exception ex)
                {
                    // The error state is set and cleared at once, so a failure leaves no trace
                    // beyond the 0 result.
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                    result = 0;
                }
                return result;
            }

            /// <summary>
            /// Returns the names as a string array typed as object, in the form Translate compares
            /// against. A name with no branch in Translate, such as the two temperature entries,
            /// translates to 0.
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
