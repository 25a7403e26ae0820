// Stand-in for the VA server behind VAURL (the game's online service, a host): the .aspx endpoints
// the program calls, each answering in the plain-text layout the program parses (records split on
// "<BR>", or ";;;" for the commodity list; fields split on ";"; status words such as OK, TRUE,
// FALSE, ERROR - PERMISSION). Everything lives in memory, as records kept in the reply layout:
//
//   users        id;username;email;password;location;rankText;rank
//   companies    id;name;cash;founder;founderUserId;homeICAO;PIN;hiringInfo;repCargo;repTransport;
//                repOverall;minRank;salaryScheme;salaryPct;joinCode (empty: none until VAGetJoinCode
//                makes one);payoutPct;hiring (shown on the hiring board unless False)
//   pilots       (getPilotDetails) userId;name;rank;cargoFlights;paxFlights;cargoDelivered;
//                paxDelivered;lastLogin;lastFlight;admin;cash;repair;repairCosts;joinDate;uploadJobs;
//                cancelJobs;acceptUJ;canPax;buyAircraft;sellAircraft;transferAircraft;donateFunds;
//                commodUp;commodDown;companyId;payHeld (the pilot's VA holding account, not sent by
//                getPilotDetails; the pay schedule that fills it is the server's own clock, which
//                this stand-in does not run, so it holds what a seed puts there)
//   bases        ICAO;openingCost;rental;storageCapacity;companyId
//   stock        id;companyId;ICAO;commodId;quantity;condition
//   fleet        47 fields (GetFleetList): 0 id, 1 companyId, 2 description, 3 registry, 4 sim type,
//                5 variation, 6 sim title, 7 MTOW, 8 empty weight, 9 fuel capacity, 10 range,
//                11 pax, 12 capacity, 13 current capacity, 14 condition, 15 fuel, 16 fuel type,
//                17 in use, 18 booked out to user id, 20 current pilot, 21 purchase cost,
//                22 purchase date, 23 config (1 cargo, 2 pax), 24 location, 25-40 lat, lon, elev,
//                seats, speed, fuel and checks as VAAircraft sends them, 46 sim (FSX/XP/MFS)
//   cargo        id;jobId;companyId;ICAO;toICAO;quantity;cargoType;description;condition;fleetId
//                (fleetId 0: lying at ICAO)
//   jobs         (getJobList) id;companyId;cargo;cargoType;distance;from;to;fee;expiry;quantity;
//                remaining;delivered;completed;FSVer;addedBy;addedAt;status;fromCountry;fromCity;
//                toCity
//   universal    id;cargo;cargoType;distance;from;to;fromCity;toCity;fee;expiry;quantity;fromLat;
//                fromLon;toLat;toLon;status;acceptedBy;FSVer;toCountry;fromCountry
//   contract     id;cargo;cargoType;distance;from;to;fromCity;toCity;fee;expiry;quantity
//   community    id;ICAO;title;description;commodDesc;commodId;unitPrice;quantity;delivered;expiry;
//                completed;completedDate
//   deliveries   id;jobRef;handle;quantity;ICAO;processorId;cargoType;company
//   pan          id;ICAO;population;infected;delivered;size;True|False
//   radar        id;name;company;simAircraft;type;lat;lon;speed;heading;alt;cargo;route;companyId;
//                FSVer;(ticks of the last report, not sent)
//   events       id;companyId;description;utc;pilot;amount;ICAO
//   applications applyId;companyId;userId;appliedAt;status;rejectionReason;statusDate;text;
//                statusUser;ignored;;;;companyName
//   fleetdata    id;title;manufacturer;type;pax;consumption;range;cruise;Vle;Vfe;engines
//   pax          (getPax) id;companyId;createdBy;createdByName;from;to;type;economy;premium;
//                business;first;day;time;inFlight;lastFlown;lastFlownBy;service;distance;
//                durationMins;departMins;flightNo
//   chat         id;companyId;utc;user;message
//
// A VA's logo is kept as the bytes uploaded (UploadFile) and sent back as they are (GetFile, by FileReply).
//
// Any table can be seeded from <seed>/<table>.txt, one record a line in the layout above
// ('#' starts a comment line): the public boards (universal, contract, community, pan) ship with a
// few rows, because no endpoint the program calls creates them.
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Globalization;
using System.IO;
using System.Linq;

namespace OnlineService
{
    public sealed class VaService
    {
        static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
        const string BR = "<BR>";
        // Storage a new VA base starts with, in lbs (the base screen divides by it).
        const double NewBaseCapacity = 5000;
        // A radar report older than this is no longer shown.
        static readonly TimeSpan RadarShown = TimeSpan.FromMinutes(5);
        // How many of the latest chat messages a VA's chat sends at most.
        const int ChatShown = 100;

        static readonly Dictionary<string, int> Widths = new Dictionary<string, int>
        {
            { "users", 7 }, { "companies", 17 }, { "pilots", 26 }, { "bases", 5 }, { "stock", 6 },
            { "fleet", 47 }, { "cargo", 10 }, { "jobs", 20 }, { "universal", 20 }, { "contract", 11 },
            { "community", 12 }, { "deliveries", 8 }, { "pan", 7 }, { "radar", 15 }, { "events", 7 },
            { "applications", 14 }, { "fleetdata", 11 }, { "pax", 21 }, { "chat", 5 },
        };

        readonly Dictionary<string, List<string[]>> tables = new Dictionary<string, List<string[]>>();
        readonly Dictionary<string, Func<Req, string>> routes;
        readonly Dictionary<string, byte[]> logos = new Dictionary<string, byte[]>();
        readonly Random random = new Random();

        public VaService()
        {
            foreach (string name in Widths.Keys) tables[name] = new List<string[]>();
            routes = new Dictionary<string, Func<Req, string>>(StringComparer.OrdinalIgnoreCase)
            {
                // account
                { "VA/POST/CheckEmail.aspx", CheckEmail },
                { "VA/POST/AddUser.aspx", AddUser },
                { "VA/POST/CheckLoginId.aspx", CheckLoginId },
                { "VA/POST/CheckUsername.aspx", CheckUsername },
                { "VA/POST/CheckPermissions.aspx", CheckPermissions },
                { "VA/POST/CheckCompaniesForLogin.aspx", CheckCompaniesForLogin },
                { "VA/POST/CheckPIN.aspx", CheckPIN },
                { "VA/POST/AddVA.aspx", AddVA },
                { "VA/POST/CheckAdmin.aspx", CheckAdmin },
                { "VA/POST/VAJoinCode.aspx", VAJoinCode },
                { "VA/POST/ping.aspx", r => "OK" },
                // status and admin
                { "VA/getItemNums.aspx", GetItemNums },
                { "VA/POST/tick.aspx", Tick },
                { "VA/POST/VASalSet.aspx", VASalSet },
                { "VA/POST/GetFile.aspx", r => null }, // a logo that was uploaded is sent by FileReply
                { "VA/getVAHiring.aspx", GetVAHiring },
                { "VA/POST/VAApplications.aspx", VAApplications },
                { "VA/POST/VAAppJoin.aspx", VAAppJoin },
                { "VA/POST/VAApply.aspx", VAApply },
                { "VA/POST/VAAppDelete.aspx", VAAppDelete },
                { "VA/getVAInfo.aspx", GetVAInfo },
                { "VA/getVADetails.aspx", GetVADetails },
                { "VA/POST/VACashIn.aspx", VACashIn },
                { "VA/POST/VACashOut.aspx", VACashOut },
                { "VA/POST/VARemovePilot.aspx", VARemovePilot },
                { "VA/POST/CheckPay.aspx", r => Pay(r, false) },
                { "VA/POST/RetrievePay.aspx", r => Pay(r, true) },
                { "VA/POST/BaseUp.aspx", r => r.Rest(0) }, // the developer's encoding check: the data1 it sent
                { "VA/getPilotDetails.aspx", GetPilotDetails },
                { "VA/getPilotList.aspx", GetPilotList },
                { "VA/POST/VAPilotSet.aspx", VAPilotSet },
                { "VA/GetEventRelative.aspx", GetEventRelative },
                { "VA/POST/EventUp.aspx", EventUp },
                // bases, fleet, storage
                { "VA/GetBaseList.aspx", GetBaseList },
                { "VA/GetFleetList.aspx", GetFleetList },
                { "VA/getFleetCargo.aspx", GetFleetCargo },
                { "VA/POST/VASellFleet.aspx", VASellFleet },
                { "VA/POST/AircraftLocation.aspx", AircraftLocation },
                { "VA/POST/VAAddFleet.aspx", VAAddFleet },
                { "VA/POST/VABookOut.aspx", VABookOut },
                { "VA/POST/BookIn.aspx", BookIn },
                { "VA/POST/VABookInOverride.aspx", VABookInOverride },
                { "VA/getCommodList.aspx", GetCommodList },
                { "VA/POST/BaseCommodDown.aspx", BaseCommodDown },
                { "VA/getFreeStorage.aspx", GetFreeStorage },
                { "VA/POST/VAAddBaseStorage.aspx", VAAddBaseStorage },
                { "VA/POST/VACashOutNoPIN.aspx", VACashOutNoPIN },
                { "VA/POST/VAAddBase.aspx", VAAddBase },
                { "VA/POST/VACloseBase.aspx", VACloseBase },
                // jobs and cargo
                { "VA/getJobList.aspx", GetJobList },
                { "VA/POST/VAAddJob.aspx", VAAddJob },
                { "VA/POST/JobCancel.aspx", JobCancel },
                { "VA/POST/CargoLoc.aspx", CargoLoc },
                { "VA/getContractJobList.aspx", r => Lines(T("contract").Where(j => !Expired(j[9]))) },
                { "VA/getUniversalJobListLoc.aspx", GetUniversalJobListLoc },
                { "VA/POST/JobAccept2.aspx", JobAccept2 },
                { "VA/POST/CompanyJobAccept.aspx", CompanyJobAccept },
                { "VA/POST/UniJobUpdate.aspx", UniJobUpdate },
                { "VA/getCargoList.aspx", GetCargoList },
                { "VA/POST/CargoUnload.aspx", CargoUnload },
                { "VA/POST/CargoUnloadDump.aspx", CargoUnloadDump },
                { "VA/POST/JobCheck.aspx", JobCheck },
                { "VA/POST/PilotStats.aspx", PilotStats },
                { "VA/getCommunityJobList.aspx", r => Lines(T("community")) },
                { "VA/getCommunityDeliveries.aspx", r => Lines(T("deliveries").Where(d => d[1] == r.Query("job"))) },
                { "VA/POST/HumanUp.aspx", HumanUp },
                // aircraft catalogue
                { "VA/getFleetData.aspx", GetFleetData },
                { "VA/putFleetSub.aspx", PutFleetSub },
                // in flight
                { "VA/POST/Radar2.aspx", Radar },
                { "VA/POST/Radar.aspx", Radar },
                { "VA/getRadar.aspx", GetRadar },
                { "VA/getPax.aspx", GetPax },
                { "VA/getPaxList.aspx", GetPaxList },
                { "VA/POST/VAPAxStat.aspx", VAPaxStat },
                { "VA/POST/VAPX.aspx", VAPX },
                // chat
                { "VA/GetChatRelative.aspx", GetChatRelative },
                { "VA/POST/ChatUp.aspx", ChatUp },
                // the VA dashboard (frmVA_Main): pay, advert, logo, applications, join code, leaving
                { "VA/POST/VAPaySet.aspx", VAPaySet },
                { "VA/POST/VAAdvert.aspx", VAAdvert },
                { "VA/POST/UploadFile.aspx", UploadFile },
                { "VA/POST/VACompanyApplications.aspx", VACompanyApplications },
                { "VA/POST/VAAppStatus.aspx", VAAppStatus },
                { "VA/POST/VAGetJoinCode.aspx", r => JoinCode(r, false) },
                { "VA/POST/VAResetJoinCode.aspx", r => JoinCode(r, true) },
                { "VA/POST/VALeave.aspx", VALeave },
                { "VA/POST/VADelete.aspx", VADelete },
                // pandemic map
                { "Pan/getPanAir.aspx", r => Lines(T("pan")) },
                { "Pan/getPanInf.aspx", r => Lines(T("pan").Where(p => p[6] == "True")) },
            };
        }

        // The bytes of a file route (a VA's logo), or null when it is not one or holds nothing.
        public byte[] FileReply(string route, NameValueCollection query)
        {
            byte[] logo;
            if (!string.Equals(route, "VA/POST/GetFile.aspx", StringComparison.OrdinalIgnoreCase)) return null;
            return logos.TryGetValue(query["Id"] ?? "", out logo) ? logo : null;
        }

        // The reply text, or null when the route is unknown or has nothing to send (404).
        public string Answer(string route, Dictionary<string, string> form, NameValueCollection query)
        {
            Func<Req, string> handler;
            if (!routes.TryGetValue(route, out handler)) return null;
            string data;
            form.TryGetValue("data1", out data);
            return handler(new Req(data ?? "", query));
        }

        public void LoadSeed(string folder)
        {
            if (!Directory.Exists(folder)) return;
            foreach (string file in Directory.GetFiles(folder, "*.txt"))
            {
                string name = Path.GetFileNameWithoutExtension(file).ToLowerInvariant();
                if (!tables.ContainsKey(name)) continue;
                foreach (string line in File.ReadAllLines(file))
                {
                    if (line.Trim() == "" || line.StartsWith("#")) continue;
                    T(name).Add(Pad(line.Split(';'), Widths[name]));
                }
            }
        }

        // ---- account ----

        string CheckEmail(Req r)
        {
            return r[0] != "" && T("users").Any(u => Eq(u[2], r[0])) ? "TRUE" : "FALSE";
        }

        // U;E;P;location;rankText;rank;
        string AddUser(Req r)
        {
            if (r[0] == "" || r[2] == "") return "ERROR: MISSING DETAILS";
            if (T("users").Any(u => Eq(u[1], r[0]) || (r[1] != "" && Eq(u[2], r[1])))) return "ERROR: ALREADY EXISTS";
            string id = NewId("users");
            T("users").Add(new[] { id, r[0], r[1], r[2], r[3], r[4], r[5] });
            return id;
        }

        // U;P;E;
        string CheckLoginId(Req r)
        {
            string[] user = Login(r[0], r[1], r[2]);
            return user == null ? "FALSE" : user[0];
        }

        string CheckUsername(Req r)
        {
            return T("users").Any(u => Eq(u[1], r[0])) ? "TRUE" : "FALSE";
        }

        // U;P;E;C;
        string CheckPermissions(Req r)
        {
            return Member(r[3], r[0], r[1], r[2]) == null ? "FALSE" : "TRUE";
        }

        // E;P;C;  ->  id;name<BR> for each VA the login belongs to
        string CheckCompaniesForLogin(Req r)
        {
            string[] user = Login("", r[1], r[0]);
            if (user == null) return "FALSE";
            var mine = T("pilots").Where(p => p[0] == user[0]).Select(p => Company(p[24])).Where(c => c != null).ToList();
            return mine.Count == 0 ? "FALSE" : string.Concat(mine.Select(c => c[0] + ";" + c[1] + BR));
        }

        // U;P;E;C;pin;
        string CheckPIN(Req r)
        {
            return Member(r[3], r[0], r[1], r[2]) != null && Company(r[3])[6] == r[4] ? "OK" : "FALSE";
        }

        // name;cash;player;userId;ICAO;PIN;rental;  ->  the new VA's id
        string AddVA(Req r)
        {
            string[] user = T("users").FirstOrDefault(u => u[0] == r[3]);
            if (user == null || r[0] == "" || r[4] == "") return "ERROR";
            if (T("companies").Any(c => Eq(c[1], r[0]))) return "ERROR: ALREADY EXISTS";
            string id = NewId("companies");
            T("companies").Add(new[] { id, r[0], N(Num(r[1])), r[2], user[0], r[4], r[5], "", "0", "0", "0", "0", "None", "0", "", "0", "True" });
            T("pilots").Add(NewPilot(user, id, true));
            T("bases").Add(new[] { r[4], "0", N(Num(r[6])), N(NewBaseCapacity), id });
            AddEvent(id, r[0] + " founded by " + r[2], user[1], Num(r[1]), r[4]);
            return id;
        }

        // U;P;E;C;  ->  TRUE for an administrator of the VA
        string CheckAdmin(Req r)
        {
            string[] pilot = Member(r[3], r[0], r[1], r[2]);
            return pilot != null && IsTrue(pilot[9]) ? "TRUE" : "FALSE";
        }

        // U;P;E;code;  ->  the id of the VA the code belongs to / ALREADY JOINED / INVALID CODE
        string VAJoinCode(Req r)
        {
            string[] user = Login(r[0], r[1], r[2]);
            if (user == null) return "ERROR";
            string[] c = T("companies").FirstOrDefault(x => x[14] != "" && Eq(x[14], r[3]));
            if (c == null) return "INVALID CODE";
            if (T("pilots").Any(p => p[0] == user[0] && p[24] == c[0])) return "ALREADY JOINED";
            T("pilots").Add(NewPilot(user, c[0], false));
            AddEvent(c[0], user[1] + " joined the airline", user[1], 0, "");
            return c[0];
        }

        // ---- status and admin ----

        // C;E;P;  ->  bases,pilots,fleet,cargo jobs,pax routes
        string GetItemNums(Req r)
        {
            string c = r[0];
            if (Member(c, "", r[2], r[1]) == null) return "ERROR";
            return string.Join(",", new[]
            {
                T("bases").Count(b => b[4] == c), T("pilots").Count(p => p[24] == c), T("fleet").Count(f => f[1] == c),
                T("jobs").Count(j => j[1] == c && j[16] == "Open"), T("pax").Count(p => p[1] == c),
            });
        }

        // U;P;E;C;
        string Tick(Req r)
        {
            string[] pilot = Member(r[3], r[0], r[1], r[2]);
            if (pilot == null) return "ERROR";
            pilot[7] = Now();
            return "OK";
        }

        // C;E;P;scheme;pct;
        string VASalSet(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null || !Can(pilot, 9)) return "ERROR";
            string[] c = Company(r[0]);
            c[12] = r[3];
            c[13] = N(Num(r[4]));
            return "OK";
        }

        // id;name;founder;hiring info;cargo rep;transport rep;overall rep;min rank<BR>
        string GetVAHiring(Req r)
        {
            return Lines(T("companies").Where(c => c[16] != "False").Select(c => new[] { c[0], c[1], c[3], c[7], c[8], c[9], c[10], c[11] }));
        }

        // U;P;E;
        string VAApplications(Req r)
        {
            string[] user = Login(r[0], r[1], r[2]);
            if (user == null) return "ERROR";
            return Lines(T("applications").Where(a => a[2] == user[0]));
        }

        // U;P;E;applyId;  ->  the VA's id once the application is approved
        string VAAppJoin(Req r)
        {
            string[] user = Login(r[0], r[1], r[2]);
            if (user == null) return "ERROR";
            string[] app = T("applications").FirstOrDefault(a => a[0] == r[3] && a[2] == user[0]);
            if (app == null || Company(app[1]) == null) return "ERROR";
            if (T("pilots").Any(p => p[0] == user[0] && p[24] == app[1])) return "ALREADY JOINED";
            if (app[4] != "Approved") return "ERROR";
            T("pilots").Add(NewPilot(user, app[1], false));
            AddEvent(app[1], user[1] + " joined the airline", user[1], 0, "");
            return app[1];
        }

        // U;P;E;airlineId;ignored;status;text (the text runs to the end and may hold ";")  ->  OK.
        // A new application takes the status sent; on one already made, an empty status keeps its
        // status and only the text is replaced.
        string VAApply(Req r)
        {
            string[] user = Login(r[0], r[1], r[2]);
            string[] c = Company(r[3]);
            if (user == null || c == null) return "ERROR";
            string text = r.Rest(6).Replace(";", ","), now = Now();
            string[] app = T("applications").FirstOrDefault(a => a[1] == c[0] && a[2] == user[0]);
            if (app == null)
            {
                if (r[5] == "") return "ERROR";
                T("applications").Add(app = new[] { NewId("applications"), c[0], user[0], now, "", "", "", "", "", "", "", "", "", c[1] });
            }
            if (r[5] != "") app[4] = r[5];
            app[6] = now;
            app[7] = text;
            app[8] = user[1];
            app[9] = IsTrue(r[4]) ? "True" : "False";
            return "OK";
        }

        // U;P;E;applyId;
        string VAAppDelete(Req r)
        {
            string[] user = Login(r[0], r[1], r[2]);
            if (user == null) return "ERROR";
            return T("applications").RemoveAll(a => a[0] == r[3] && a[2] == user[0]) > 0 ? "OK" : "ERROR";
        }

        // GET ?co=C  ->  id;name;min rank;bases;pilots;hiring description;type,type,...
        string GetVAInfo(Req r)
        {
            string[] c = Company(r.Query("co"));
            if (c == null) return "ERROR";
            string types = string.Join(",", T("fleet").Where(f => f[1] == c[0] && f[4] != "").Select(f => f[4]).Distinct(StringComparer.OrdinalIgnoreCase));
            return string.Join(";", c[0], c[1], c[11], T("bases").Count(b => b[4] == c[0]).ToString(Inv),
                               T("pilots").Count(p => p[24] == c[0]).ToString(Inv), c[7], types);
        }

        // C;E;P;  ->  id;name;cash;founder;hiring info;cargo rep;transport rep;overall rep;min rank;
        // salary scheme;salary;payout %;hiring;cargo jobs completed;pax flights flown
        string GetVADetails(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            string[] c = Company(r[0]);
            int cargoDone = T("jobs").Count(j => j[1] == c[0] && j[16] == "Complete");
            double paxDone = T("pilots").Where(p => p[24] == c[0]).Sum(p => Num(p[4]));
            return string.Join(";", new[] { c[0], c[1], c[2], c[3], c[7], c[8], c[9], c[10], c[11], c[12], N(Num(c[13])), N(Num(c[15])),
                                            c[16] == "False" ? "False" : "True", cargoDone.ToString(Inv), N(paxDone) });
        }

        // C;U;P;amount;  (the program logs the event itself, through EventUp)
        string VACashIn(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], "");
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 21)) return "PERMISSIONS";
            double amount = Num(r[3]);
            if (amount <= 0) return "ERROR";
            AddCash(r[0], amount);
            return "OK";
        }

        // C;U;P;amount;PIN;
        string VACashOut(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], "");
            if (pilot == null) return "ERROR";
            if (Company(r[0])[6] != r[4]) return "FALSE";
            if (!Can(pilot, 10)) return "PERMISSIONS";
            double amount = Num(r[3]);
            if (amount <= 0) return "ERROR";
            if (Num(Company(r[0])[2]) < amount) return "NOCASH";
            AddCash(r[0], -amount);
            return "OK";
        }

        // C;E;P;pilotId;  (the founder stays)
        string VARemovePilot(Req r)
        {
            string[] admin = Member(r[0], "", r[2], r[1]);
            if (admin == null) return "ERROR";
            if (!IsTrue(admin[9])) return "ERROR - PERMISSION";
            string[] pilot = T("pilots").FirstOrDefault(p => p[0] == r[3] && p[24] == r[0]);
            if (pilot == null || pilot[0] == Company(r[0])[4]) return "ERROR";
            T("pilots").Remove(pilot);
            AddEvent(r[0], pilot[1] + " removed from the airline", admin[1], 0, "");
            return "OK";
        }

        // C;U;P;E;  ->  the pay in the pilot's holding account (RetrievePay releases it)
        string Pay(Req r, bool release)
        {
            string[] pilot = Member(r[0], r[1], r[2], r[3]);
            if (pilot == null) return "ERROR";
            string held = N(Num(pilot[25]));
            if (release) pilot[25] = "0";
            return held;
        }

        // C;pilotId  ->  the 24 fields of that pilot
        string GetPilotDetails(Req r)
        {
            string[] pilot = T("pilots").FirstOrDefault(p => p[24] == r[0] && p[0] == r[1]);
            return pilot == null ? "ERROR" : string.Join(";", pilot.Take(24));
        }

        // C;E;P;E;  ->  the VA's pilots, each in the getPilotDetails layout<BR>
        string GetPilotList(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            return Lines(T("pilots").Where(p => p[24] == r[0]).Select(p => p.Take(24)));
        }

        // C;E;P;pilotId;rank;admin;cash;repair;uploadJobs;cancelJobs;acceptUJ;canPax;buyAircraft;
        // sellAircraft;transferAircraft;donateFunds;commodUp;commodDown;  (admin only)
        string VAPilotSet(Req r)
        {
            string[] admin = Member(r[0], "", r[2], r[1]);
            if (admin == null) return "ERROR";
            if (!Can(admin, 9)) return "ERROR - PERMISSION";
            string[] pilot = T("pilots").FirstOrDefault(p => p[24] == r[0] && p[0] == r[3]);
            if (pilot == null) return "ERROR";
            pilot[2] = r[4];
            for (int i = 9; i <= 11; i++) pilot[i] = IsTrue(r[i - 4]) ? "True" : "False";
            for (int i = 14; i <= 23; i++) pilot[i] = IsTrue(r[i - 6]) ? "True" : "False";
            return "OK";
        }

        // C;U;P;E;maxId  ->  the VA's events after maxId
        string GetEventRelative(Req r)
        {
            if (Member(r[0], r[1], r[2], r[3]) == null) return "ERROR";
            double after = Num(r[4]);
            return Lines(T("events").Where(e => e[1] == r[0] && Num(e[0]) > after));
        }

        // airlineId;description;user;ICAO;amount
        string EventUp(Req r)
        {
            if (Company(r[0]) == null) return "ERROR";
            AddEvent(r[0], r[1], r[2], Num(r[4]), r[3]);
            return "OK";
        }

        // ---- bases, fleet, storage ----

        // POST C;E;P;E;  ->  ICAO;opening cost;rental;capacity<BR>
        // GET ?co=C      ->  ICAO;ICAO;...  Four callers send the same GET: frmVAContractJobs and
        // frmVAUniversalJobs split the reply on ";", frmSD_VAChooseBase and frmVA_BBSMap on "<BR>",
        // and nothing in the request tells them apart. No one reply suits both once a VA has two
        // bases; this one lists every base to the first two and the first base to the others.
        string GetBaseList(Req r)
        {
            string co = r.Query("co");
            if (co != null) return string.Concat(T("bases").Where(b => b[4] == co).Select(b => b[0] + ";"));
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            return Lines(T("bases").Where(b => b[4] == r[0]).Select(b => b.Take(4)));
        }

        // GET ?co=C
        string GetFleetList(Req r)
        {
            return Lines(T("fleet").Where(f => f[1] == r.Query("co")));
        }

        // fleetId;C;
        string GetFleetCargo(Req r)
        {
            return Lines(T("cargo").Where(c => c[9] == r[0] && c[2] == r[1]));
        }

        // C;E;P;fleetId;
        string VASellFleet(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 19)) return "ERROR - PERMISSION";
            string[] ac = T("fleet").FirstOrDefault(f => f[0] == r[3] && f[1] == r[0]);
            if (ac == null) return "ERROR";
            if (IsTrue(ac[17])) return "ERROR - BOOKEDOUT";
            if (T("cargo").Any(c => c[9] == ac[0])) return "ERROR - CARGO";
            T("fleet").Remove(ac);
            double price = Num(ac[21]) / 2 / 100 * Num(ac[14]);
            AddCash(r[0], price);
            AddEvent(r[0], ac[2] + " sold at " + ac[24], pilot[1], price, ac[24]);
            return "OK";
        }

        // vaAircraftId;vaAirlineId;condition;ICAO
        string AircraftLocation(Req r)
        {
            string[] ac = T("fleet").FirstOrDefault(f => f[0] == r[0] && f[1] == r[1]);
            if (ac == null) return "ERROR";
            ac[14] = N(Math.Round(Num(r[2])));
            if (r[3] != "") ac[24] = r[3];
            return "OK";
        }

        // C;E;P; then fields 1 to 46 of the fleet record  ->  the new aircraft's id
        string VAAddFleet(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 18)) return "ERROR - PERMISSION";
            var ac = new string[47];
            ac[0] = NewId("fleet");
            for (int i = 1; i <= 46; i++) ac[i] = r[i + 2];
            ac[1] = r[0];
            ac[17] = "False";
            ac[18] = "0";
            ac[19] = ac[20] = "";
            T("fleet").Add(ac);
            return ac[0];
        }

        // C;E;P;fleetId;  ->  OK (also when already booked out to this pilot) / ERROR - BOOKEDOUT
        string VABookOut(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            string[] ac = T("fleet").FirstOrDefault(f => f[0] == r[3] && f[1] == r[0]);
            if (ac == null) return "ERROR";
            if (IsTrue(ac[17]) && ac[18] != pilot[0]) return "ERROR - BOOKEDOUT";
            ac[17] = "True";
            ac[18] = pilot[0];
            ac[20] = pilot[1];
            return "OK";
        }

        // C;E;P;fleetId;condition;ICAO;  the pilot hands back an aircraft booked out to him
        string BookIn(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            string[] ac = T("fleet").FirstOrDefault(f => f[0] == r[3] && f[1] == r[0]);
            if (ac == null || !IsTrue(ac[17]) || ac[18] != pilot[0]) return "ERROR";
            ac[14] = N(Math.Round(Num(r[4])));
            if (r[5] != "") ac[24] = r[5];
            Release(ac);
            return "OK";
        }

        // C;E;P;fleetId;  an administrator cancels whoever's booking
        string VABookInOverride(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!IsTrue(pilot[9])) return "ERROR - PERMISSION";
            string[] ac = T("fleet").FirstOrDefault(f => f[0] == r[3] && f[1] == r[0]);
            if (ac == null) return "ERROR";
            if (IsTrue(ac[17])) AddEvent(r[0], ac[2] + " booked back in from " + ac[20], pilot[1], 0, ac[24]);
            Release(ac);
            return "OK";
        }

        static void Release(string[] ac)
        {
            ac[17] = "False";
            ac[18] = "0";
            ac[20] = "";
        }

        // C;U;P;ICAO;  ->  id;C;ICAO;commodId;quantity;condition, joined by ";;;"
        string GetCommodList(Req r)
        {
            if (Member(r[0], r[1], r[2], "") == null) return "ERROR";
            return string.Join(";;;", T("stock").Where(s => s[1] == r[0] && Eq(s[2], r[3])).Select(s => string.Join(";", s)));
        }

        // C;U;P;commodId;quantity;ICAO;name
        string BaseCommodDown(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], "");
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 23)) return "ERROR - PERMISSION";
            double qty = Num(r[4]);
            string[] s = T("stock").FirstOrDefault(x => x[1] == r[0] && Eq(x[2], r[5]) && x[3] == r[3]);
            if (s == null || Num(s[4]) < qty) return "ERROR - NOT FOUND";
            s[4] = N(Num(s[4]) - qty);
            if (Num(s[4]) <= 0) T("stock").Remove(s);
            return "OK";
        }

        // C;U;P;ICAO;  ->  ICAO;capacity;free;
        string GetFreeStorage(Req r)
        {
            if (Member(r[0], r[1], r[2], "") == null) return "ERROR";
            string[] b = Base(r[0], r[3]);
            if (b == null) return "ERROR";
            double used = T("stock").Where(s => s[1] == r[0] && Eq(s[2], r[3])).Sum(s => Num(s[4]));
            return b[0] + ";" + b[3] + ";" + N(Math.Max(0, Num(b[3]) - used)) + ";";
        }

        // C;U;P;ICAO;cost;new capacity;
        string VAAddBaseStorage(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], "");
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "PERMISSIONS";
            string[] b = Base(r[0], r[3]);
            if (b == null) return "ERROR";
            double cost = Num(r[4]);
            if (Num(Company(r[0])[2]) < cost) return "NOCASH";
            AddCash(r[0], -cost);
            b[3] = N(Num(r[5]));
            AddEvent(r[0], "Storage at " + b[0] + " raised to " + b[3] + " lbs", pilot[1], -cost, b[0]);
            return "OK";
        }

        // C;U;P; cost;
        string VACashOutNoPIN(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], "");
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 10)) return "PERMISSIONS";
            double cost = Num(r[3]);
            if (Num(Company(r[0])[2]) < cost) return "NOCASH";
            AddCash(r[0], -cost);
            return "OK";
        }

        // C;U;P;ICAO;opening cost;rental;  (the cost was taken by VACashOutNoPIN)
        string VAAddBase(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], "");
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "PERMISSIONS";
            if (r[3] == "") return "ERROR";
            if (Base(r[0], r[3]) != null) return "ERROR: Already exists! ";
            T("bases").Add(new[] { r[3].ToUpperInvariant(), N(Num(r[4])), N(Num(r[5])), N(NewBaseCapacity), r[0] });
            AddEvent(r[0], "Base opened at " + r[3], pilot[1], -Num(r[4]), r[3]);
            return "OK";
        }

        // C;E;P;ICAO;
        string VACloseBase(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "PERMISSIONS";
            string[] b = Base(r[0], r[3]);
            if (b == null) return "ERROR";
            T("bases").Remove(b);
            AddEvent(r[0], "Base closed at " + b[0], pilot[1], 0, b[0]);
            return "OK";
        }

        // ---- jobs and cargo ----

        // C;E;P;E;
        string GetJobList(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            return Lines(T("jobs").Where(j => j[1] == r[0] && j[16] == "Open"));
        }

        // C;E;P;cargo;cargoType;distance;from;to;fee;expiry;quantity;remaining;delivered;completed;
        // fromCity;toCity;  ->  the new job's id. Its cargo (what remains) lies at the departure.
        string VAAddJob(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 14)) return "ERROR - PERMISSION";
            if (r[6] == "" || r[7] == "" || Num(r[10]) <= 0) return "ERROR";
            string id = NewId("jobs");
            string[] job = { id, r[0], r[3], r[4], r[5], r[6].ToUpperInvariant(), r[7].ToUpperInvariant(), r[8], r[9], r[10], r[11],
                             r[12], IsTrue(r[13]) ? "True" : "False", "", pilot[1], Now(), "Open", "", r[14], r[15] };
            T("jobs").Add(job);
            if (Num(job[10]) > 0) T("cargo").Add(new[] { NewId("cargo"), id, r[0], job[5], job[6], job[10], job[3], job[2], "100", "0" });
            AddEvent(r[0], "Job added: " + job[9] + " lbs of " + job[2] + " from " + job[5] + " to " + job[6], pilot[1], 0, job[5]);
            return id;
        }

        // C;E;P;jobId;  the job leaves the list with the cargo lying at airports; cargo on board
        // is refused at unloading
        string JobCancel(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 15)) return "ERROR - PERMISSION";
            string[] job = Job(r[0], r[3]);
            if (job == null || job[16] != "Open") return "ERROR";
            job[16] = "Cancelled";
            T("cargo").RemoveAll(c => c[1] == job[0] && c[9] == "0");
            AddEvent(r[0], "Job cancelled: " + job[2] + " from " + job[5] + " to " + job[6], pilot[1], 0, job[5]);
            return "OK";
        }

        // jobId;C;  ->  the job's cargo lying at airports, one record a line, then OK
        string CargoLoc(Req r)
        {
            return string.Concat(T("cargo").Where(c => c[1] == r[0] && c[2] == r[1] && c[9] == "0").Select(c => string.Join(";", c) + BR)) + "OK";
        }

        // minLon;maxLon;  ->  open universal jobs departing between the two longitudes
        string GetUniversalJobListLoc(Req r)
        {
            double min = Num(r[0]), max = Num(r[1]);
            return Lines(T("universal").Where(u => u[15] == "Open" && !Expired(u[9]) && Num(u[12]) >= min && Num(u[12]) <= max));
        }

        // C;E;P;jobId;FSVer;handle;  ->  OK / ERROR / MISSING
        string JobAccept2(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null || !Can(pilot, 16)) return "ERROR";
            string[] u = OpenUniversal(r[3]);
            if (u == null) return "MISSING";
            u[15] = "Accepted";
            u[16] = r[5];
            u[17] = r[4];
            string id = NewId("jobs");
            T("jobs").Add(new[] { id, r[0], u[1], u[2], u[3], u[4], u[5], u[8], u[9], u[10], u[10], "0", "False", r[4], pilot[1], Now(), "Open", u[19], u[6], u[7] });
            T("cargo").Add(new[] { NewId("cargo"), id, r[0], u[4], u[5], u[10], u[2], u[1], "100", "0" });
            AddEvent(r[0], "Job accepted: " + u[10] + " lbs of " + u[1] + " from " + u[4] + " to " + u[5], pilot[1], Num(u[8]), u[4]);
            return "OK";
        }

        // handle;company;service key;jobId;FSVer;0;  ->  OK / MISSING
        string CompanyJobAccept(Req r)
        {
            string[] u = OpenUniversal(r[3]);
            if (u == null) return "MISSING";
            u[15] = "Accepted";
            u[16] = r[0] + " (" + r[1] + ")";
            u[17] = r[4];
            return "OK";
        }

        // jobId;1;0; (passed) or jobId;0;1; (failed)
        string UniJobUpdate(Req r)
        {
            string[] u = T("universal").FirstOrDefault(x => x[0] == r[0]);
            if (u == null) return "ERROR";
            u[15] = r[1] == "1" ? "Completed" : "Failed";
            return "OK";
        }

        // GET ?co=C&icao=X  ->  the VA's cargo lying at X
        string GetCargoList(Req r)
        {
            return Lines(T("cargo").Where(c => c[2] == r.Query("co") && Eq(c[3], r.Query("icao") ?? "") && c[9] == "0"));
        }

        // vaJob;C;quantity;ICAO;U;Cargo;E;not used;vaAircraft;0;  ->  OK / Invalid Job
        string CargoUnload(Req r)
        {
            string[] job = Job(r[1], r[0]);
            if (job == null || job[16] != "Open" || Expired(job[8])) return "Invalid Job";
            string icao = r[3].ToUpperInvariant();
            bool atDestination = Eq(icao, job[6]);
            if (!atDestination && Base(r[1], icao) == null) return "ERROR";
            double moved = Take(job, Num(r[2]), r[8], icao);
            if (moved <= 0) return "Invalid Job";
            if (atDestination)
            {
                job[11] = N(Num(job[11]) + moved);
                job[10] = N(Math.Max(0, Num(job[9]) - Num(job[11])));
            }
            else Put(job, icao, moved);
            AddEvent(r[1], N(moved) + " lbs of " + job[2] + " unloaded at " + icao + " by " + r[4], r[4], 0, icao);
            return "OK";
        }

        // vaJob;C;quantity;ICAO;U;description;E;P;vaAircraft;1;
        string CargoUnloadDump(Req r)
        {
            string[] job = Job(r[1], r[0]);
            if (job == null) return "Invalid Job";
            string icao = r[3].ToUpperInvariant();
            double moved = Take(job, Num(r[2]), r[8], icao);
            if (moved > 0) Put(job, icao, moved);
            AddEvent(r[1], N(moved) + " lbs of " + job[2] + " dumped at " + icao + " by " + r[4], r[4], 0, icao);
            return "OK";
        }

        // C;vaJob  ->  COMPLETE / FAILED / OK (still under way) / Error
        string JobCheck(Req r)
        {
            string[] job = Job(r[0], r[1]);
            if (job == null) return "Error";
            if (job[16] == "Complete") return "COMPLETE";
            if (job[16] == "Failed") return "FAILED";
            if (Num(job[11]) >= Num(job[9]))
            {
                job[16] = "Complete";
                job[12] = "True";
                AddCash(r[0], Num(job[7]));
                AddEvent(r[0], "Job completed: " + job[9] + " lbs of " + job[2] + " to " + job[6], "", Num(job[7]), job[6]);
                return "COMPLETE";
            }
            if (Expired(job[8]))
            {
                job[16] = "Failed";
                AddEvent(r[0], "Job failed: " + job[2] + " to " + job[6], "", 0, job[6]);
                return "FAILED";
            }
            return "OK";
        }

        // C;userId;quantity;cargo flights;pax flights;E;P;
        string PilotStats(Req r)
        {
            string[] pilot = Member(r[0], "", r[6], r[5]);
            if (pilot == null || pilot[0] != r[1]) return "ERROR";
            pilot[3] = N(Num(pilot[3]) + Num(r[3]));
            pilot[4] = N(Num(pilot[4]) + Num(r[4]));
            pilot[5] = N(Num(pilot[5]) + Num(r[2]));
            pilot[8] = Now();
            return "OK";
        }

        // aidRef;handle;quantity;ICAO;company;processorId;cargoType;
        string HumanUp(Req r)
        {
            double qty = Num(r[2]);
            if (r[0] == "" || qty <= 0) return "ERROR";
            T("deliveries").Add(new[] { NewId("deliveries"), r[0], r[1], N(qty), r[3], r[5], r[6], r[4] });
            string[] job = T("community").FirstOrDefault(j => j[0] == r[0]);
            if (job != null)
            {
                job[8] = N(Num(job[8]) + qty);
                if (Num(job[8]) >= Num(job[7]) && job[10] != "True")
                {
                    job[10] = "True";
                    job[11] = Now();
                }
            }
            foreach (string[] pan in T("pan").Where(p => Eq(p[1], r[3]))) pan[4] = N(Num(pan[4]) + qty);
            return "OK";
        }

        // ---- aircraft catalogue ----

        // title;manufacturer;type;  ->  id;title;manufacturer;type;pax;consumption;range;... or ""
        string GetFleetData(Req r)
        {
            string[] a = T("fleetdata").FirstOrDefault(x => Eq(x[1], r[0]) && Eq(x[2], r[1]) && Eq(x[3], r[2]));
            return a == null ? "" : string.Join(";", a);
        }

        // title;manufacturer;type;pax;consumption;cruise;range;Vle;Vfe;engines
        string PutFleetSub(Req r)
        {
            if (r[0] == "") return "ERROR";
            string[] a = T("fleetdata").FirstOrDefault(x => Eq(x[1], r[0]) && Eq(x[2], r[1]) && Eq(x[3], r[2]));
            if (a == null) T("fleetdata").Add(a = new[] { NewId("fleetdata"), r[0], r[1], r[2], "", "", "", "", "", "", "" });
            a[4] = r[3];
            a[5] = r[4];
            a[6] = N(Math.Round(Num(r[6])));
            a[7] = r[5];
            a[8] = r[7];
            a[9] = r[8];
            a[10] = r[9];
            return "OK";
        }

        // ---- in flight ----

        // name;user;simAircraft;manufacturer;type;lat;lon;speed;heading;alt;cargo;from - to;C;[FSVer;]
        string Radar(Req r)
        {
            if (r[0] == "" && r[1] == "") return "ERROR";
            string[] p = T("radar").FirstOrDefault(x => x[1] == r[0] && x[2] == r[1]);
            if (p == null) T("radar").Add(p = new[] { NewId("radar"), r[0], r[1], "", "", "", "", "", "", "", "", "", "", "", "" });
            // the manufacturer (field 3) is dropped, so lat, lon, heading and alt keep their places
            p[3] = r[2];
            p[4] = r[4];
            for (int i = 5; i <= 13; i++) p[i] = r[i];
            p[14] = DateTime.UtcNow.Ticks.ToString(Inv);
            return "OK";
        }

        // GET  ->  id;pilot;company;aircraft;type;lat;lon;speed;heading;alt;cargo;route;C;FSVer<BR>
        string GetRadar(Req r)
        {
            long since = (DateTime.UtcNow - RadarShown).Ticks;
            long at = 0;
            return Lines(T("radar").Where(p => long.TryParse(p[14], NumberStyles.Integer, Inv, out at) && at >= since).Select(p => p.Take(14)));
        }

        // C;E;P;routeId;
        string GetPax(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            string[] route = T("pax").FirstOrDefault(p => p[0] == r[3] && p[1] == r[0]);
            return route == null ? "" : string.Join(";", route);
        }

        // C;E;P;  ->  the VA's passenger routes, each in the getPax layout<BR>
        string GetPaxList(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            return Lines(T("pax").Where(p => p[1] == r[0]));
        }

        // C;E;P;routeId;Flying;
        string VAPaxStat(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            string[] route = T("pax").FirstOrDefault(p => p[0] == r[3] && p[1] == r[0]);
            if (route == null) return "ERROR";
            route[13] = r[4] == "Flying" ? "True" : "False";
            return "OK";
        }

        // C;E;P;sectorId;simType;desc;seats;aircraftPax;sectorPax;income;economy;premium;business;
        // first;paxEconomy;paxPremium;paxBusiness;paxFirst;satisfaction;fees;duration;day;status;
        // depart;arrive;from;to;   ->  OK (passed) / OK - FAIL
        string VAPX(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            string[] route = T("pax").Where(p => p[1] == r[0] && Eq(p[4], r[25]) && Eq(p[5], r[26]))
                                     .OrderByDescending(p => p[13] == "True").FirstOrDefault();
            if (route != null)
            {
                route[13] = "False";
                route[14] = r[24];
                route[15] = pilot[1];
            }
            pilot[4] = N(Num(pilot[4]) + 1);
            pilot[6] = N(Num(pilot[6]) + Num(r[8]));
            pilot[8] = Now();
            double net = Num(r[9]) - Num(r[19]);
            AddCash(r[0], net);
            AddEvent(r[0], r[8] + " passengers flown " + r[25] + " - " + r[26] + " (" + r[22] + ")", pilot[1], net, r[26]);
            return r[22] == "Passed" ? "OK" : "OK - FAIL";
        }

        // ---- chat ----

        // C;U;P;E;maxId  ->  the VA's latest chat messages after maxId: id;companyId;utc;user;message<BR>
        string GetChatRelative(Req r)
        {
            if (Member(r[0], r[1], r[2], r[3]) == null) return "ERROR";
            double after = Num(r[4]);
            var messages = T("chat").Where(m => m[1] == r[0] && Num(m[0]) > after).ToList();
            return Lines(messages.Skip(Math.Max(0, messages.Count - ChatShown)));
        }

        // C;U;P;E;message;
        string ChatUp(Req r)
        {
            string[] pilot = Member(r[0], r[1], r[2], r[3]);
            if (pilot == null || r[4] == "") return "ERROR";
            T("chat").Add(new[] { NewId("chat"), r[0], Now(), pilot[1], r[4].Replace("<BR>", " ") });
            return "OK";
        }

        // ---- the VA dashboard ----

        // C;E;P;percentage;
        string VAPaySet(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "ERROR - PERMISSION";
            double pct = Num(r[3]);
            if (pct < 0 || pct > 100) return "ERROR";
            Company(r[0])[15] = N(pct);
            return "OK";
        }

        // C;E;P;hiring;minRank;advert  (the advert goes last and may hold ";")
        string VAAdvert(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "ERROR - PERMISSION";
            string[] c = Company(r[0]);
            c[16] = IsTrue(r[3]) ? "True" : "False";
            c[11] = N(Math.Round(Num(r[4])));
            c[7] = r.Rest(5).Replace(";", ",").Replace("<BR>", " ");
            return "OK";
        }

        // C;E;P;base64 image;
        string UploadFile(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "ERROR - PERMISSION";
            try
            {
                logos[r[0]] = Convert.FromBase64String(r[3]);
            }
            catch (FormatException)
            {
                return "ERROR";
            }
            return "OK";
        }

        // C;E;P;  ->  the applications to the VA, in the layout VAApplications sends, with the
        // applicant's name, rank and rank text in fields 10 to 12
        string VACompanyApplications(Req r)
        {
            if (Member(r[0], "", r[2], r[1]) == null) return "ERROR";
            return Lines(T("applications").Where(a => a[1] == r[0]).Select(a =>
            {
                string[] app = (string[])a.Clone();
                string[] user = T("users").FirstOrDefault(u => u[0] == a[2]);
                if (user != null)
                {
                    app[10] = user[1];
                    app[11] = user[6];
                    app[12] = user[5];
                }
                return app;
            }));
        }

        // C;E;P;applyId;status;hide;notes  (an empty status keeps the status and notes; the notes go
        // last and may hold ";")
        string VAAppStatus(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "ERROR - PERMISSION";
            string[] app = T("applications").FirstOrDefault(a => a[0] == r[3] && a[1] == r[0]);
            if (app == null) return "ERROR";
            if (r[4] != "")
            {
                app[4] = r[4];
                app[5] = r.Rest(6).Replace(";", ",").Replace("<BR>", " ");
                app[6] = Now();
                app[8] = pilot[1];
            }
            if (IsTrue(r[5])) app[9] = "True";
            return "OK";
        }

        // C;E;P;  ->  the VA's join code (made on first request; reset makes a new one)
        string JoinCode(Req r, bool reset)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "ERROR - PERMISSION";
            string[] c = Company(r[0]);
            if (reset || c[14] == "")
            {
                const string chars = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789";
                do c[14] = new string(Enumerable.Range(0, 8).Select(i => chars[random.Next(chars.Length)]).ToArray());
                while (T("companies").Any(o => o != c && Eq(o[14], c[14])));
            }
            return c[14];
        }

        // C;E;P;  (the aircraft the pilot has booked out are booked in)
        string VALeave(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            foreach (string[] ac in T("fleet").Where(f => f[1] == r[0] && IsTrue(f[17]) && f[18] == pilot[0])) Release(ac);
            T("pilots").Remove(pilot);
            AddEvent(r[0], pilot[1] + " left the airline", pilot[1], 0, "");
            return "OK";
        }

        // C;E;P;  (the VA goes, with everything it holds)
        string VADelete(Req r)
        {
            string[] pilot = Member(r[0], "", r[2], r[1]);
            if (pilot == null) return "ERROR";
            if (!Can(pilot, 9)) return "ERROR - PERMISSION";
            string c = r[0];
            T("companies").RemoveAll(x => x[0] == c);
            T("pilots").RemoveAll(x => x[24] == c);
            T("bases").RemoveAll(x => x[4] == c);
            T("stock").RemoveAll(x => x[1] == c);
            T("fleet").RemoveAll(x => x[1] == c);
            T("cargo").RemoveAll(x => x[2] == c);
            T("jobs").RemoveAll(x => x[1] == c);
            T("events").RemoveAll(x => x[1] == c);
            T("applications").RemoveAll(x => x[1] == c);
            T("pax").RemoveAll(x => x[1] == c);
            T("chat").RemoveAll(x => x[1] == c);
            logos.Remove(c);
            return "OK";
        }

        // ---- helpers ----

        List<string[]> T(string name)
        {
            return tables[name];
        }

        string[] Login(string user, string password, string email)
        {
            if (password == "" || (user == "" && email == "")) return null;
            return T("users").FirstOrDefault(u => u[3] == password && (user == "" || Eq(u[1], user)) && (email == "" || Eq(u[2], email)));
        }

        // The pilot record of a signed-in member of the VA, or null.
        string[] Member(string company, string user, string password, string email)
        {
            string[] u = Login(user, password, email);
            return u == null ? null : T("pilots").FirstOrDefault(p => p[0] == u[0] && p[24] == company);
        }

        static bool Can(string[] pilot, int permission)
        {
            return IsTrue(pilot[9]) || IsTrue(pilot[permission]);
        }

        string[] NewPilot(string[] user, string company, bool founder)
        {
            string now = Now(), flag = founder ? "True" : "False";
            var p = new string[26];
            for (int i = 9; i <= 23; i++) p[i] = flag;
            p[0] = user[0]; p[1] = user[1]; p[2] = user[5];
            p[3] = p[4] = p[5] = p[6] = p[12] = p[25] = "0";
            p[7] = p[13] = now;
            p[8] = "";
            p[24] = company;
            return p;
        }

        string[] Company(string id)
        {
            return T("companies").FirstOrDefault(c => c[0] == id);
        }

        string[] Base(string company, string icao)
        {
            return T("bases").FirstOrDefault(b => b[4] == company && Eq(b[0], icao));
        }

        string[] Job(string company, string id)
        {
            return T("jobs").FirstOrDefault(j => j[1] == company && j[0] == id);
        }

        string[] OpenUniversal(string id)
        {
            return T("universal").FirstOrDefault(u => u[0] == id && u[15] == "Open" && !Expired(u[9]));
        }

        void AddCash(string company, double amount)
        {
            string[] c = Company(company);
            if (c != null) c[2] = N(Num(c[2]) + amount);
        }

        void AddEvent(string company, string desc, string pilot, double amount, string icao)
        {
            T("events").Add(new[] { NewId("events"), company, desc.Replace(";", ","), Now(), pilot, N(amount), icao });
        }

        // Takes up to qty of the job's cargo: first what the VA aircraft carries, then what lies at
        // other airports. Returns how much was taken.
        double Take(string[] job, double qty, string aircraft, string icao)
        {
            var piles = T("cargo").Where(c => c[1] == job[0] && ((aircraft != "" && aircraft != "0" && c[9] == aircraft) || (c[9] == "0" && !Eq(c[3], icao))))
                                  .OrderBy(c => c[9] == "0").ToList();
            double moved = 0;
            foreach (string[] c in piles)
            {
                double take = Math.Min(qty - moved, Num(c[5]));
                if (take <= 0) break;
                c[5] = N(Num(c[5]) - take);
                if (Num(c[5]) <= 0) T("cargo").Remove(c);
                moved += take;
            }
            return moved;
        }

        void Put(string[] job, string icao, double qty)
        {
            string[] pile = T("cargo").FirstOrDefault(c => c[1] == job[0] && c[9] == "0" && Eq(c[3], icao));
            if (pile != null) pile[5] = N(Num(pile[5]) + qty);
            else T("cargo").Add(new[] { NewId("cargo"), job[0], job[1], icao, job[6], N(qty), job[3], job[2], "100", "0" });
        }

        string NewId(string table)
        {
            return (T(table).Select(r => (int)Num(r[0])).DefaultIfEmpty(0).Max() + 1).ToString(Inv);
        }

        static string Lines(IEnumerable<IEnumerable<string>> records)
        {
            return string.Concat(records.Select(r => string.Join(";", r) + BR));
        }

        static string[] Pad(string[] fields, int width)
        {
            var r = new string[Math.Max(width, fields.Length)];
            for (int i = 0; i < r.Length; i++) r[i] = i < fields.Length ? fields[i].Trim() : "";
            return r;
        }

        static bool Expired(string utc)
        {
            DateTime when;
            return DateTime.TryParse(utc, Inv, DateTimeStyles.AssumeUniversal | DateTimeStyles.AdjustToUniversal, out when) && when < DateTime.UtcNow;
        }

        static bool IsTrue(string s)
        {
            return s == "1" || string.Equals(s, "True", StringComparison.OrdinalIgnoreCase);
        }

        static bool Eq(string a, string b)
        {
            return string.Equals(a, b, StringComparison.OrdinalIgnoreCase);
        }

        // Numbers arrive in the client's formats, e.g. " 12,345" from FormatNumber.
        static double Num(string s)
        {
            double d;
            return double.TryParse((s ?? "").Trim(), NumberStyles.Any, Inv, out d) ? d : 0;
        }

        static string N(double d)
        {
            return d.ToString("0.##", Inv);
        }

        static string Now()
        {
            return DateTime.UtcNow.ToString("yyyy-MM-dd HH:mm:ss", Inv);
        }

        sealed class Req
        {
            readonly string[] fields;
            readonly NameValueCollection query;

            public Req(string data, NameValueCollection query)
            {
                fields = data.Split(';');
                this.query = query;
            }

            public string this[int i]
            {
                get { return i < fields.Length ? fields[i].Trim() : ""; }
            }

            // Fields i to the end, as sent (for a last field that may itself hold ";")
            public string Rest(int i)
            {
                return string.Join(";", fields.Skip(i)).Trim();
            }

            public string Query(string key)
            {
                return query[key];
            }
        }
    }
}
