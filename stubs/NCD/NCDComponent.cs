// Stand-in for the maker's communication component NCD.NCDComponent, which can't be had here.
// It carries only the members the program calls: bytes to and from the controller over a serial
// port (System.IO.Ports.SerialPort) or TCP (TcpClient), and the last connection settings in a
// small file of the user's. A pseudo-terminal, whose modem lines Mono's SerialPort cannot set,
// is used through the C library's open, poll, read and write instead.
using System;
using System.ComponentModel;
using System.IO;
using System.IO.Ports;
using System.Net.Sockets;
using System.Runtime.InteropServices;
using System.Threading;

namespace NCD
{
    public class NCDComponent : Component
    {
        private SerialPort serial;
        private int terminal = -1;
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
            get { return UsingComPort ? terminal >= 0 || serial != null && serial.IsOpen : tcp != null && tcp.Connected; }
        }

        public bool OpenPort()
        {
            ClosePort();
            try
            {
                if (UsingComPort)
                {
                    serial = new SerialPort(PortName, BaudRate);
                    try
                    {
                        serial.Open();
                    }
                    catch (IOException) when (File.Exists(PortName))
                    {
                        serial = null;
                        terminal = open(PortName, 2 | 256);
                        if (terminal < 0) return false;
                    }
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
            if (terminal >= 0) close(terminal);
            terminal = -1;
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
                if (terminal >= 0)
                {
                    var poll = new PollFd { fd = terminal, events = 1 };
                    var b = new byte[1];
                    return Poll(ref poll, 1, Math.Max(1, ReadTimeOut)) > 0 && read(terminal, b, 1) == 1 ? b[0] : -1;
                }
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
                if (terminal >= 0)
                {
                    write(terminal, data, data.Length);
                }
                else if (serial != null)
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
                if (terminal >= 0)
                {
                    tcflush(terminal, 0);
                }
                else if (serial != null)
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

        [StructLayout(LayoutKind.Sequential)]
        private struct PollFd
        {
            public int fd;
            public short events;
            public short revents;
        }

        [DllImport("libc", SetLastError = true)] private static extern int open(string path, int flags);
        [DllImport("libc")] private static extern int close(int fd);
        [DllImport("libc")] private static extern int read(int fd, byte[] buffer, int count);
        [DllImport("libc")] private static extern int write(int fd, byte[] buffer, int count);
        [DllImport("libc")] private static extern int tcflush(int fd, int queue);
        [DllImport("libc", EntryPoint = "poll")] private static extern int Poll(ref PollFd fds, uint count, int timeout);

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
