// Stand-in for the stock-quote service (a host) behind the quote addresses of the program's
// Module_Stock_Functions, served by OnlineService under the base address of the Env row
// StockQuoteURL (the program puts each address's path after it):
//
//   d/quotes.csv?s=<symbols>&f=<tags>    one CSV line a symbol, the fields the tags ask for
//                                        (snlmopp2 for a quote, sl1d1t1c1ohgv for the intraday one)
//   quote/<symbol>/history               the history page; it sets the cookie B
//   v7/finance/download/<symbol>?a=&b=&c=&d=&e=&f=
//                                        Date,Open,High,Low,Close of each trading day from the start
//                                        (a month from 0, b day, c year) to the end (d, e, f alike),
//                                        oldest first; without the cookie B it answers 401
//
// Prices are computed from seed/quotes.txt, one symbol a line: symbol;name;date close;date close...
// A trading day's close lies on the line between the seeded closes around it (the first or last
// one before or after them), moved by a small daily swing; its open is the day before's close.
// A symbol not in the seed is answered with N/A fields (quotes) or 404 (history).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;

namespace OnlineService
{
    public sealed class QuoteService
    {
        static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        readonly Dictionary<string, string> names = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        readonly Dictionary<string, SortedList<DateTime, double>> closes = new Dictionary<string, SortedList<DateTime, double>>(StringComparer.OrdinalIgnoreCase);
        readonly HashSet<string> cookies = new HashSet<string>();

        public void LoadSeed(string folder)
        {
            string file = Path.Combine(folder, "quotes.txt");
            if (!File.Exists(file)) return;
            foreach (string line in File.ReadAllLines(file))
            {
                if (line.Trim() == "" || line.StartsWith("#")) continue;
                string[] f = line.Split(';');
                names[f[0]] = f[1];
                var series = closes[f[0]] = new SortedList<DateTime, double>();
                foreach (string point in f.Skip(2))
                {
                    string[] p = point.Trim().Split(' ');
                    series[DateTime.ParseExact(p[0], "yyyy-MM-dd", Inv)] = double.Parse(p[1], Inv);
                }
            }
        }

        // Answers a quote route and returns true, or returns false when the path is not one.
        public bool Handle(HttpListenerRequest req, HttpListenerResponse response)
        {
            string path = Uri.UnescapeDataString(req.Url.AbsolutePath);
            string[] parts = path.Split(new[] { '/' }, StringSplitOptions.RemoveEmptyEntries);
            int n = parts.Length;
            if (path.EndsWith("/d/quotes.csv", StringComparison.OrdinalIgnoreCase))
            {
                string[] symbols = (req.QueryString["s"] ?? "").Split(new[] { ',', '+', ' ' }, StringSplitOptions.RemoveEmptyEntries);
                string tags = req.QueryString["f"] ?? "";
                Program.Reply(response, 200, Encoding.UTF8.GetBytes(string.Join("\n", symbols.Select(s => QuoteLine(s, tags)))));
            }
            else if (n >= 3 && Eq(parts[n - 3], "quote") && Eq(parts[n - 1], "history"))
            {
                string token = Guid.NewGuid().ToString("N").Substring(0, 13);
                lock (cookies) cookies.Add(token);
                response.AppendHeader("Set-Cookie", "B=" + token + "; path=/");
                Program.Reply(response, 200, Encoding.UTF8.GetBytes("<html><body>" + WebUtility.HtmlEncode(parts[n - 2]) + " historical prices</body></html>"));
            }
            else if (n >= 4 && Eq(parts[n - 4], "v7") && Eq(parts[n - 3], "finance") && Eq(parts[n - 2], "download"))
            {
                Cookie b = req.Cookies["B"];
                bool known;
                lock (cookies) known = b != null && cookies.Contains(b.Value);
                if (!known) Program.Reply(response, 401, Encoding.UTF8.GetBytes("Unauthorized"));
                else if (!closes.ContainsKey(parts[n - 1])) Program.Reply(response, 404, Encoding.UTF8.GetBytes("Not Found"));
                else Program.Reply(response, 200, Encoding.UTF8.GetBytes(History(parts[n - 1], req.QueryString)));
            }
            else return false;
            Console.WriteLine(req.HttpMethod + " " + path + " -> " + response.StatusCode);
            return true;
        }

        string QuoteLine(string symbol, string tags)
        {
            var fields = new List<string>();
            bool known = closes.ContainsKey(symbol);
            DateTime day = LastTradingDay();
            double price = Close(symbol, day), prev = Close(symbol, PreviousTradingDay(day));
            string time = day == DateTime.Today ? "4:00pm" : day.ToString("MMM d", Inv);
            // A tag is a letter with an optional digit: s, n, l, l1, m, o, p, p2, d1, t1, c1, h, g, v.
            for (int i = 0; i < tags.Length; i++)
            {
                string tag = tags.Substring(i, 1);
                if (i + 1 < tags.Length && char.IsDigit(tags[i + 1])) tag += tags[++i];
                if (tag == "s") { fields.Add(Q(symbol)); continue; }
                if (!known) { fields.Add(tag == "l" ? Q("N/A - <b>N/A</b>") : tag == "m" ? Q("N/A - N/A") : tag == "n" || tag == "p2" || tag == "d1" || tag == "t1" ? Q("N/A") : "N/A"); continue; }
                switch (tag)
                {
                    case "n": fields.Add(Q(names[symbol])); break;
                    case "l": fields.Add(Q(time + " - <b>" + F(price) + "</b>")); break;
                    case "l1": fields.Add(F(price)); break;
                    case "m": fields.Add(Q(F(Low(symbol, day)) + " - " + F(High(symbol, day)))); break;
                    case "o": case "p": fields.Add(F(prev)); break;
                    case "p2": fields.Add(Q((price >= prev ? "+" : "") + ((price - prev) / prev * 100).ToString("0.00", Inv) + "%")); break;
                    case "c1": fields.Add((price >= prev ? "+" : "") + F(price - prev)); break;
                    case "d1": fields.Add(Q(day.ToString("M/d/yyyy", Inv))); break;
                    case "t1": fields.Add(Q("4:00pm")); break;
                    case "h": fields.Add(F(High(symbol, day))); break;
                    case "g": fields.Add(F(Low(symbol, day))); break;
                    default: fields.Add("N/A"); break;
                }
            }
            return string.Join(",", fields);
        }

        string History(string symbol, System.Collections.Specialized.NameValueCollection q)
        {
            DateTime last = LastTradingDay();
            DateTime from = Day(q["a"], q["b"], q["c"]) ?? closes[symbol].Keys[0];
            DateTime to = Day(q["d"], q["e"], q["f"]) ?? last;
            if (to > last) to = last;
            var sb = new StringBuilder("Date,Open,High,Low,Close");
            for (DateTime d = from.Date; d <= to; d = d.AddDays(1))
            {
                if (Weekend(d)) continue;
                double close = Close(symbol, d), open = Close(symbol, PreviousTradingDay(d));
                sb.Append("\n" + d.ToString("yyyy-MM-dd", Inv) + "," + F(open) + "," + F(High(symbol, d)) + "," + F(Low(symbol, d)) + "," + F(close));
            }
            return sb.ToString();
        }

        // A day given as month from 0, day and year; null when any part is missing.
        static DateTime? Day(string month, string day, string year)
        {
            int m, d, y;
            if (!int.TryParse(month, out m) || !int.TryParse(day, out d) || !int.TryParse(year, out y)) return null;
            return new DateTime(y, 1, 1).AddMonths(m).AddDays(d - 1);
        }

        double Close(string symbol, DateTime day)
        {
            SortedList<DateTime, double> s;
            if (!closes.TryGetValue(symbol, out s)) return 0;
            int after = 0;
            while (after < s.Count && s.Keys[after] < day) after++;
            double line = after == 0 ? s.Values[0] : after == s.Count ? s.Values[s.Count - 1]
                : s.Values[after - 1] + (s.Values[after] - s.Values[after - 1]) * (day - s.Keys[after - 1]).TotalDays / (s.Keys[after] - s.Keys[after - 1]).TotalDays;
            // the daily swing: up to 2% either way, in a cycle of its own for each symbol
            double swing = 0.02 * Math.Sin(day.Ticks / TimeSpan.TicksPerDay * 0.7 + symbol.Sum(c => c));
            return Math.Round(line * (1 + swing), 2);
        }

        double High(string symbol, DateTime day) { return Math.Round(Math.Max(Close(symbol, day), Close(symbol, PreviousTradingDay(day))) * 1.005, 2); }
        double Low(string symbol, DateTime day) { return Math.Round(Math.Min(Close(symbol, day), Close(symbol, PreviousTradingDay(day))) * 0.995, 2); }

        static DateTime LastTradingDay() { return PreviousTradingDay(DateTime.Today.AddDays(1)); }

        static DateTime PreviousTradingDay(DateTime d)
        {
            do d = d.AddDays(-1); while (Weekend(d));
            return d;
        }

        static bool Weekend(DateTime d) { return d.DayOfWeek == DayOfWeek.Saturday || d.DayOfWeek == DayOfWeek.Sunday; }

        static bool Eq(string a, string b) { return string.Equals(a, b, StringComparison.OrdinalIgnoreCase); }
        static string Q(string s) { return "\"" + s + "\""; }
        static string F(double v) { return v.ToString("0.00", Inv); }
    }
}
