// Stand-in for the maker's communication component NCD.NCDComponent, which can't be had here.
// It carries only the members the program calls: bytes to and from the controller over a serial
// port (System.IO.Ports.SerialPort) or TCP (TcpClient), and the last connection settings in a
// small file of the user's.
using System;
using System.ComponentModel;
using System.IO;
using System.IO.Ports;
using System.Net.Sockets;
using System.Threading;

namespace NCD
{
    public class NCDComponent : Component
    {
        private SerialPort serial;
        private TcpClient tcp;
        private NetworkStream stream;
        private int writePace;

        public bool UsingComPort { get; set; } = true;
        public string PortName { get; set; } = "COM1";
        public int BaudRate { get; set; } = 115200;
        public string IPAddress { get; set; } = "127.0.0.1";
        public int Port { get; set; } = 2101;
        public int ReadTimeOut { get; set; } = 100;
        public bool IsTwoWay { get; set; } = true;
        public R8xProTests R8xPro { get; }

        /// <summary>Where LoadLastSetting and SaveLastSetting keep the connection.</summary>
        public static string SettingsFile = Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "NCD", "LastSetting.txt");

        public NCDComponent()
        {
            R8xPro = new R8xProTests(this);
        }

        public NCDComponent(IContainer container) : this()
        {
            container?.Add(this);
        }

        public bool IsOpen
        {
            get { return UsingComPort ? serial != null && serial.IsOpen : tcp != null && tcp.Connected; }
        }

        public bool OpenPort()
        {
            ClosePort();
            try
            {
                if (UsingComPort)
                {
                    serial = new SerialPort(PortName, BaudRate);
                    serial.Open();
                }
                else
                {
                    tcp = new TcpClient();
                    tcp.Connect(IPAddress, Port);
                    tcp.NoDelay = true;
                    stream = tcp.GetStream();
                }
                return true;
            }
            catch (Exception)
            {
                ClosePort();
                return false;
            }
        }

        public void ClosePort()
        {
            try { serial?.Close(); } catch (Exception) { }
            try { tcp?.Close(); } catch (Exception) { }
            serial = null;
            tcp = null;
            stream = null;
        }

        /// <summary>The next byte from the device, or -1 when none came within ReadTimeOut ms.</summary>
        public int ReadByte()
        {
            try
            {
                if (serial != null)
                {
                    serial.ReadTimeout = Math.Max(1, ReadTimeOut);
                    return serial.ReadByte();
                }
                if (stream != null)
                {
                    stream.ReadTimeout = Math.Max(1, ReadTimeOut);
                    return stream.ReadByte();
                }
            }
            catch (Exception) { }
            return -1;
        }

        public void WriteByte(byte data)
        {
            WriteBytes(new[] { data });
        }

        public void WriteBytes(params byte[] data)
        {
            try
            {
                if (serial != null)
                {
                    serial.Write(data, 0, data.Length);
                }
                else if (stream != null)
                {
                    if (writePace <= 0)
                    {
                        stream.Write(data, 0, data.Length);
                        return;
                    }
                    foreach (byte b in data)
                    {
                        stream.WriteByte(b);
                        Thread.Sleep(writePace);
                    }
                }
            }
            catch (Exception) { }
        }

        public void Flush()
        {
            try { stream?.Flush(); } catch (Exception) { }
        }

        /// <summary>Drops whatever input is pending.</summary>
        public void Purge()
        {
            try
            {
                if (serial != null)
                {
                    serial.DiscardInBuffer();
                }
                else if (stream != null)
                {
                    byte[] buffer = new byte[256];
                    while (stream.DataAvailable)
                    {
                        stream.Read(buffer, 0, buffer.Length);
                    }
                }
            }
            catch (Exception) { }
        }

        public void Sleep(int milliseconds)
        {
            Thread.Sleep(milliseconds);
        }

        /// <summary>Pause in milliseconds between the bytes written over TCP.</summary>
        public void SetTcpWritePace(int milliseconds)
        {
            writePace = milliseconds;
        }

        public void LoadLastSetting()
        {
            try
            {
                string[] lines = File.ReadAllLines(SettingsFile);
                UsingComPort = bool.Parse(lines[0]);
                PortName = lines[1];
                BaudRate = int.Parse(lines[2]);
                IPAddress = lines[3];
                Port = int.Parse(lines[4]);
            }
            catch (Exception) { }
        }

        public void SaveLastSetting()
        {
            Directory.CreateDirectory(Path.GetDirectoryName(SettingsFile));
            File.WriteAllLines(SettingsFile, new[] { UsingComPort.ToString(), PortName, BaudRate.ToString(), IPAddress, Port.ToString() });
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                ClosePort();
            }
            base.Dispose(disposing);
        }

        public class R8xProTests
        {
            private readonly NCDComponent owner;

            internal R8xProTests(NCDComponent owner)
            {
                this.owner = owner;
            }

            /// <summary>Whether the device answers the status request 254, 33.</summary>
            public bool Test2Ways
            {
                get
                {
                    owner.Purge();
                    owner.WriteBytes(254, 33);
                    return owner.ReadByte() != -1;
                }
            }
        }
    }
}
