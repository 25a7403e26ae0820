// Stand-in for the game's online service, which is a host the program talks to over HTTP:
// the VA server at VAURL (the .aspx endpoints under VA/, VA/POST/ and Pan/) and the web files at
// AH2WebURL (Server.txt, AidMissLive.txt, IgnoreList.txt, metar/<ICAO>.txt, update/currVer*.txt),
// and the stock quotes at StockQuoteURL (QuoteService).
// It listens on 127.0.0.1 only, answers in the plain-text formats the program parses, and keeps
// in memory what it has been sent. Not a game server: no economy and no schedule of its own.
//
// Start:  mono OnlineService.exe <port> [wwwFolder] [seedFolder]
// (the folders default to www/ and seed/ beside the exe). Point a company at it with the Env rows
// VAURL = http://127.0.0.1:<port>/AH2/, AH2WebURL and StockQuoteURL = http://127.0.0.1:<port>/
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text;

namespace OnlineService
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            int port;
            if (args.Length < 1 || !int.TryParse(args[0], out port))
            {
                Console.Error.WriteLine("usage: OnlineService.exe <port> [wwwFolder] [seedFolder]");
                return 2;
            }
            string home = AppDomain.CurrentDomain.BaseDirectory;
            string www = Path.GetFullPath(args.Length > 1 ? args[1] : Path.Combine(home, "www"));
            string seed = args.Length > 2 ? args[2] : Path.Combine(home, "seed");

            var service = new VaService();
            service.LoadSeed(seed);
            var quotes = new QuoteService();
            quotes.LoadSeed(seed);

            var listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            Console.WriteLine("OnlineService listening on http://127.0.0.1:" + port + "/ (web files: " + www + ")");

            while (listener.IsListening)
            {
                HttpListenerContext ctx = listener.GetContext();
                try
                {
                    Handle(ctx, service, quotes, www);
                }
                catch (Exception ex)
                {
                    Console.Error.WriteLine(ex);
                    try { Reply(ctx.Response, 500, Encoding.UTF8.GetBytes(ex.Message)); } catch { }
                }
            }
            return 0;
        }

        static void Handle(HttpListenerContext ctx, VaService service, QuoteService quotes, string www)
        {
            HttpListenerRequest req = ctx.Request;
            string path = Uri.UnescapeDataString(req.Url.AbsolutePath);

            // VA server: the route is the part from "VA/" or "Pan/" on, whatever VAURL's prefix is.
            int at = IndexOfSegment(path, "/VA/");
            if (at < 0) at = IndexOfSegment(path, "/Pan/");
            if (at >= 0 && path.EndsWith(".aspx", StringComparison.OrdinalIgnoreCase))
            {
                byte[] bytes = service.FileReply(path.Substring(at + 1), req.QueryString);
                if (bytes != null)
                {
                    Console.WriteLine(req.HttpMethod + " " + path.Substring(at + 1) + " -> " + bytes.Length + " bytes");
                    Reply(ctx.Response, 200, bytes);
                    return;
                }
                string body = "";
                if (req.HasEntityBody)
                {
                    using (var reader = new StreamReader(req.InputStream, Encoding.UTF8)) body = reader.ReadToEnd();
                }
                string route = path.Substring(at + 1);
                string answer = service.Answer(route, ParseForm(body), req.QueryString);
                Console.WriteLine(req.HttpMethod + " " + route + " -> " + (answer == null ? "404" : Shorten(answer)));
                if (answer == null) Reply(ctx.Response, 404, Encoding.UTF8.GetBytes("Not Found"));
                else Reply(ctx.Response, 200, Encoding.UTF8.GetBytes(answer));
                return;
            }

            if (quotes.Handle(req, ctx.Response)) return;

            // Web files: a plain file under the web root.
            string file = Path.GetFullPath(Path.Combine(www, path.TrimStart('/')));
            bool inside = file.StartsWith(www.TrimEnd(Path.DirectorySeparatorChar) + Path.DirectorySeparatorChar, StringComparison.Ordinal);
            Console.WriteLine(req.HttpMethod + " " + path + (inside && File.Exists(file) ? "" : " -> 404"));
            if (inside && File.Exists(file)) Reply(ctx.Response, 200, File.ReadAllBytes(file));
            else Reply(ctx.Response, 404, Encoding.UTF8.GetBytes("Not Found"));
        }

        static int IndexOfSegment(string path, string segment)
        {
            return path.IndexOf(segment, StringComparison.OrdinalIgnoreCase);
        }

        // application/x-www-form-urlencoded: the program sends data1=<url-encoded ";" list>
        // (ping.aspx sends ver=<FSVer>).
        static Dictionary<string, string> ParseForm(string body)
        {
            var form = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            foreach (string pair in body.Split('&'))
            {
                if (pair == "") continue;
                int eq = pair.IndexOf('=');
                string key = WebUtility.UrlDecode(eq < 0 ? pair : pair.Substring(0, eq));
                form[key] = eq < 0 ? "" : WebUtility.UrlDecode(pair.Substring(eq + 1));
            }
            return form;
        }

        internal static void Reply(HttpListenerResponse response, int status, byte[] bytes)
        {
            response.StatusCode = status;
            response.ContentType = "text/plain; charset=utf-8";
            response.ContentLength64 = bytes.Length;
            response.OutputStream.Write(bytes, 0, bytes.Length);
            response.OutputStream.Close();
        }

        static string Shorten(string s)
        {
            return s.Length > 120 ? s.Substring(0, 120) + "..." : s;
        }
    }
}
