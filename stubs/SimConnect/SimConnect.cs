// Stand-in for Microsoft.FlightSimulator.SimConnect.SimConnect, the managed client through which the
// program talks to the flight simulator (frmFlightTrackerSimConnect, MFS_ACF_Import, frmMain). The
// simulator here is a state file (see SimState.cs); there is no flight model. As with the real
// client, the program is told by a window message that something is waiting, and ReceiveMessage
// then raises the OnRecv* events on the caller's thread.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;
using Timer = System.Threading.Timer;

namespace Microsoft.FlightSimulator.SimConnect
{
    public class SimConnect : IDisposable
    {
        public const uint SIMCONNECT_OBJECT_ID_USER = 0;
        public const uint SIMCONNECT_GROUP_PRIORITY_DEFAULT = 2000000000;

        public delegate void RecvOpenEventHandler(SimConnect sender, SIMCONNECT_RECV_OPEN data);
        public delegate void RecvQuitEventHandler(SimConnect sender, SIMCONNECT_RECV data);
        public delegate void RecvExceptionEventHandler(SimConnect sender, SIMCONNECT_RECV_EXCEPTION data);
        public delegate void RecvEventEventHandler(SimConnect sender, SIMCONNECT_RECV_EVENT data);
        public delegate void RecvEventObjectAddremoveEventHandler(SimConnect sender, SIMCONNECT_RECV_EVENT_OBJECT_ADDREMOVE data);
        public delegate void RecvSimobjectDataEventHandler(SimConnect sender, SIMCONNECT_RECV_SIMOBJECT_DATA data);
        public delegate void RecvAssignedObjectIdEventHandler(SimConnect sender, SIMCONNECT_RECV_ASSIGNED_OBJECT_ID data);
        public delegate void RecvSystemStateEventHandler(SimConnect sender, SIMCONNECT_RECV_SYSTEM_STATE data);

        public event RecvOpenEventHandler OnRecvOpen;
        public event RecvQuitEventHandler OnRecvQuit;
        public event RecvExceptionEventHandler OnRecvException;
        public event RecvEventEventHandler OnRecvEvent;
        public event RecvEventObjectAddremoveEventHandler OnRecvEventObjectAddremove;
        public event RecvSimobjectDataEventHandler OnRecvSimobjectData;
        public event RecvAssignedObjectIdEventHandler OnRecvAssignedObjectId;
        public event RecvSystemStateEventHandler OnRecvSystemState;

        // The simulator's frame rate, at which VISUAL_FRAME requests are answered.
        private const int FrameMilliseconds = 1000 / 30;
        private const uint ExceptionError = 1;
        private static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
        private static readonly MethodInfo WndProc = typeof(Control).GetMethod("WndProc", BindingFlags.Instance | BindingFlags.NonPublic);

        private sealed class Datum
        {
            public string Name;
            public string Units;
            public SIMCONNECT_DATATYPE Type;
        }

        private sealed class Definition
        {
            public readonly List<Datum> Datums = new List<Datum>();
            public Type Struct;
        }

        private readonly object sync = new object();
        private readonly IntPtr hWnd;
        private readonly int userMessage;
        private readonly Control window;
        private readonly List<SIMCONNECT_RECV> queue = new List<SIMCONNECT_RECV>();
        private readonly Dictionary<uint, Definition> definitions = new Dictionary<uint, Definition>();
        private readonly Dictionary<uint, uint> frameRequests = new Dictionary<uint, uint>();
        private readonly Dictionary<uint, string> simEvents = new Dictionary<uint, string>();
        private readonly HashSet<uint> notifiedEvents = new HashSet<uint>();
        private readonly List<KeyValuePair<uint, string>> subscriptions = new List<KeyValuePair<uint, string>>();
        private readonly List<Tuple<uint, string, uint, uint>> inputs = new List<Tuple<uint, string, uint, uint>>();
        private readonly HashSet<uint> inputGroupsOn = new HashSet<uint>();
        private readonly HashSet<uint> aiObjects = new HashSet<uint>();
        private uint nextObjectId = 1;
        private uint? menuEvent;
        private bool paused;
        private bool simStartSent;
        private bool notifyPosted;
        private bool closed;
        private Timer frames;

        // Connects to the running simulator; with no state file there is none, and the program
        // sees the COMException it waits on.
        public SimConnect(string szName, IntPtr hWnd, uint UserEventWin32, WaitHandle hEventHandle, uint ConfigIndex)
        {
            if (!SimState.Running)
                throw new COMException("No simulator is running (no state file at SIMCONNECT_STATE_FILE).", unchecked((int)0x80004005));
            this.hWnd = hWnd;
            userMessage = (int)UserEventWin32;
            window = Control.FromHandle(hWnd);
            lock (sync)
            {
                Enqueue(new SIMCONNECT_RECV_OPEN { dwID = (uint)RecvId.Open });
                frames = new Timer(Frame, null, FrameMilliseconds, FrameMilliseconds);
            }
        }

        /// <summary>
        /// fEpsilon and DatumID are ignored, so each frame sends every datum of the definition; the
        /// real client uses the epsilon to decide whether a change is large enough to report under
        /// the CHANGED flag.
        /// </summary>
        public void AddToDataDefinition(Enum DefineID, string DatumName, string UnitsName, SIMCONNECT_DATATYPE DatumType, float fEpsilon, uint DatumID)
        {
            lock (sync) Def(DefineID).Datums.Add(new Datum { Name = DatumName.Trim(), Units = UnitsName, Type = DatumType });
        }

        public void RegisterDataDefineStruct<T>(Enum dwID)
        {
            lock (sync) Def(dwID).Struct = typeof(T);
        }

        // The user aircraft's data for the definition, every frame from now on.
        public void RequestDataOnSimObject(Enum RequestID, Enum DefineID, uint ObjectID, SIMCONNECT_PERIOD Period, SIMCONNECT_DATA_REQUEST_FLAG Flags, uint origin, uint interval, uint limit)
        {
            // Period, Flags, ObjectID, origin, interval and limit are ignored, and a second call
            // with the same RequestID replaces the first; the real client answers ONCE a single
            // time, stops on NEVER and, with CHANGED, sends data only when it changes.
            lock (sync) frameRequests[Id(RequestID)] = Id(DefineID);
        }

        // Sets the variables of the definition from the structure's fields, in order. The clock
        // variables are left alone, and a variable the state does not give is added only when set
        // to something other than 0 or empty.
        public void SetDataOnSimObject(Enum DefineID, uint ObjectID, SIMCONNECT_DATA_SET_FLAG Flags, object pDataSet)
        {
            lock (sync)
            {
                Definition def;
                if (!definitions.TryGetValue(Id(DefineID), out def)) { Fail(); return; }
                Change(s =>
                {
                    FieldInfo[] fields = Fields(pDataSet.GetType());
                    for (int i = 0; i < Math.Min(fields.Length, def.Datums.Count); i++)
                    {
                        Datum d = def.Datums[i];
                        if (SimState.IsClock(d.Name)) continue;
                        string v = FromField(fields[i].GetValue(pDataSet), d);
                        if (s.Get(d.Name) == null && (v == "" || v == "0")) continue;
                        s.Set(d.Name, v);
                    }
                });
            }
        }

        public void MapClientEventToSimEvent(Enum EventID, string EventName)
        {
            lock (sync) simEvents[Id(EventID)] = EventName;
        }

        public void AddClientEventToNotificationGroup(Enum GroupID, Enum EventID, bool bMaskable)
        {
            lock (sync) notifiedEvents.Add(Id(EventID));
        }

        // With the program the only client, no other group competes for its events.
        public void SetNotificationGroupPriority(Enum GroupID, uint uPriority)
        {
        }

        public void SubscribeToSystemEvent(Enum EventID, string SystemEventName)
        {
            lock (sync) subscriptions.Add(new KeyValuePair<uint, string>(Id(EventID), SystemEventName));
        }

        public void MapInputEventToClientEvent(Enum GroupID, string szInputDefinition, Enum DownEventID, uint DownValue, Enum UpEventID, uint UpValue, bool bMaskable)
        {
            // The up event, its value and bMaskable are dropped, so releasing a key raises nothing
            // here, whereas the real client sends UpEventID with UpValue on release.
            lock (sync) inputs.Add(Tuple.Create(Id(GroupID), Keys(szInputDefinition), Id(DownEventID), DownValue));
        }

        public void SetInputGroupState(Enum GroupID, uint dwState)
        {
            lock (sync)
            {
                if (dwState == (uint)SIMCONNECT_STATE.ON) inputGroupsOn.Add(Id(GroupID));
                else inputGroupsOn.Remove(Id(GroupID));
            }
        }

        // The simulator events the program sends: the zulu clock, pause and the mixture levers
        // (0 to 16383 for 0 to 100 percent). Others change nothing here.
        public void TransmitClientEvent(uint ObjectID, Enum EventID, uint dwData, Enum GroupID, SIMCONNECT_EVENT_FLAG Flags)
        {
            lock (sync)
            {
                string name;
                if (!simEvents.TryGetValue(Id(EventID), out name)) { Fail(); return; }
                name = name.ToUpperInvariant();
                Change(s =>
                {
                    DateTime z = s.Zulu;
                    if (name == "ZULU_HOURS_SET") s.SetZulu(z.Date.AddHours(dwData % 24).Add(new TimeSpan(0, z.Minute, z.Second)));
                    else if (name == "ZULU_MINUTES_SET") s.SetZulu(z.Date.AddHours(z.Hour).AddMinutes(dwData % 60).AddSeconds(z.Second));
                    else if (name == "ZULU_DAY_SET") s.SetZulu(DayOfYear(z.Year, (int)dwData) + z.TimeOfDay);
                    else if (name == "ZULU_YEAR_SET") s.SetZulu(DayOfYear((int)dwData, z.DayOfYear) + z.TimeOfDay);
                    else if (name == "PAUSE_ON") s.Set("PAUSED", "1");
                    else if (name.StartsWith("MIXTURE") && name.EndsWith("_SET"))
                        s.Set("GENERAL ENG MIXTURE LEVER POSITION:" + name.Substring(7, name.Length - 11), ((float)(dwData * 100.0 / 16383)).ToString("R", Inv));
                });
            }
        }

        // Shows a text or a menu (title, prompt and items separated by NUL; empty takes it down).
        // A pick from the menu comes back as EventID with the item's 0-based position.
        public void Text(SIMCONNECT_TEXT_TYPE type, float fTimeSeconds, Enum EventID, string pDataSet)
        {
            lock (sync)
            {
                // fTimeSeconds is ignored, so the text stays in the state until the next call
                // replaces it; the real client takes it down after that many seconds.
                string shown = (pDataSet ?? "").Replace("\0", "\\0").Replace("\r", "\\r").Replace("\n", "\\n");
                if (type == SIMCONNECT_TEXT_TYPE.MENU)
                {
                    menuEvent = shown == "" ? (uint?)null : Id(EventID);
                    Change(s => s.Set("MENU", shown));
                }
                else
                {
                    Change(s => s.Set("TEXT", shown));
                }
            }
        }

        public void AICreateParkedATCAircraft(string szContainerTitle, string szTailNumber, string szAirportID, Enum RequestID)
        {
            lock (sync) CreateAI(szContainerTitle, szTailNumber, szAirportID, RequestID);
        }

        public void AICreateEnrouteATCAircraft(string szContainerTitle, string szTailNumber, int iFlightNumber, string szFlightPlanPath, double dFlightPlanPosition, bool bTouchAndGo, Enum RequestID)
        {
            // The flight number, plan position and touch-and-go flag are ignored, and neither the
            // container title nor the plan file is checked, so an object ID always comes back; the
            // real client raises an exception for a title it cannot find.
            lock (sync) CreateAI(szContainerTitle, szTailNumber, szFlightPlanPath, RequestID);
        }

        public void AISetAircraftFlightPlan(uint ObjectID, string szFlightPlanPath, Enum RequestID)
        {
            lock (sync)
            {
                if (!aiObjects.Contains(ObjectID)) { Fail(); return; }
                Change(s =>
                {
                    string[] ai = (s.Get("AI " + ObjectID) ?? "||").Split('|');
                    s.Set("AI " + ObjectID, ai[0] + "|" + ai[1] + "|" + szFlightPlanPath);
                });
            }
        }

        // Saves the flight: the simulator state, headed by the title and description.
        public void FlightSave(string szFileName, string szTitle, string szDescription, uint Flags)
        {
            lock (sync)
            {
                // Flags are ignored, and the file holds the state text under two lines starting
                // with #, whereas the real client writes a flight file in the simulator's own
                // format.
                try
                {
                    SimState s = SimState.Load();
                    if (s != null) File.WriteAllText(szFileName, "# " + szTitle + Environment.NewLine + "# " + szDescription + Environment.NewLine + s);
                }
                catch (Exception ex) when (ex is IOException || ex is UnauthorizedAccessException)
                {
                    Fail();
                }
            }
        }

        public void WeatherSetModeCustom()
        {
            lock (sync) Change(s => s.Set("WEATHER MODE", "CUSTOM"));
        }

        public void WeatherCreateStation(Enum RequestID, string szICAO, string szName, float lat, float lon, float alt)
        {
            lock (sync) Change(s => s.Set("WEATHER STATION " + szICAO, szName + "|" + lat.ToString("R", Inv) + "|" + lon.ToString("R", Inv) + "|" + alt.ToString("R", Inv)));
        }

        public void WeatherSetObservation(uint Seconds, string szMETAR)
        {
            lock (sync) Change(s => s.Set("METAR", szMETAR));
        }

        public void RequestSystemState(Enum RequestID, string szState)
        {
            lock (sync)
            {
                SimState s = SimState.Load();
                // Only szString is filled, with the state variable of that name or empty, and
                // dwInteger and fFloat stay 0; the real client answers a fixed set of state names
                // and puts numeric answers in those fields.
                Enqueue(new SIMCONNECT_RECV_SYSTEM_STATE { dwID = (uint)RecvId.SystemState, dwRequestID = Id(RequestID), szString = s?.Get(szState) ?? "" });
            }
        }

        // Raises the events for everything that has arrived since the last call.
        public void ReceiveMessage()
        {
            List<SIMCONNECT_RECV> batch;
            lock (sync)
            {
                batch = new List<SIMCONNECT_RECV>(queue);
                queue.Clear();
                notifyPosted = false;
            }
            foreach (SIMCONNECT_RECV m in batch)
            {
                switch ((RecvId)m.dwID)
                {
                    case RecvId.Open: OnRecvOpen?.Invoke(this, (SIMCONNECT_RECV_OPEN)m); break;
                    case RecvId.Quit: OnRecvQuit?.Invoke(this, m); break;
                    case RecvId.Exception: OnRecvException?.Invoke(this, (SIMCONNECT_RECV_EXCEPTION)m); break;
                    case RecvId.Event: OnRecvEvent?.Invoke(this, (SIMCONNECT_RECV_EVENT)m); break;
                    case RecvId.EventObjectAddremove: OnRecvEventObjectAddremove?.Invoke(this, (SIMCONNECT_RECV_EVENT_OBJECT_ADDREMOVE)m); break;
                    case RecvId.SimobjectData: OnRecvSimobjectData?.Invoke(this, (SIMCONNECT_RECV_SIMOBJECT_DATA)m); break;
                    case RecvId.AssignedObjectId: OnRecvAssignedObjectId?.Invoke(this, (SIMCONNECT_RECV_ASSIGNED_OBJECT_ID)m); break;
                    case RecvId.SystemState: OnRecvSystemState?.Invoke(this, (SIMCONNECT_RECV_SYSTEM_STATE)m); break;
                }
            }
        }

        public void Dispose()
        {
            lock (sync)
            {
                closed = true;
                queue.Clear();
                frames?.Dispose();
            }
        }

        // One simulator frame: reads the state, delivers what changed or was asked of it, and
        // answers the frame requests. A state file gone means the simulator has quit.
        private void Frame(object unused)
        {
            lock (sync)
            {
                if (closed) return;
                SimState s;
                try
                {
                    s = SimState.Load();
                }
                catch (IOException)
                {
                    return;
                }
                if (s == null)
                {
                    closed = true;
                    frames.Dispose();
                    Enqueue(new SIMCONNECT_RECV { dwID = (uint)RecvId.Quit });
                    return;
                }

                bool nowPaused = SimState.Number(s.Get("PAUSED")) != 0;
                if (nowPaused != paused && Subscribed("Pause"))
                {
                    paused = nowPaused;
                    SystemEvent("Pause", paused ? 1u : 0u);
                }
                if (!simStartSent && Subscribed("SimStart"))
                {
                    simStartSent = true;
                    SystemEvent("SimStart", 1);
                }

                bool changed = false;
                string key = s.Get("KEY");
                if (key != null)
                {
                    s.Remove("KEY");
                    changed = true;
                    foreach (var input in inputs)
                        if (inputGroupsOn.Contains(input.Item1) && input.Item2 == Keys(key) && notifiedEvents.Contains(input.Item3))
                            Enqueue(new SIMCONNECT_RECV_EVENT { dwID = (uint)RecvId.Event, uEventID = input.Item3, dwData = input.Item4 });
                }
                string pick = s.Get("MENU PICK");
                if (pick != null)
                {
                    s.Remove("MENU PICK");
                    changed = true;
                    if (menuEvent.HasValue)
                    {
                        Enqueue(new SIMCONNECT_RECV_EVENT { dwID = (uint)RecvId.Event, uEventID = menuEvent.Value, dwData = (uint)SimState.Number(pick) });
                        menuEvent = null;
                        s.Set("MENU", "");
                    }
                }
                if (changed) s.Save();

                foreach (uint id in aiObjects.Where(o => s.Get("AI " + o) == null).ToList())
                {
                    aiObjects.Remove(id);
                    SystemEvent("ObjectRemoved", id);
                }

                foreach (var request in frameRequests)
                {
                    Definition def = definitions[request.Value];
                    if (def.Struct == null) continue;
                    Enqueue(new SIMCONNECT_RECV_SIMOBJECT_DATA { dwID = (uint)RecvId.SimobjectData, dwRequestID = request.Key, dwData = new[] { Build(def, s) } });
                }
            }
        }

        // An instance of the registered structure, its fields filled in order from the definition's
        // variables.
        private static object Build(Definition def, SimState s)
        {
            object data = Activator.CreateInstance(def.Struct);
            FieldInfo[] fields = Fields(def.Struct);
            for (int i = 0; i < Math.Min(fields.Length, def.Datums.Count); i++)
                fields[i].SetValue(data, ToField(s.Variable(def.Datums[i].Name), def.Datums[i], fields[i].FieldType));
            return data;
        }

        private static FieldInfo[] Fields(Type t)
        {
            return t.GetFields(BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic).OrderBy(f => f.MetadataToken).ToArray();
        }

        private static bool Radians(Datum d)
        {
            return string.Equals(d.Units?.Trim(), "radians", StringComparison.OrdinalIgnoreCase);
        }

        private static object ToField(string value, Datum d, Type t)
        {
            if (t == typeof(string))
            {
                string text = value ?? "";
                return d.Type == SIMCONNECT_DATATYPE.STRING256 && text.Length > 255 ? text.Substring(0, 255) : text;
            }
            double v = SimState.Number(value);
            if (Radians(d)) v = v * Math.PI / 180;
            if (t == typeof(bool)) return v != 0;
            return Convert.ChangeType(v, t, Inv);
        }

        private static string FromField(object value, Datum d)
        {
            if (value == null || value is string) return (string)value ?? "";
            double v = value is bool ? ((bool)value ? 1 : 0) : Convert.ToDouble(value, Inv);
            if (Radians(d)) v = v * 180 / Math.PI;
            return value is float ? ((float)v).ToString("R", Inv) : v.ToString("R", Inv);
        }

        private void CreateAI(string title, string tail, string where, Enum requestID)
        {
            uint id = nextObjectId++;
            aiObjects.Add(id);
            Change(s => s.Set("AI " + id, title + "|" + tail + "|" + where));
            Enqueue(new SIMCONNECT_RECV_ASSIGNED_OBJECT_ID { dwID = (uint)RecvId.AssignedObjectId, dwRequestID = Id(requestID), dwObjectID = id });
        }

        private void Change(Action<SimState> change)
        {
            SimState s = SimState.Load();
            if (s == null) return;
            change(s);
            s.Save();
        }

        private bool Subscribed(string systemEvent)
        {
            return subscriptions.Any(p => string.Equals(p.Value, systemEvent, StringComparison.OrdinalIgnoreCase));
        }

        private void SystemEvent(string systemEvent, uint data)
        {
            foreach (var p in subscriptions.Where(p => string.Equals(p.Value, systemEvent, StringComparison.OrdinalIgnoreCase)))
            {
                if (systemEvent == "ObjectRemoved")
                    Enqueue(new SIMCONNECT_RECV_EVENT_OBJECT_ADDREMOVE { dwID = (uint)RecvId.EventObjectAddremove, uEventID = p.Key, dwData = data });
                else
                    Enqueue(new SIMCONNECT_RECV_EVENT { dwID = (uint)RecvId.Event, uEventID = p.Key, dwData = data });
            }
        }

        private void Fail()
        {
            // Every failure reports this one code and sets no send ID or index, whereas the real
            // client gives a code for the cause and identifies the call that failed.
            Enqueue(new SIMCONNECT_RECV_EXCEPTION { dwID = (uint)RecvId.Exception, dwException = ExceptionError });
        }

        // Queues a message (a newer frame for a request replaces one not yet received) and tells
        // the window, as the real client does, by sending it the message number it was given.
        private void Enqueue(SIMCONNECT_RECV message)
        {
            var data = message as SIMCONNECT_RECV_SIMOBJECT_DATA;
            int old = data == null ? -1 : queue.FindIndex(m => m is SIMCONNECT_RECV_SIMOBJECT_DATA && ((SIMCONNECT_RECV_SIMOBJECT_DATA)m).dwRequestID == data.dwRequestID);
            if (old >= 0) queue[old] = message;
            else queue.Add(message);
            if (notifyPosted || window == null) return;
            try
            {
                window.BeginInvoke((MethodInvoker)delegate
                {
                    WndProc.Invoke(window, new object[] { Message.Create(hWnd, userMessage, IntPtr.Zero, IntPtr.Zero) });
                });
                notifyPosted = true;
            }
            catch (InvalidOperationException)
            {
            }
        }

        private Definition Def(Enum id)
        {
            Definition def;
            if (!definitions.TryGetValue(Id(id), out def)) definitions[Id(id)] = def = new Definition();
            return def;
        }

        private static uint Id(Enum id)
        {
            return Convert.ToUInt32(id, Inv);
        }

        private static string Keys(string definition)
        {
            return (definition ?? "").Replace(" ", "").ToUpperInvariant();
        }

        private static DateTime DayOfYear(int year, int day)
        {
            int days = DateTime.IsLeapYear(year) ? 366 : 365;
            return new DateTime(year, 1, 1).AddDays(Math.Max(1, Math.Min(day, days)) - 1);
        }
    }
}
