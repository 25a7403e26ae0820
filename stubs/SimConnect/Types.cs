// Stand-in for Microsoft.FlightSimulator.SimConnect (the managed SimConnect client of the
// simulator): the enumerations and received-message classes the program uses. The client itself
// is in SimConnect.cs; the simulator it talks to is the state file described in SimState.cs.
namespace Microsoft.FlightSimulator.SimConnect
{
    public enum SIMCONNECT_DATATYPE
    {
        INT32,
        INT64,
        FLOAT32,
        STRING256,
    }

    public enum SIMCONNECT_PERIOD
    {
        VISUAL_FRAME,
    }

    public enum SIMCONNECT_DATA_REQUEST_FLAG
    {
        DEFAULT,
    }

    public enum SIMCONNECT_DATA_SET_FLAG
    {
        DEFAULT,
    }

    public enum SIMCONNECT_EVENT_FLAG
    {
        DEFAULT,
        GROUPID_IS_PRIORITY,
    }

    public enum SIMCONNECT_TEXT_TYPE
    {
        PRINT_WHITE,
        MENU,
    }

    public enum SIMCONNECT_STATE
    {
        ON = 1,
    }

    // The program only creates one (frmFlightTrackerSimConnect.SC_Add_Parked) and never fills it.
    public struct SIMCONNECT_DATA_INITPOSITION
    {
    }

    internal enum RecvId : uint
    {
        Exception = 1,
        Open,
        Quit,
        Event,
        EventObjectAddremove,
        SimobjectData,
        AssignedObjectId,
        SystemState,
    }

    public class SIMCONNECT_RECV
    {
        // Which kind of message this is.
        public uint dwID;
    }

    public class SIMCONNECT_RECV_OPEN : SIMCONNECT_RECV
    {
    }

    public class SIMCONNECT_RECV_EXCEPTION : SIMCONNECT_RECV
    {
        public uint dwException;
    }

    public class SIMCONNECT_RECV_EVENT : SIMCONNECT_RECV
    {
        public uint uEventID;
        public uint dwData;
    }

    public class SIMCONNECT_RECV_EVENT_OBJECT_ADDREMOVE : SIMCONNECT_RECV_EVENT
    {
    }

    public class SIMCONNECT_RECV_SIMOBJECT_DATA : SIMCONNECT_RECV
    {
        public uint dwRequestID;
        // One element: an instance of the structure registered for the requested definition.
        public object[] dwData;
    }

    public class SIMCONNECT_RECV_ASSIGNED_OBJECT_ID : SIMCONNECT_RECV
    {
        public uint dwRequestID;
        public uint dwObjectID;
    }

    public class SIMCONNECT_RECV_SYSTEM_STATE : SIMCONNECT_RECV
    {
        public uint dwRequestID;
        public string szString;
    }
}
