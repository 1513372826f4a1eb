// Stand-in for the controller board: the link. It listens on 127.0.0.1, serves one connection at
// a time, splits the input into framed packets (170, len, payload, checksum) and raw ones (a raw
// command ends with a short pause in the input), and answers in the framing it was asked in.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace Controller
{
    public class BoardServer
    {
        public const int RawPause = 20;

        public readonly Board Board;
        private readonly TcpListener listener;
        private readonly Thread thread;
        private NetworkStream stream;
        private readonly object sendLock = new object();

        public BoardServer(Board board, int port)
        {
            Board = board;
            Board.Output = Send;
            listener = new TcpListener(IPAddress.Loopback, port);
            thread = new Thread(Serve) { IsBackground = true };
        }

        public int Port
        {
            get { return ((IPEndPoint)listener.LocalEndpoint).Port; }
        }

        public void Start()
        {
            listener.Start();
            thread.Start();
        }

        public void Wait()
        {
            thread.Join();
        }

        public void Stop()
        {
            listener.Stop();
            try { stream?.Close(); } catch (IOException) { }
        }

        /// <summary>Sends bytes the board gives out on its own (timer events, radio frames).</summary>
        public void Send(byte[] data)
        {
            lock (sendLock)
            {
                try { stream?.Write(data, 0, data.Length); } catch (IOException) { } catch (ObjectDisposedException) { }
            }
        }

        private void Serve()
        {
            while (true)
            {
                TcpClient client;
                try { client = listener.AcceptTcpClient(); }
                catch (SocketException) { return; }
                catch (ObjectDisposedException) { return; }
                catch (InvalidOperationException) { return; }
                using (client)
                {
                    client.NoDelay = true;
                    stream = client.GetStream();
                    try { Talk(client.Client); }
                    catch (IOException) { }
                    catch (SocketException) { }
                    catch (ObjectDisposedException) { }
                    stream = null;
                }
            }
        }

        private int Next(Socket socket, int timeout)
        {
            if (!socket.Poll(timeout * 1000, SelectMode.SelectRead)) return -2;
            return stream.ReadByte();
        }

        private void Talk(Socket socket)
        {
            while (true)
            {
                int first = Next(socket, -1);
                if (first < 0) return;
                if (first == 170)
                {
                    int len = Next(socket, 500);
                    if (len < 0) continue;
                    var payload = new byte[len];
                    int sum = 170 + len, i = 0;
                    for (; i < len; i++)
                    {
                        int b = Next(socket, 500);
                        if (b < 0) break;
                        payload[i] = (byte)b;
                        sum += b;
                    }
                    if (i < len || Next(socket, 500) != (sum & 255) || !Board.Api) continue;
                    byte[] reply = Board.Execute(payload);
                    if (reply != null) Send(Frame(reply));
                }
                else if (first == 126)
                {
                    byte[] reply = Board.Radio(() => Next(socket, 500));
                    if (reply != null) Send(reply);
                }
                else
                {
                    var raw = new List<byte> { (byte)first };
                    int b;
                    while ((b = Next(socket, RawPause)) >= 0) raw.Add((byte)b);
                    if (b == -1) return;
                    // A framed packet sent right behind a raw command ends the raw command.
                    int split = raw.FindIndex(1, v => v == 170);
                    while (split > 0 && !IsFrame(raw, split)) split = raw.FindIndex(split + 1, v => v == 170);
                    byte[] reply = Board.Execute(raw.GetRange(0, split > 0 ? split : raw.Count).ToArray());
                    if (reply != null) Send(reply);
                    if (split > 0 && Board.Api && (reply = Board.Execute(raw.GetRange(split + 2, raw[split + 1]).ToArray())) != null) Send(Frame(reply));
                }
            }
        }

        /// <summary>Whether the bytes from start to the end are one framed packet.</summary>
        private static bool IsFrame(List<byte> raw, int start)
        {
            if (start + 2 >= raw.Count || start + raw[start + 1] + 3 != raw.Count) return false;
            int sum = 0;
            for (int i = start; i < raw.Count - 1; i++) sum += raw[i];
            return (byte)sum == raw[raw.Count - 1];
        }

        public static byte[] Frame(byte[] payload)
        {
            var frame = new byte[payload.Length + 3];
            frame[0] = 170;
            frame[1] = (byte)payload.Length;
            int sum = 170 + payload.Length;
            for (int i = 0; i < payload.Length; i++)
            {
                frame[i + 2] = payload[i];
                sum += payload[i];
            }
            frame[frame.Length - 1] = (byte)sum;
            return frame;
        }
    }
}
