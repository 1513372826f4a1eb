// Stand-in for the controller board, which isn't here: a console program that answers on
// 127.0.0.1 as one board whose identity and memory come from a profile file.
//   mono Controller.exe profiles/fusion.txt [port]     (port 2101 by default)
using System;

namespace Controller
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            if (args.Length < 1)
            {
                Console.Error.WriteLine("usage: Controller.exe PROFILE [PORT]");
                return 2;
            }
            int port = args.Length > 1 ? int.Parse(args[1]) : 2101;
            var server = new BoardServer(Board.Load(args[0]), port);
            server.Start();
            Console.WriteLine("Controller stand-in listening on 127.0.0.1:" + server.Port);
            server.Wait();
            return 0;
        }
    }
}
