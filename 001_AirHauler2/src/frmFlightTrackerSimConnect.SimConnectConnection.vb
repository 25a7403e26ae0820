' Runs on each tick of a retry timer to open a SimConnect session to the flight simulator, and
' closes a session still held when the tick fires. A successful open maps client events,
' subscribes to system events, lays out three data definitions with their structures, attaches the
' receive handlers, asks for the user aircraft's data every visual frame and enables a hotkey. It
' then marks the form connected, stops the retry timer, optionally restores an autosaved flight
' from the SQLite player database, and starts the polling, weather, position and traffic timers.
' The fsx_simconnect field, Is_Connected and several mode flags hold state that other parts of the
' form read.
#Region "Imports"
Imports Microsoft.VisualBasic.CompilerServices
Imports DevExpress.XtraBars
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports System.Threading
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports DevExpress.XtraGauges.Core.Model
Imports Ionic.Zip
Imports System.Device.Location
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports System.Math
Imports DevExpress.XtraWizard
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Win32
Imports DevExpress.XtraScheduler
Imports GMap.NET.WindowsForms
Imports GMap.NET.CacheProviders
Imports System.Data.OleDb
Imports System.Management
Imports System.Security.Cryptography
#End Region

Partial Public Class frmFlightTrackerSimConnect
    Inherits XtraForm

#Region "SimConnect Procedures"

    ''' <summary>
    ''' Each tick takes one of two paths, chosen by whether fsx_simconnect is Nothing. If the
    ''' session is created but a later call throws a COMException, fsx_simconnect is left set and
    ''' the timer stays enabled. The next tick then takes the Else branch and disposes the session,
    ''' and the tick after that builds a fresh one. A full reconnect therefore takes two ticks after
    ''' such a failure.
    ''' </summary>
    Private Sub TimerConnect_Tick(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
    Handles TimerConnect.Tick

        ' Set before the branch, so this caption also appears briefly on the tick that disposes an
        ' old session.
        barText1.Caption = "Attempting to Connect to FS!"

        ' Nothing means no session exists yet, either on the first attempt or after the Else
        ' branch below has cleared it.
        If fsx_simconnect Is Nothing Then
            Try

                ' SimConnect posts window message WM_USER_SIMCONNECT to this form's handle when
                ' data is waiting. Queued data is only dispatched when that message is handled, so
                ' the number must match the one the form's message processing watches for.
                fsx_simconnect = New SimConnect("AH2", Me.Handle, WM_USER_SIMCONNECT, Nothing, 0)

                ' Listen to connect and quit msgs
                AddHandler fsx_simconnect.OnRecvOpen, AddressOf simconnect_OnRecvOpen
                ' Open and quit handlers are attached first, so whichever of these messages
                ' arrives while messages are pumped later in this method reaches code.
                AddHandler fsx_simconnect.OnRecvQuit, AddressOf simconnect_OnRecvQuit

                '* * TIME EVENTS.
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluDay, "ZULU_DAY_SET")
                ' Binding these client event IDs to the simulator's clock-setting events lets a
                ' later TransmitClientEvent with the same ID change the sim's day, year, minutes
                ' or hours.
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluYear, "ZULU_YEAR_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluMins, "ZULU_MINUTES_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_ZuluHours, "ZULU_HOURS_SET")
                ' Only the hours and minutes events join GROUP_1; day and year stay mapped but
                ' ungrouped. The False argument makes them non-maskable.
                fsx_simconnect.AddClientEventToNotificationGroup(GROUP_ID.GROUP_1, EVENT_ID.EVENT_ZuluHours, False)
                fsx_simconnect.AddClientEventToNotificationGroup(GROUP_ID.GROUP_1, EVENT_ID.EVENT_ZuluMins, False)
                ' System event subscriptions are delivered through the OnRecvEvent handler
                ' attached further down, keyed by the EVENT_ID passed here.
                fsx_simconnect.SubscribeToSystemEvent(EVENT_ID.EVENT_SIM_PAUSED, "Pause")
                fsx_simconnect.SubscribeToSystemEvent(EVENT_ID.EVENT_SimStart, "SimStart")
                ' These two use the myEVENT enumeration rather than EVENT_ID. They arrive as
                ' object add/remove messages, which go to simconnect_OnRecvObjectAddRemove.
                fsx_simconnect.SubscribeToSystemEvent(myEVENT.EVENT_REMOVED_AIRCRAFT, "ObjectRemoved")
                fsx_simconnect.SubscribeToSystemEvent(myEVENT.EVENT_ADDED_AIRCRAFT, "ObjectAdded")

                ' The last argument is the datum ID, and SimConnect packs values in the order they
                ' are added. The Struct1 structure must therefore hold one field per line, in this
                ' order and with matching types: FLOAT32 as Single, INT32 as Integer, STRING256 as
                ' a 256-character fixed string. Inserting or removing a line here means changing
                ' Struct1 at the same position.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "TRAILING EDGE FLAPS LEFT PERCENT", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0, 0)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "Indicated Altitude", "feet", SIMCONNECT_DATATYPE.FLOAT32, 0, 1)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "Airspeed Indicated", "knots", SIMCONNECT_DATATYPE.FLOAT32, 0, 2)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "COM ACTIVE FREQUENCY:1", "MHz", SIMCONNECT_DATATYPE.FLOAT32, 0, 3)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "COM STANDBY FREQUENCY:1", "MHz", SIMCONNECT_DATATYPE.FLOAT32, 0, 4)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "TRANSPONDER CODE:1", "Enum", SIMCONNECT_DATATYPE.FLOAT32, 0, 5)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "NAV OBS:1", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0, 6)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "AUTOPILOT MASTER", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 7)
                ' String variables take an empty unit string, and this one occupies 256 bytes of
                ' the returned block.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "Title", "", SIMCONNECT_DATATYPE.STRING256, 0, 8)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "SIM ON GROUND", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 9)
                ' This is the only INT32 in Struct1, so its matching structure field must be a
                ' 32-bit integer rather than Single.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "NUMBER OF ENGINES", "", SIMCONNECT_DATATYPE.INT32, 0, 10)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:1", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 11)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:2", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 12)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:3", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 13)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GENERAL ENG COMBUSTION:4", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 14)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE ALT ABOVE GROUND", "feet", SIMCONNECT_DATATYPE.FLOAT32, 0, 15)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE LATITUDE", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0, 16)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE LONGITUDE", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0, 17)
                ' Heading, bank and pitch are requested in radians despite the variable names.
                ' Turning one into degrees means multiplying by 180/π, so 1.5708 becomes 90°.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE HEADING DEGREES MAGNETIC", "Radians", SIMCONNECT_DATATYPE.FLOAT32, 0, 18)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE BANK DEGREES", "Radians", SIMCONNECT_DATATYPE.FLOAT32, 0, 19)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PLANE PITCH DEGREES", "Radians", SIMCONNECT_DATATYPE.FLOAT32, 0, 20)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "G FORCE", "GForce", SIMCONNECT_DATATYPE.FLOAT32, 0, 21)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "MAX G FORCE", "GForce", SIMCONNECT_DATATYPE.FLOAT32, 0, 22)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "MIN G FORCE", "GForce", SIMCONNECT_DATATYPE.FLOAT32, 0, 23)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "VERTICAL SPEED", "Feet", SIMCONNECT_DATATYPE.FLOAT32, 0, 24)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "STALL WARNING", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 25)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "OVERSPEED WARNING", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 26)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "LIGHT LANDING", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 27)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GROUND VELOCITY", "knots", SIMCONNECT_DATATYPE.FLOAT32, 0, 28)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "SURFACE TYPE", "Enum", SIMCONNECT_DATATYPE.FLOAT32, 0, 29)
                ' Both times arrive as seconds since midnight in a Single. For example, 45000
                ' seconds is 12 hours 30 minutes.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU TIME", "Second", SIMCONNECT_DATATYPE.FLOAT32, 0, 30)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "LOCAL TIME", "Second", SIMCONNECT_DATATYPE.FLOAT32, 0, 31)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "BRAKE PARKING POSITION", "Position", SIMCONNECT_DATATYPE.FLOAT32, 0, 32)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FLAP SPEED EXCEEDED", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 33)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GEAR SPEED EXCEEDED", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 34)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "GEAR HANDLE POSITION", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 35)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "IS GEAR RETRACTABLE", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 36)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "AMBIENT WIND VELOCITY", "knots", SIMCONNECT_DATATYPE.FLOAT32, 0, 37)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "AMBIENT WIND DIRECTION", "degrees", SIMCONNECT_DATATYPE.FLOAT32, 0, 38)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU DAY OF MONTH", "number", SIMCONNECT_DATATYPE.FLOAT32, 0, 39)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU DAY OF YEAR", "number", SIMCONNECT_DATATYPE.FLOAT32, 0, 40)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU YEAR", "number", SIMCONNECT_DATATYPE.FLOAT32, 0, 41)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU MONTH OF YEAR", "number", SIMCONNECT_DATATYPE.FLOAT32, 0, 42)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ZULU DAY OF WEEK", "number", SIMCONNECT_DATATYPE.FLOAT32, 0, 43)
                ' Tank capacities take datums 44–54 and the matching quantities take 55–65 in the
                ' same tank order. A tank's capacity index plus 11 gives its quantity index, so
                ' left main capacity 47 pairs with quantity 58.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 44)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER2 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 45)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER3 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 46)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT MAIN CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 47)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT AUX CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 48)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT TIP CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 49)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT MAIN CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 50)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT AUX CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 51)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT TIP CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 52)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL1 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 53)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL2 CAPACITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 54)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 55)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER2 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 56)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK CENTER3 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 57)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT MAIN QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 58)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT AUX QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 59)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK LEFT TIP QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 60)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT MAIN QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 61)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT AUX QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 62)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK RIGHT TIP QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 63)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL1 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 64)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TANK EXTERNAL2 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 65)
                ' Multiplying a gallons figure from this block by this value gives pounds, for
                ' example 100 gallons × 6.7 gives 670 lb.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL WEIGHT PER GALLON", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 66)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "FUEL TOTAL QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 67)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "IS SLEW ALLOWED", "Bool", SIMCONNECT_DATATYPE.FLOAT32, 0, 68)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ATC TYPE", "", SIMCONNECT_DATATYPE.STRING256, 0, 69)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "ATC MODEL", "", SIMCONNECT_DATATYPE.STRING256, 0, 70)
                ' Exactly fifteen station weights follow whatever count the aircraft reports, so
                ' the slots past that count are still part of the fixed layout.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION COUNT", "number", SIMCONNECT_DATATYPE.FLOAT32, 0, 71)

                ' The same fifteen weights are defined again in PayloadStruct at datums 0–14. A
                ' station's index there is its Struct1 index minus 72, so station 1 is datum 72
                ' here and 0 there.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:1", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 72)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:2", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 73)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:3", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 74)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:4", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 75)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:5", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 76)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:6", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 77)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:7", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 78)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:8", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 79)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:9", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 80)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:10", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 81)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:11", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 82)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:12", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 83)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:13", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 84)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:14", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 85)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.Struct1, "PAYLOAD STATION WEIGHT:15", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 86)

                ' Mixture lever positions for engines one to four are defined as 64-bit integers
                ' in percent, separately from Struct1.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.MixStruct, "GENERAL ENG MIXTURE LEVER POSITION:1", "Percent", SIMCONNECT_DATATYPE.INT64, 0, 0)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.MixStruct, "GENERAL ENG MIXTURE LEVER POSITION:2", "Percent", SIMCONNECT_DATATYPE.INT64, 0, 1)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.MixStruct, "GENERAL ENG MIXTURE LEVER POSITION:3", "Percent", SIMCONNECT_DATATYPE.INT64, 0, 2)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.MixStruct, "GENERAL ENG MIXTURE LEVER POSITION:4", "Percent", SIMCONNECT_DATATYPE.INT64, 0, 3)
                ' FuelStruct repeats only the eleven tank quantities, in the same order as datums
                ' 55–65 of Struct1. Its index equals the Struct1 index minus 55, so left main is 3
                ' here and 58 there. This lets tank quantities be handled without the whole
                ' Struct1 block.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK CENTER QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 0)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK CENTER2 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 1)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK CENTER3 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 2)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK LEFT MAIN QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 3)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK LEFT AUX QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 4)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK LEFT TIP QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 5)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK RIGHT MAIN QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 6)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK RIGHT AUX QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 7)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK RIGHT TIP QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 8)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK EXTERNAL1 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 9)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.FuelStruct, "FUEL TANK EXTERNAL2 QUANTITY", "Gallons", SIMCONNECT_DATATYPE.FLOAT32, 0, 10)

                ' PayloadStruct holds only the fifteen station weights, which lets payload be
                ' handled on its own.
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:1", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 0)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:2", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 1)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:3", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 2)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:4", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 3)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:5", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 4)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:6", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 5)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:7", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 6)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:8", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 7)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:9", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 8)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:10", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 9)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:11", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 10)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:12", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 11)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:13", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 12)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:14", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 13)
                fsx_simconnect.AddToDataDefinition(DEFINITIONS.PayloadStruct, "PAYLOAD STATION WEIGHT:15", "Pounds", SIMCONNECT_DATATYPE.FLOAT32, 0, 14)

                'Mix Struct
                '=========
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE1_SET, "MIXTURE1_SET")
                ' Client event IDs for setting each engine's mixture, matching the four lever
                ' positions in MixStruct.
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE2_SET, "MIXTURE2_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE3_SET, "MIXTURE3_SET")
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_MIXTURE4_SET, "MIXTURE4_SET")

                ' Register the data structure
                fsx_simconnect.RegisterDataDefineStruct(Of Struct1)(DEFINITIONS.Struct1)
                ' Each registration tells the managed wrapper which .NET structure to unpack a
                ' definition's data into. It must follow every AddToDataDefinition call for that
                ' ID, and the structure's layout must mirror those calls.
                fsx_simconnect.RegisterDataDefineStruct(Of FuelStruct)(DEFINITIONS.FuelStruct)
                fsx_simconnect.RegisterDataDefineStruct(Of PayloadStruct)(DEFINITIONS.PayloadStruct)

                ' catch a simobject data request
                AddHandler fsx_simconnect.OnRecvSimobjectData, AddressOf simconnect_OnRecvSimobjectData

                ' Data for the user aircraft is requested under REQUEST_1 on every visual frame.
                ' The DEFAULT flag sends it even when unchanged, and the trailing zeros set no
                ' delay, interval or limit. Each delivery reaches simconnect_OnRecvSimobjectData,
                ' attached just above, which tells this request apart by its request ID.
                fsx_simconnect.RequestDataOnSimObject(DATA_REQUESTS.REQUEST_1, DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, _
                    SIMCONNECT_PERIOD.VISUAL_FRAME, _
                    SIMCONNECT_DATA_REQUEST_FLAG.DEFAULT, _
                    0, 0, 0)

                ' This handler receives the subscribed system events (pause, sim start) and
                ' GROUP_1 client events, including the hotkey event set up below.
                AddHandler fsx_simconnect.OnRecvEvent, AddressOf simconnect_OnRecvEvent

                ' catch exceptions
                AddHandler fsx_simconnect.OnRecvException, AddressOf simconnect_OnRecvException

                ' catch events
                AddHandler fsx_simconnect.OnRecvEventObjectAddremove, AddressOf simconnect_OnRecvObjectAddRemove

                ' Object IDs that the simulator assigns to objects created by this client arrive
                ' through this handler.
                AddHandler fsx_simconnect.OnRecvAssignedObjectId, AddressOf simconnect_OnRecvAssignedObjectId

#Region "Panel State IDs"
                ' An empty sim event name makes EVENT_INPUT a private client event that drives no
                ' simulator action. It exists only to be raised by the key combination below.
                fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.EVENT_INPUT, "")
                fsx_simconnect.AddClientEventToNotificationGroup(GROUP_ID.GROUP_1, EVENT_ID.EVENT_INPUT, False)
                ' SimConnect ranks lower numbers as higher priority, so one below the default puts
                ' GROUP_1 just ahead of default-priority groups.
                fsx_simconnect.SetNotificationGroupPriority(GROUP_ID.GROUP_1, (SimConnect.SIMCONNECT_GROUP_PRIORITY_DEFAULT - 1))
                ' The key string joins two settings with a plus sign. For example, "Ctrl" and
                ' "F12" give "Ctrl+F12", and pressing that combination raises EVENT_INPUT.
                fsx_simconnect.MapInputEventToClientEvent(INPUT_ID.INPUT_1, HotkeyShortcut1 & "+" & HotkeyShortcut2, EVENT_ID.EVENT_INPUT, 0, vbNull, 0, False)
                ' An input group is inactive until switched on, so without this the hotkey would
                ' never fire.
                fsx_simconnect.SetInputGroupState(INPUT_ID.INPUT_1, SIMCONNECT_STATE.ON)
#End Region

                ' The connection is only reported once every registration above has succeeded. Any
                ' COMException before this point leads to the failure path instead.
                barText1.Caption = "Connected!"
                Is_Connected = True
                ' The success path uses state index 3 and the failure path uses 1.
                StateIndicatorComponent1.StateIndex = 3
                ' Stopping the timer keeps further ticks from reaching the Else branch and
                ' disposing the working session.
                TimerConnect.Enabled = False

                ' When Is_DISCO is set, none of the resume or time-setting steps run. The Else
                ' branch only hides the flight buttons and records fuel levels.
                If Not Is_DISCO Then
                    Try
                        If isWideFS Then
                            If preventFlightLoadViaSimConnect Then
                            Else
                            End If
                        Else
                            If LoadFLTFromPath Then
                            Else
                            End If
                        End If
                    Catch

                    End Try

                    ' Three one-second sleeps with Application.DoEvents in between give roughly
                    ' three seconds before the clock is set or state is written. DoEvents pumps
                    ' the form's message queue during that time, so SimConnect's window messages
                    ' can be dispatched here. That lets the open message and early frame data
                    ' reach their handlers first.
                    For t As Integer = 0 To 2
                        Try
                            Thread.Sleep(1000)
                        Catch
                        End Try
                        Application.DoEvents()
                    Next

                    ' The start time is pushed into the sim only for a fresh flight without
                    ' WideFS. A resumed flight keeps the sim's time as it is.
                    If Not MY_IS_RESUME Then
                        If Not isWideFS Then
                            set_time(StartTime)
                        End If
                    End If

                    ' On resume, only the first row of the Autosave table is read. Its columns
                    ' restore the flight phase and the ad hoc job's route, fleet, times, passenger
                    ' counts and income per class.
                    If MY_IS_RESUME Then
                        Dim AH2_DB_CONNECTION_P As New SQLiteConnection(myPlayerConnectionString)
                        AH2_DB_CONNECTION_P.Open()
                        Dim AH2_READ_COMM_P As New SQLiteCommand("SELECT * FROM Autosave", AH2_DB_CONNECTION_P)
                        Dim AH2_DA_P As SQLiteDataReader = AH2_READ_COMM_P.ExecuteReader()
                        If AH2_DA_P.HasRows Then
                            AH2_DA_P.Read()

                            flight_phase = AH2_DA_P("FlightPhase")
                            myAdHocJob.FromICAO = AH2_DA_P("FromICAO")
                            myAdHocJob.ToICAO = AH2_DA_P("ToICAO")
                            myAdHocJob.FleetId = AH2_DA_P("FleetId")
                            myAdHocJob.takeOffTime = AH2_DA_P("TOTime")
                            myAdHocJob.TotalIncome = AH2_DA_P("AD_TotalIncome")
                            myAdHocJob.TotalPax = AH2_DA_P("AD_TotalPax")
                            myAdHocJob.UsedEco = AH2_DA_P("AD_UsedEco")
                            myAdHocJob.UsedPrem = AH2_DA_P("AD_UsedPrem")
                            myAdHocJob.UsedBus = AH2_DA_P("AD_UsedBus")
                            myAdHocJob.UsedFirst = AH2_DA_P("AD_UsedFirst")
                            myAdHocJob.SectorID = AH2_DA_P("PaxSectorId")
                            myAdHocJob.IncomeEco = AH2_DA_P("AD_IncomeEco")
                            myAdHocJob.IncomePrem = AH2_DA_P("AD_IncomePrem")
                            myAdHocJob.IncomeBus = AH2_DA_P("AD_IncomeBus")
                            myAdHocJob.IncomeFirst = AH2_DA_P("AD_IncomeFirst")
                            myAdHocJob.landingTime = AH2_DA_P("LandingTime")

                            ' Writes the contents of sc1Global onto the user aircraft, using the
                            ' same Struct1 layout as the per-frame request. Any change to the data
                            ' definition above therefore also changes what is written here.
                            fsx_simconnect.SetDataOnSimObject(DEFINITIONS.Struct1, SimConnect.SIMCONNECT_OBJECT_ID_USER, SIMCONNECT_DATA_SET_FLAG.DEFAULT, sc1Global)

                            ' FREEZE FLIGHT
                            fsx_simconnect.MapClientEventToSimEvent(EVENT_ID.KEY_PAUSE_ON, "PAUSE_ON")
                            ' Object 0 addresses the user aircraft, and 0UI is the event's data
                            ' value. The PAUSE_ON mapping is made only on this resume path, just
                            ' before it is first sent.
                            fsx_simconnect.TransmitClientEvent(0, EVENT_ID.KEY_PAUSE_ON, 0UI, GROUP_ID.GROUP_1, SIMCONNECT_EVENT_FLAG.DEFAULT)

                            ' The same three control changes appear in the Is_DISCO branch. Either
                            ' way, the buy-fuel and finish buttons are hidden and the no-load
                            ' label is shown.
                            btnBuyFuel.Visible = False
                            btnFinishFlightMonitoring.Visible = False
                            lblNoLoad.Visible = True

                        Else

                        End If
                        AH2_DA_P.Close()
                        AH2_DB_CONNECTION_P.Close()
                        ' Fuel levels are recorded after a resume attempt whether or not Autosave
                        ' had a row, and also in the Is_DISCO branch. A fresh flight that is
                        ' neither resumed nor flagged skips this call.
                        record_fuel_levels()

                    Else
                    End If

                Else

                    btnBuyFuel.Visible = False
                    btnFinishFlightMonitoring.Visible = False
                    lblNoLoad.Visible = True
                    record_fuel_levels()
                End If


                ' Periodic processing runs every 2000 ms, but only once a session exists. The
                ' failure path below turns it off again.
                TimerFSUIPCProcess.Interval = 2000
                TimerFSUIPCProcess.Enabled = True

                If AH_Generate_Weather Then
                    ' Weather runs at 60000 ms, once a minute, and only when weather generation is
                    ' enabled.
                    TimerWeather.Interval = 60000
                    TimerWeather.Enabled = True
                End If

                TimerUpdatePosition.Enabled = True

                ' Marks the moment of connection as the last firing time for code that measures
                ' elapsed time from it.
                lastFired = Now

                ' Simulator traffic is built once now, and the fleet timer then keeps showing it.
                If showFSTraffic Then
                    do_Generate_FS_Aircraft()
                    TimerShowFleet.Enabled = True
                End If

            Catch ex As COMException
                ' Only COMException is caught here, which covers the constructor failing when the
                ' simulator is not running. Other exception types leave this handler uncaught.
                ' TimerConnect is never disabled on this path, so the next tick retries.
                Console.WriteLine(ex.ToString)
                barText1.Caption = "Waiting to Connect"
                StateIndicatorComponent1.StateIndex = 1
                Is_Connected = False
                TimerFSUIPCProcess.Enabled = False
                lblNoLoad.Visible = False
                btnFinishFlightMonitoring.Visible = True

            End Try
        Else
            ' Reached only while the retry timer fires with a session still held. Disposing it and
            ' clearing the field lets the following tick build a new session from scratch.
            Is_Connected = False
            fsx_simconnect.Dispose()
            fsx_simconnect = Nothing
        End If

    End Sub

#End Region


End Class
