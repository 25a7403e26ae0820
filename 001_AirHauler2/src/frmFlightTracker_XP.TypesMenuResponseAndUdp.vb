' Defines the data layouts exchanged with SimConnect, and the in-sim menu handler, UDP sender and
' connection check of the flight tracker form. Private enums supply the numbers used for data
' definitions, requests, client events, input and groups. The public structures carry sim
' variables, mixture settings, panel flags, jobs, mission progress and AI aircraft. menu_response
' is a state machine over the shared fields CurrentMenu, CurrentMenuPage and CurrentMenuSubPage:
' each branch reads the pressed line number, updates those fields, then calls a show_ routine that
' draws the next page, so the next press is routed by the new page. XP_send_via_udp pushes
' fixed-width text over UDP, and a timer calls XP_Check_Connected to show link state from the age
' of the last received packet.
Imports System
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports Ionic
Imports System.ComponentModel

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Members count from 0 (Struct1 is 0, MixStruct is 1), and each name matches a structure
    ''' declared further down.
    ''' </summary>
    Private Enum DEFINITIONS
        Struct1
        MixStruct
    End Enum

    Private Enum DATA_REQUESTS
        REQUEST_1
    End Enum

    ''' <summary>
    ''' Members count from 0 in declaration order, so EVENT_FLAPSup is 0 and KEY_MIXTURE_RICH is 23.
    ''' Inserting a member in the middle shifts every later number, which matters wherever these
    ''' values are stored or compared as integers.
    ''' </summary>
    Private Enum EVENT_ID
        EVENT_FLAPSup
        EVENT_FLAPSdn
        EVENT_COM1co
        EVENT_COM1SBset
        EVENT_XPONDer
        EVENT_NAV1OBS
        EVENT_APon
        EVENT_APoff
        EVENT_LIGHTSset
        EVENT_MENU_1
        EVENT_MISSION_TEXT
        EVENT_INPUT
        EVENT_ZuluMins
        EVENT_ZuluHours
        EVENT_ZuluDay
        EVENT_ZuluYear
        EVENT_SIM_PAUSED
        EVENT_SimStart
        KEY_PAUSE_ON
        KEY_MIXTURE1_SET
        KEY_MIXTURE2_SET
        KEY_MIXTURE3_SET
        KEY_MIXTURE4_SET
        KEY_MIXTURE_RICH
    End Enum

    Private Enum INPUT_ID
        INPUT_1
    End Enum

    Private Enum GROUP_ID
        GROUP_1
    End Enum

    ''' <summary>
    ''' One recorded point of the flight path: latitude and longitude plus the speed and altitude at
    ''' that moment.
    ''' </summary>
    Public Structure FlightBreadcrumb
        Dim lat As Double
        Dim lon As Double
        Dim speed As Double
        Dim alt As Double
    End Structure

    ''' <summary>
    ''' Values are set explicitly with gaps (0, 2, 4), so Obs and Setting do not follow the default
    ''' 0, 1, 2 numbering. Any integer cast to this type must use these exact values.
    ''' </summary>
    Public Enum TestEnum
        Create = 0
        Obs = 2
        Setting = 4
    End Enum

    ''' <summary>
    ''' Counts from 0: REQUEST_AC is 0, ASSIGN_FP 1, REQUEST_INFO 2 and REQUEST_INFO_2 3.
    ''' </summary>
    Public Enum myDATA
        REQUEST_AC
        ASSIGN_FP
        REQUEST_INFO
        REQUEST_INFO_2
    End Enum

    ''' <summary>
    ''' Every field is an Int32, so the structure marshals as a flat block of 32-bit integers, one
    ''' per panel item, in declaration order.
    ''' </summary>
    Public Structure FailStruct
        Public Partial_Panel_ADF As Int32
        Public Partial_Panel_Airspeed As Int32
        Public Partial_Panel_Altimeter As Int32
        Public Partial_Panel_Attitude As Int32
        Public Partial_Panel_Comm As Int32
        Public Partial_Panel_Electrical As Int32
        Public Partial_Panel_Heading As Int32
        Public Partial_Panel_Transponder As Int32
        Public Partial_Panel_Nav As Int32
        Public Partial_Panel_Pitot As Int32
        Public Partial_Panel_Vacuum As Int32
    End Structure
    ''' <summary>
    ''' Id is Integer but JobId is Double, and Distance and Expiry are held as strings, so any
    ''' arithmetic or date comparison on them needs parsing first.
    ''' </summary>
    Public Structure JobRecord
        Dim Id As Integer
        Dim JobId As Double
        Dim FromICAO As String
        Dim ToICAO As String
        Dim Distance As String
        Dim CargoDesc As String
        Dim Expiry As String
        Dim Quantity As Double
        Dim Delivered As Double
    End Structure

    ''' <summary>
    ''' Groups a waypoint's target fields, prefixed M_, with the fields that record whether, when
    ''' and at what altitude it was reached.
    ''' </summary>
    Public Structure MissionWaypointStruct
        Dim Id As Integer
        Dim Number As Integer
        Dim Reached As Boolean
        Dim ReachedTime As DateTime
        Dim ReachedAlt As Double
        Dim Passed As Boolean
        Dim M_Lat As Double
        Dim M_Lon As Double
        Dim M_MaxAlt As Double
        Dim M_MaxDistance As Integer
    End Structure
    ''' <summary>
    ''' Counters such as AGLBusts sit beside matching flags such as IsAGLBustedFlag. Being a
    ''' Structure, a copy taken from a field or list is independent, so changes must be written back
    ''' to take effect.
    ''' </summary>
    Public Structure MissionData
        Dim id As Integer
        Dim type As Integer
        Dim CurrWP As Integer
        Dim flag As Boolean
        Dim completionFlag As Boolean
        Dim arrivedFlag As Boolean
        Dim timeAllowed As Integer
        Dim failFlag As Boolean
        Dim fromICAO As String
        Dim toICAO As String
        Dim timeElapsed As Integer
        Dim lightsOff As Boolean
        Dim MaxAGL As Double
        Dim AGLBusts As Integer
        Dim LightsBusts As Integer
        Dim IsAGLBustedFlag As Boolean
        Dim IsLightsBusted As Boolean
        Dim LastEventTime As DateTime
        Dim LastMessageTime As DateTime
    End Structure

    ''' <summary>
    ''' Four Int32 values in sequence. SimConnect copies returned data into a structure by position,
    ''' so the field order and sizes must match the order of the entries in the matching data
    ''' definition.
    ''' </summary>
    Public Structure MixStruct
        Dim mix1 As Int32
        Dim mix2 As Int32
        Dim mix3 As Int32
        Dim mix4 As Int32
    End Structure
    ''' <summary>
    ''' ObjectId is UInt32 to hold SimConnect's unsigned object IDs. Like the other structures this
    ''' is a value type, so flags such as Created or needsUpdate set on a copy are lost unless the
    ''' copy is stored back.
    ''' </summary>
    Public Structure SC_Aircraft
        Dim FleetId As Integer
        Dim AircraftType As String
        Dim Registry As String
        Dim Created As Boolean
        Dim ObjectId As UInt32
        Dim Type As Integer
        Dim Lat As Double
        Dim Lon As Double
        Dim Alt As Double
        Dim Heading As Double
        Dim startICAO As String
        Dim endICAO As String
        Dim StartTime As Date
        Dim EndTime As Date
        Dim inFlight As Boolean
        Dim AI_DetailId As Integer
        Dim needsUpdate As Boolean
    End Structure

    ''' <summary>
    ''' Receives one data block from SimConnect, which fills fields strictly by position. Adding,
    ''' removing or reordering a field here must be matched by the same change in the order the data
    ''' definition is built, or every later value is read from the wrong offset.
    ''' </summary>
    Public Structure Struct1
        Dim flapsx As Single   ' results returned for each SimConnect object variable
        Dim altitudex As Single
        Dim IASx As Single
        Dim com1x As Single
        Dim com1sbx As Single
        Dim xponderx As Single
        Dim nav1obsx As Single
        Dim aponoffx As Single
        ''' <summary>
        ''' ByValTStr with SizeConst 256 makes the string an inline fixed-size buffer, so it takes a
        ''' fixed slot and the offsets of the fields after it stay stable.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> Public Titlex As String
        Dim simOnGroundx As Single
        ''' <summary>
        ''' numberOfEnginesx is a 32-bit Integer among Single fields, so its definition entry must
        ''' use a 32-bit integer type for the following fields to line up.
        ''' </summary>
        Dim numberOfEnginesx As Integer
        Dim Engine1Onx As Single
        Dim Engine2Onx As Single
        Dim Engine3Onx As Single
        Dim Engine4Onx As Single
        Dim AltAboveGroundx As Single
        Dim latitudex As Single
        Dim longitudex As Single
        Dim headingRADx As Single
        Dim bankAngleRADx As Single
        Dim pitchAngleRADx As Single
        Dim gForcex As Single
        Dim MaxgForcex As Single
        Dim MingForcex As Single
        Dim VerticalSpeedx As Single
        Dim StallWarningx As Single
        Dim OverspeedWarningx As Single
        Dim LightLandingx As Single
        Dim GroundVelx As Single
        Dim SurfaceTypex As Single
        Dim ZuluSecondsx As Single
        Dim LocalSecondsx As Single
        Dim ParkingBreakPosition0_32_x As Single
        Dim FlapSpeedExceededx As Single
        Dim GearSpeedExceededx As Single
        Dim GearHandlePositionx As Single
        Dim GearRetractable As Single
        Dim WindVelocityx As Single
        Dim WindDirectionx As Single
        Dim ZuluDayOfMonth As Single
        Dim ZuluDayOfYear As Single
        Dim ZuluYear As Single
        Dim ZuluMonthOfYear As Single
        Dim ZuluDayOfWeek As Single 'start new ones
        Dim Fuel_Capacity_Center As Single
        Dim Fuel_Capacity_Center2 As Single
        Dim Fuel_Capacity_Center3 As Single
        Dim Fuel_Capacity_Left_Main As Single
        Dim Fuel_Capacity_Left_Aux As Single
        Dim Fuel_Capacity_Left_Tip As Single
        Dim Fuel_Capacity_Right_Main As Single
        Dim Fuel_Capacity_Right_Aux As Single
        Dim Fuel_Capacity_Right_Tip As Single
        Dim Fuel_Capacity_External1 As Single
        Dim Fuel_Capacity_External2 As Single
        Dim Fuel_Quantity_Center As Single
        Dim Fuel_Quantity_Center2 As Single
        Dim Fuel_Quantity_Center3 As Single
        Dim Fuel_Quantity_Left_Main As Single
        Dim Fuel_Quantity_Left_Aux As Single
        Dim Fuel_Quantity_Left_Tip As Single
        Dim Fuel_Quantity_Right_Main As Single
        Dim Fuel_Quantity_Right_Aux As Single
        Dim Fuel_Quantity_Right_Tip As Single
        Dim Fuel_Quantity_External1 As Single
        Dim Fuel_Quantity_External2 As Single
        Dim Fuel_Weight_Per_Gallon As Single
        Dim Fuel_Total_Quantity_Gallons As Single
        ''' <summary>
        ''' A Boolean marshals by default as a 4-byte Win32 BOOL, so it takes four bytes in the
        ''' block, not one.
        ''' </summary>
        Public IS_SLEW_ALLOWED As Boolean
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> Public ATC_TYPE As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=256)> Public ATC_MODEL As String
        ''' <summary>
        ''' The mixture fields are Int32 rather than Single, so their definition entries must be
        ''' 32-bit integers.
        ''' </summary>
        Dim Mixture1 As Int32
        Dim Mixture2 As Int32
        Dim Mixture3 As Int32
        Dim Mixture4 As Int32
    End Structure

    ''' <summary>
    ''' Handles one press in the in-sim menu, where myVal is the line number chosen on the page now
    ''' drawn. It dispatches on CurrentMenu, then on CurrentMenuPage. Most list pages share one
    ''' pattern: MenuItemBackRegister(myVal) and MenuItemForwardRegister(myVal) are tested first to
    ''' page through the list held in CurrentMenuSubPage, and any other line is a selection whose ID
    ''' comes from menuItemIDRegister(myVal). Every branch sets the page fields before the show_
    ''' call, so the next press is routed by the page now displayed.
    ''' </summary>
    Public Sub menu_response(ByVal myVal As Integer)
        Select Case CurrentMenu
            Case 0  'local menu selected
                Select Case CurrentMenuPage
                    Case 1  'on base menu

                        Select Case myVal
                            Case 1 'User chosen move to next page
                                CurrentMenu = 0
                                CurrentMenuPage = 2
                                show_AH_Menu(0, 2)
                            Case 2 'User chosen move to next page
                                CurrentMenu = 0
                                CurrentMenuPage = 3
                                show_AH_Menu(0, 3)
                            Case 3 'User chosen move to next page
                                CurrentMenu = 0
                                CurrentMenuPage = 4
                                show_AH_Menu(0, 4)
                            Case 4 'User chosen move to next page
                                CurrentMenu = 0
                                CurrentMenuPage = 5
                                show_AH_Menu(0, 5)
                            Case 5 'User chosen move to next page
                                CurrentMenu = 0
                                CurrentMenuPage = 6
                                show_AH_Menu(0, 6)
                            Case 6 'User chosen move to next page
                                CurrentMenu = 0
                                CurrentMenuPage = 7
                                CurrentMenuSubPage = 0
                                show_AH_Menu(0, 7)
                            Case 7
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                        End Select

                    Case 2  'open JOBS menu
                        If Not isPax Then
                            ' The back test runs before the line numbers, so a line registered as
                            ' back wins over whatever number it has.
                            If MenuItemBackRegister(myVal) = True Then
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                            Else
                                Select Case myVal
                                    Case 1 'do flt ops menu
                                        CurrentMenu = 0
                                        CurrentMenuPage = 9
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu_page_9(0)
                                    Case 2
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    Case 3
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    Case 4
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                End Select
                            End If
                        Else  'pax system
                            If MenuItemBackRegister(myVal) = True Then
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                            Else
                                Select Case myVal
                                    Case 1 'do flt ops menu
                                        CurrentMenu = 0
                                        CurrentMenuPage = 200
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu_page_200(0)
                                    Case 2
                                        CurrentMenu = 0
                                        CurrentMenuPage = 9
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu_page_9(0)
                                    Case 3
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    Case 4
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                    Case 5
                                        CurrentMenu = 0
                                        CurrentMenuPage = 1
                                        show_AH_Menu(0, 1)
                                End Select
                            End If
                        End If

                    Case 3   'GPS menu
                        ' Back at sub-page 0 leaves for the base page; at a later sub-page it
                        ' steps one screen back. For example, at sub-page 2, back sets 1 and
                        ' redraws page 3 at that screen. Forward raises the sub-page with no upper
                        ' limit checked in this method.
                        If MenuItemBackRegister(myVal) = True Then
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_3(CurrentMenuSubPage)
                                ' Exit Select leaves the Select on CurrentMenuPage, and since
                                ' nothing follows it, the method ends.
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                            End If

                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_3(CurrentMenuSubPage)
                            Exit Select
                        Else 'A waypoint has been selected - create FPL!
                            ' Saving the list position lets page 30 return to this list. Page 30
                            ' restores PrevMenu and PrevMenuPage but resets the sub-page to 0. The
                            ' chosen ID is kept in currentID for later handlers.
                            PrevMenu = CurrentMenu
                            PrevMenuPage = CurrentMenuPage
                            PrevMenuSubPage = CurrentMenuSubPage
                            CurrentMenu = 0
                            CurrentMenuPage = 30
                            CurrentMenuSubPage = 0
                            currentID = menuItemIDRegister(myVal)
                            Show_AH_Menu_Page_30(menuItemIDRegister(myVal))
                        End If

                    Case 4 'GPS SUB
                        'only handle arrows for when count > 8
                        If myVal < 8 And myVal < menuItemIDRegister.Count + 1 Then
                            If MenuItemBackRegister(myVal) = True Then
                                If CurrentMenuSubPage > 0 Then
                                    CurrentMenuSubPage -= 1
                                    If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                    show_AH_Menu_page_4(CurrentMenuSubPage)
                                    Exit Select
                                Else
                                    CurrentMenu = 0
                                    CurrentMenuPage = 1
                                    show_AH_Menu(0, 1)
                                End If
                            ElseIf MenuItemForwardRegister(myVal) = True Then
                                CurrentMenuSubPage += 1
                                show_AH_Menu_page_4(CurrentMenuSubPage)
                                Exit Select
                            Else 'do WP
                                ' Opens the same detail page 100 as the weather reports on page 7;
                                ' the saved position lets page 100's back line return here.
                                PrevMenu = CurrentMenu
                                PrevMenuPage = CurrentMenuPage
                                PrevMenuSubPage = CurrentMenuSubPage
                                CurrentMenu = 0
                                CurrentMenuPage = 100
                                CurrentMenuSubPage = 0
                                currentID = menuItemIDRegister(myVal)
                                Show_AH_Menu_Page_100(menuItemIDRegister(myVal))
                            End If
                        End If
                    Case 5 'go to flt ops submenu? 
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_9(CurrentMenuSubPage)
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                CurrentMenuSubPage = 0
                                show_AH_Menu(0, 1)
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_9(CurrentMenuSubPage)
                            Exit Select
                        Else
                            Select Case myVal
                                Case 1
                                    ' The Console lines only write trace text and do not affect
                                    ' menu state.
                                    Console.WriteLine(">>>>> Ops Menu 0")
                                    CurrentMenu = 0
                                    CurrentMenuPage = 300
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu_page_300(CurrentMenuSubPage)
                                Case 2
                                    Console.WriteLine(">>>>> Ops Menu 1")
                                    CurrentMenu = 0
                                    CurrentMenuPage = 301
                                    CurrentMenuSubPage = 0
                                    show_AH_Menu_page_301(CurrentMenuSubPage)
                                Case 3

                                    Console.WriteLine(">>>>> Ops Menu 2")
                                    CurrentMenu = 0
                                    CurrentMenuPage = 1
                                    show_AH_Menu(0, 1)
                            End Select
                        End If
                    ' Any press on this page returns to the base page.
                    Case 6  'warzone not rdy yet
                        CurrentMenu = 0
                        CurrentMenuPage = 1
                        show_AH_Menu(0, 1)

                    Case 7  'weather report menu
                        If myVal < 9 And myVal < menuItemIDRegister.Count + 1 Then

                            If MenuItemBackRegister(myVal) = True Then
                                '--goto prev page?
                                If CurrentMenuSubPage > 0 Then
                                    CurrentMenuSubPage -= 1
                                    If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                    show_AH_Menu_page_7(CurrentMenuSubPage)
                                    Exit Select
                                Else
                                    CurrentMenu = 0
                                    CurrentMenuPage = 1
                                    show_AH_Menu(0, 1)
                                End If
                            ElseIf MenuItemForwardRegister(myVal) = True Then
                                '--goto next page?
                                CurrentMenuSubPage += 1
                                show_AH_Menu_page_7(CurrentMenuSubPage)
                                Exit Select
                            Else
                                'do the selected weather report
                                PrevMenu = CurrentMenu
                                PrevMenuPage = CurrentMenuPage
                                PrevMenuSubPage = CurrentMenuSubPage
                                CurrentMenu = 0
                                CurrentMenuPage = 100
                                CurrentMenuSubPage = 0
                                currentID = menuItemIDRegister(myVal)
                                Show_AH_Menu_Page_100(menuItemIDRegister(myVal))
                            End If
                        End If
                    Case 8  '  note tests page
                        Select Case myVal
                            Case 2
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                        End Select

                    Case 9 'JOBS page 2 (ops) - show flt ops menu items no jobs
                        ' Back at the first screen and any non-paging line both return to jobs
                        ' page 2 with the sub-page cleared, not to the base page.
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_9(CurrentMenuSubPage)
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 2
                                CurrentMenuSubPage = 0
                                show_AH_Menu(0, 2)
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_9(CurrentMenuSubPage)
                            Exit Select
                        Else
                            CurrentMenu = 0
                            CurrentMenuPage = 2
                            CurrentMenuSubPage = 0
                            show_AH_Menu(0, 2)
                        End If
                    ' Back goes straight to the base page. Otherwise the engine state decides:
                    ' with any engine running, page 102 is drawn while CurrentMenuPage stays 20,
                    ' so the next press is handled by this branch again.
                    Case 20 'ops menu - show start flight for cargojets - pax flight? 
                        If MenuItemBackRegister(myVal) = True Then
                            'show the crewsheet page
                            CurrentMenu = 0
                            CurrentMenuPage = 1
                            CurrentMenuSubPage = 0
                            show_AH_Menu(0, 1)

                            Exit Select
                        Else
                            'first need to check if engines are started??
                            Dim checkEngines As Boolean

                            ' Or evaluates all four flags, and any nonzero value counts as
                            ' started. For example, Engine1On 0 and Engine2On 1 gives True.
                            checkEngines = (SimConnectBased_Functions.s1.Engine1On <> 0 Or SimConnectBased_Functions.s1.Engine2On <> 0 Or SimConnectBased_Functions.s1.Engine3On <> 0 Or SimConnectBased_Functions.s1.Engine4On <> 0)
                            If checkEngines Then
                                CurrentMenu = 0
                                CurrentMenuPage = 20
                                CurrentMenuSubPage = 0
                                Show_AH_Menu_Page_102()
                            Else
                                'engines not started yet
                                Select Case myVal
                                    Case 0 'load ops page 1 - jobs generator?
                                        CurrentMenu = 0
                                        CurrentMenuPage = 21
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu_page_21(CurrentMenuSubPage)
                                    Case 1 'GPS gen?
                                        CurrentMenu = 0
                                        CurrentMenuPage = 22
                                        CurrentMenuSubPage = 0
                                        show_AH_Menu(0, 22)
                                    Case 2
                                End Select
                            End If
                        End If
                    ' Pages like the other lists; a selection saves the position and opens page
                    ' 120 with the chosen ID.
                    Case 21 'ops with engines started, back to start Jobs / create flight
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_21(CurrentMenuSubPage)
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_21(CurrentMenuSubPage)
                            Exit Select
                        Else 'do flight problem?
                            PrevMenu = CurrentMenu
                            PrevMenuPage = CurrentMenuPage
                            PrevMenuSubPage = CurrentMenuSubPage
                            CurrentMenu = 0
                            CurrentMenuPage = 120
                            CurrentMenuSubPage = 0
                            currentID = menuItemIDRegister(myVal)
                            Show_AH_Menu_Page_120(menuItemIDRegister(myVal))
                        End If
                    ' Mirrors page 21: a selection saves the position and opens page 130 with the
                    ' chosen ID.
                    Case 22
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_22(CurrentMenuSubPage)
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 1
                                show_AH_Menu(0, 1)
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_22(CurrentMenuSubPage)
                            Exit Select
                        Else 'do flight problem?
                            PrevMenu = CurrentMenu
                            PrevMenuPage = CurrentMenuPage
                            PrevMenuSubPage = CurrentMenuSubPage
                            CurrentMenu = 0
                            CurrentMenuPage = 130
                            CurrentMenuSubPage = 0
                            currentID = menuItemIDRegister(myVal)
                            show_AH_Menu_Page_130(menuItemIDRegister(myVal))
                        End If
                    Case 100 'accept a flight page - this shows when the weather report screen shows
                        If MenuItemBackRegister(myVal) = True Then
                            CurrentMenu = PrevMenu
                            CurrentMenuPage = PrevMenuPage
                            CurrentMenuSubPage = PrevMenuSubPage
                            show_AH_Menu(CurrentMenu, CurrentMenuPage)
                            Exit Select
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            Exit Select
                        Else 'a selection has been made on the accept / reject scr
                            Select Case myVal
                                Case 1 'accept the flight!
                                    ' currentID was set from menuItemIDRegister when page 100 was
                                    ' entered, so it names the item shown on screen. On a False
                                    ' result, page 100 is redrawn for the same ID with the state
                                    ' unchanged.
                                    Dim success As Boolean = menu_accept_job(currentID)
                                    If success = True Then
                                        ' The saved position is kept, so the next press on page
                                        ' 101 returns to the list the job was picked from.
                                        CurrentMenu = 0
                                        CurrentMenuPage = 101 'go to the return page
                                        CurrentMenuSubPage = 0
                                        Show_AH_Menu_Page_101()
                                        Exit Select
                                    Else
                                        Show_AH_Menu_Page_100(currentID)
                                    End If
                            End Select
                        End If
                    ' Any press restores the saved menu and page but starts that list at screen 0,
                    ' so the earlier sub-page is not kept.
                    Case 101 'assigned  flts screen - set the menu back to the CurrentMenu
                        CurrentMenu = PrevMenu
                        CurrentMenuPage = PrevMenuPage
                        CurrentMenuSubPage = 0
                        show_AH_Menu(CurrentMenu, CurrentMenuPage)
                        Exit Select
                    ' Draws page 20 without changing CurrentMenuPage, so the state still reads 102
                    ' and the next press comes here again.
                    Case 102 'show start flight options
                        show_AH_Menu(0, 20)
                        Exit Select
                    Case 120 'loading FO page
                        If MenuItemBackRegister(myVal) = True Then
                            CurrentMenu = PrevMenu
                            CurrentMenuPage = PrevMenuPage
                            CurrentMenuSubPage = PrevMenuSubPage
                            show_AH_Menu(CurrentMenu, CurrentMenuPage)
                            Exit Select
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            Exit Select
                        Else 'a selection has been made on the accept / reject scr
                            Select Case myVal
                                Case 1 'accept the cargo!
                                    Dim success As Boolean = menu_load_cargo(currentID)

                                    ' Any press on page 121 goes straight back to the base
                                    ' menu, not to the saved position.
                                    If success = True Then
                                        CurrentMenu = 0
                                        CurrentMenuPage = 121 'go to the loading page
                                        CurrentMenuSubPage = 0
                                        Show_AH_Menu_Page_121()
                                        Exit Select
                                    Else
                                        ' The sub-page was cleared to 0 on entry to page 120, so
                                        ' this redraws the first page of the loading list.
                                        ' CurrentMenuPage is set to 21, so the next press is
                                        ' handled by the list branch.
                                        CurrentMenu = 0
                                        CurrentMenuPage = 21
                                        show_AH_Menu_page_21(CurrentMenuSubPage)
                                    End If
                            End Select

                        End If
                    ' Any press on this page returns to the base page.
                    Case 121
                        'loading flight is running
                        CurrentMenu = 0
                        CurrentMenuPage = 1
                        show_AH_Menu(0, 1)

                    ' Works like page 120, except that the accept line is 0 and it calls
                    ' menu_unload_cargo with currentID.
                    Case 130
                        If MenuItemBackRegister(myVal) = True Then
                            CurrentMenu = PrevMenu
                            CurrentMenuPage = PrevMenuPage
                            CurrentMenuSubPage = PrevMenuSubPage
                            show_AH_Menu(CurrentMenu, CurrentMenuPage)
                            Exit Select
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            Exit Select
                        Else 'a selection has been made on the accept / reject scr
                            Select Case myVal

                                Case 0 'accept the cargo!
                                    If menu_unload_cargo(currentID) Then
                                        CurrentMenu = 0
                                        CurrentMenuPage = 131 'go to the loading page
                                        CurrentMenuSubPage = 0
                                        Show_AH_Menu_Page_131()
                                        Exit Select
                                    Else
                                        ' The sub-page was cleared to 0 on entry to page 130, so
                                        ' this redraws the first page of the unloading list and
                                        ' CurrentMenuPage is set to 22.
                                        CurrentMenu = 0
                                        CurrentMenuPage = 22
                                        show_AH_Menu_page_22(CurrentMenuSubPage)
                                    End If
                            End Select
                        End If
                    Case 131
                        'load cargo is running
                        CurrentMenu = 0
                        CurrentMenuPage = 1
                        show_AH_Menu(0, 1)

                    ' Back at screen 0 goes to jobs page 2 rather than the base page. A selected
                    ' flight also returns to page 2, and this method takes no further action on
                    ' it.
                    Case 200
                        '--- show the PAX flts  - ALL flts not by dept...lists flights that are departing from one of the current airports below us!
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_200(CurrentMenuSubPage)
                                Exit Select
                            Else
                                'goto main ops menu
                                CurrentMenu = 0
                                CurrentMenuPage = 2
                                CurrentMenuSubPage = 0
                                show_AH_Menu(0, 2)
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_200(CurrentMenuSubPage)
                            Exit Select

                        Else

                            'list forward - myval is a JOB - user has selected a flight!
                            CurrentMenu = 0
                            CurrentMenuPage = 2
                            CurrentMenuSubPage = 0
                            show_AH_Menu(0, 2)
                        End If
                    ' Any press returns to the saved menu and page at screen 0.
                    Case 30 'snapshot response page
                        CurrentMenu = PrevMenu
                        CurrentMenuPage = PrevMenuPage
                        CurrentMenuSubPage = 0
                        show_AH_Menu(CurrentMenu, CurrentMenuPage)
                    ' Back at screen 0 returns to page 5, the page that opened this one; a
                    ' selection returns to jobs page 2.
                    Case 300 'ops page 2
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_300(CurrentMenuSubPage)
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 5
                                CurrentMenuSubPage = 0
                                show_AH_Menu(0, 5)
                                Exit Select
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_300(CurrentMenuSubPage)
                            Exit Select

                        Else
                            'do start flt
                            CurrentMenu = 0
                            CurrentMenuPage = 2
                            CurrentMenuSubPage = 0
                            show_AH_Menu(0, 2)
                        End If
                    ' Handled the same way as page 300, with back at screen 0 returning to page 5.
                    Case 301
                        If MenuItemBackRegister(myVal) = True Then
                            '--goto prev page?
                            If CurrentMenuSubPage > 0 Then
                                CurrentMenuSubPage -= 1
                                If CurrentMenuSubPage < 0 Then CurrentMenuSubPage = 0
                                show_AH_Menu_page_301(CurrentMenuSubPage)
                                Exit Select
                            Else
                                CurrentMenu = 0
                                CurrentMenuPage = 5
                                CurrentMenuSubPage = 0
                                show_AH_Menu(0, 5)
                                Exit Select
                            End If
                        ElseIf MenuItemForwardRegister(myVal) = True Then
                            '--goto next page?
                            CurrentMenuSubPage += 1
                            show_AH_Menu_page_301(CurrentMenuSubPage)
                            Exit Select
                        Else
                            'do start flt
                            CurrentMenu = 0
                            CurrentMenuPage = 2
                            CurrentMenuSubPage = 0
                            show_AH_Menu(0, 2)
                        End If
                End Select
            ' CurrentMenu 2 matches this case but runs no statements. Values other than 0 and 2
            ' match no case, and the press is dropped.
            Case 2
                'received a menu item from XP  - for both main and subs!

        End Select
    End Sub

    ''' <summary>
    ''' Resets all three page fields to the base page at screen 0, then draws it. Whatever state was
    ''' left before, the next press is dispatched from page 1.
    ''' </summary>
    Public Sub menu_fire_menu()
        'This is a menu firing event - will show the lowest menu screen!
        CurrentMenu = 0
        CurrentMenuPage = 1
        CurrentMenuSubPage = 0
        show_AH_Menu(0, 1)

    End Sub

    ''' <summary>
    ''' Creates a new UdpClient for each call, sends the text and closes it. The parameter and
    ''' result have no declared types, so they are Object and mytext.padright is late bound. It
    ''' returns True once Send completes; an exception from Parse, Connect or Send reaches the
    ''' caller instead.
    ''' </summary>
    Public Function XP_send_via_udp(ByVal mytext)
        Dim Client As New UdpClient
        Dim bytesSent As Integer
        Dim bytesToSend() As Byte = {}
        Dim sendIP As System.Net.IPAddress
        Dim targetPort As Integer
        ' customIP is used only when both isWideFS and isCustomIP are True; every other
        ' combination sends to loopback.
        If isWideFS Then
            If isCustomIP Then
                ' IPAddress.Parse throws FormatException if customIP is not valid address text.
                sendIP = System.Net.IPAddress.Parse(customIP)
            Else
                sendIP = System.Net.IPAddress.Parse("127.0.0.1")
            End If
        Else
            sendIP = System.Net.IPAddress.Parse("127.0.0.1")
        End If

        targetPort = sendPort

        ' For UDP, Connect only fixes the default remote endpoint so Send needs no address; no
        ' handshake takes place.
        Client.Connect(sendIP, targetPort)
        ' PadRight(1024) pads with spaces to at least 1024 characters and never shortens. For
        ' example, "/P/" becomes 3 characters plus 1021 spaces, while a 1100-character text stays
        ' at 1100.
        Dim myString As String = mytext.padright(1024)
        ' ASCII encoding gives one byte per character and replaces non-ASCII characters with '?',
        ' so the datagram length equals the padded string length.
        bytesToSend = System.Text.Encoding.ASCII.GetBytes(myString)
        bytesSent = Client.Send(bytesToSend, bytesToSend.Length)
        Client.Close()

        Return True
    End Function

    ''' <summary>
    ''' No Handles clause is attached, so this runs only when added with AddHandler; it then closes
    ''' the form.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick re-evaluates the link state from the last packet time.
    ''' </summary>
    Private Sub TimerConnect_Tick(sender As Object, e As EventArgs) Handles TimerConnect.Tick
        XP_Check_Connected()
    End Sub

    ''' <summary>
    ''' Sends "/P/" through XP_send_via_udp, padded to 1024 bytes like every other message.
    ''' </summary>
    Private Sub do_pause_XP()
        XP_send_via_udp("/P/")
    End Sub

    ''' <summary>
    ''' Picks one of three indicator states. A timestamp newer than 3 seconds means receiving (index
    ''' 3, Is_Connected True). Otherwise, prevPacket later than the timestamp means waiting (index
    ''' 2), and anything else means disconnected (index 1). For example, a timestamp 5 seconds old
    ''' with an older prevPacket shows Disconnected. The result is always 0, typed Object.
    ''' </summary>
    Public Function XP_Check_Connected()
        ' Now is local time, so the timestamp must use the same clock for the 3-second window to
        ' hold.
        If SimConnectBased_Functions.s1.timestamp > Now.AddSeconds(-3) Then
            'connection is ok - clear the disconnected attempts
            StateIndicatorComponent1.StateIndex = 3
            Me.lblMon.Text = "Receiving..."
            Is_Connected = True
        ElseIf prevPacket > SimConnectBased_Functions.s1.timestamp Then
            ' Only the two not-connected branches call Update to repaint the indicator
            ' immediately.
            StateIndicatorComponent1.StateIndex = 2
            StateIndicatorComponent1.Update()
            Me.lblMon.Text = "Waiting..."
            Is_Connected = False
        Else
            StateIndicatorComponent1.StateIndex = 1
            StateIndicatorComponent1.Update()
            Me.lblMon.Text = "Disconnected!"
            Is_Connected = False
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Asks for confirmation before closing; only Yes closes the form, and No leaves tracking
    ''' running.
    ''' </summary>
    Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim result As DialogResult
        'yes will cancel the flight - no will just close this window
        result = MessageBox("Are you sure you want to quit Flight Tracking?  This flight will not be logged!" & vbNewLine & vbNewLine & "Only use this if you need to exit Flight Tracking as the Sim has Crashed or similar." & vbNewLine & vbNewLine & "Otherwise use 'Finish Flight Monitoring' and review your results!", "Quit out of Flight Tracking?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If result = DialogResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub frmFlightTracker_XP_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

End Class
