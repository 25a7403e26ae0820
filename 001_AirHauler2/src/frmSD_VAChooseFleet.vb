' Lets the player pick an aircraft from two sources merged into one grid: the VA fleet, read as
' delimited text from a web page, and the company and personal fleet, read from the local SQLite
' player database. The constructor stores the company, configuration, location and type filters.
' Load then builds the table columns and fills the table, VA rows first and local rows after.
' Focusing a grid row records its ID and FleetID, which the caller reads through the two getter
' functions.
Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb
Imports System.Collections.Specialized
Imports Devart.Data.SQLite

Public Class frmSD_VAChooseFleet
    ''' <summary>
    ''' Configuration filter from the constructor: 2 is treated as passenger-only, and any value
    ''' above zero also limits the local SQL query to that FleetConfig.
    ''' </summary>
    Dim myConfig As Integer
    Dim myCompanyId As Integer
    Dim myFleetTable As New DataTable
    ''' <summary>
    ''' Set from the focused row. A VA aircraft gives a nonzero selectedId with selectedFleetId 0,
    ''' and a local aircraft gives the reverse. Both stay 0 until a row is focused.
    ''' </summary>
    Dim selectedId As Integer = 0
    Dim selectedFleetId As Integer = 0
    Dim myVAUserId As Integer = 0
    ''' <summary>
    ''' Filled by Add_company_Personal_fleet with the pilot's rated aircraft types.
    ''' </summary>
    Dim myTypes As New StringCollection
    ''' <summary>
    ''' Empty means no location filter; otherwise only VA rows whose current location equals this
    ''' value are kept.
    ''' </summary>
    Dim myICAO As String = ""
    ''' <summary>
    ''' Empty means all rated types; otherwise the local query matches only this single type.
    ''' </summary>
    Dim myType As String = ""

    Private Sub frmSD_VAChooseFleet_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim mypilot As New Pilot(1)
        lblTRInfo.Text = "(VA and Company Aircraft which " & mypilot.Name & " is Type Rated on)"

        Dim mymanager As New Player
        ' Needed before populate_VA_Fleet, which keeps an in-use VA aircraft only when this user
        ' id holds it.
        myVAUserId = mymanager.VAUserId

        ' setup_table must run before populating because rows are filled by column name. Calling
        ' it a second time would add duplicate column names and throw.
        setup_table()
        populate_VA_Fleet(myConfig)
    End Sub

    Sub setup_table()
        With myFleetTable
            ' Columns are added without a type, so every cell holds a string, and numbers read
            ' back later rely on implicit conversion.
            .Columns.Add("Owner")
            .Columns.Add("ID")
            .Columns.Add("FleetID")
            .Columns.Add("Configuration")
            .Columns.Add("Description")

            .Columns.Add("Registry")
            .Columns.Add("FS Aircraft")
            .Columns.Add("FS Manufacturer")
            .Columns.Add("FS Variation")
            .Columns.Add("FS Type")
            .Columns.Add("Current Loc")
            .Columns.Add("In Use")
            .Columns.Add("Config")
            .Columns.Add("Aircraft Condition")
            .Columns.Add("Cruise Speed")
            .Columns.Add("MTOW")
            .Columns.Add("Empty Weight")
            .Columns.Add("Fuel Capacity LBS")
            .Columns.Add("Fuel Current LBS")
            .Columns.Add("Range")
        End With
    End Sub

    Sub populate_VA_Fleet(myfilter As Object)
        ' Clearing removes rows but keeps the column schema.
        myFleetTable.Clear()

        Dim web_data As String = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & myCompanyId)


        ' Records are separated by <BR> and fields by semicolons. Fields used below include 0 id,
        ' 2 description, 3 registry, 4 sim type, 17 in-use flag, 18 user holding it, 23 config and
        ' 24 location. Empty records, such as the one after a trailing <BR>, are skipped.
        Dim myrec() As String = Split(web_data, "<BR>")

        Dim i As Integer = 0

        For i = 0 To myrec.Count - 1

            If myrec(i) <> "" Then
                Dim linedata() As String = Split(myrec(i), ";")

                ' Blank in-use and user fields default to 0 so that CBool and CInt below do not
                ' fail on empty text.
                If linedata(17) = "" Then linedata(17) = "0"
                If linedata(18) = "" Then linedata(18) = "0"

                ' An aircraft in use by another VA user is dropped, while one in use by this user,
                ' or not in use, continues. For example, in-use True with user 42 and myVAUserId 7
                ' skips the record.
                If CBool(linedata(17)) = True And CInt(linedata(18)) <> myVAUserId Then
                Else
                    Dim mytyperatingok As Boolean = False

                    If myConfig = 2 Then ' passenger only search
                        mytyperatingok = True
                    End If

                    Dim mytyperating As Boolean = False

                    If mytyperatingok = True And CInt(linedata(23)) = 2 Then
                        mytyperating = True
                    Else
                        mytyperating = True
                    End If

                    If mytyperating = True Then

                        Dim mypilot As New Pilot(1)
                        ' The pilot's CanFly check on the sim type field excludes aircraft the
                        ' pilot cannot fly.
                        If mypilot.CanFly(linedata(4)) Then

                            Dim newrow As DataRow = myFleetTable.NewRow

                            newrow("Owner") = "VA"
                            newrow("ID") = CInt(linedata(0))
                            ' FleetID 0 marks a VA row; the VA id goes in ID.
                            newrow("FleetID") = 0
                            newrow("Description") = linedata(2)
                            newrow("Registry") = linedata(3)
                            newrow("FS Aircraft") = linedata(6)
                            newrow("FS Manufacturer") = ""
                            newrow("FS Variation") = linedata(5)
                            newrow("FS Type") = linedata(4)
                            newrow("Current Loc") = linedata(24)

                            newrow("In Use") = linedata(17)
                            newrow("Config") = linedata(23)

                            ' Config 1 shows as Cargo; every other value, including 2, shows as
                            ' Passenger.
                            If CInt(linedata(23)) = 1 Then
                                newrow("Configuration") = "Cargo"
                            Else
                                newrow("Configuration") = "Passenger"
                            End If

                            newrow("Aircraft Condition") = linedata(14)
                            newrow("Cruise Speed") = 0
                            newrow("MTOW") = linedata(7)
                            newrow("Empty Weight") = linedata(8)
                            newrow("Fuel Capacity LBS") = linedata(9)
                            newrow("Fuel Current LBS") = linedata(15)
                            newrow("Range") = linedata(10)


                            ' With a location filter, a row built for another airport is discarded
                            ' instead of added.
                            If myICAO <> "" Then
                                If myICAO = newrow("Current Loc") Then
                                    myFleetTable.Rows.Add(newrow)
                                End If
                            Else
                                myFleetTable.Rows.Add(newrow)
                            End If
                        Else
                            ' cant fly this aircraft
                        End If

                    Else
                        ' not typerated for.
                    End If
                End If
            End If
        Next


        ' Local rows are appended after the VA rows in the same table; the returned flag is always
        ' True.
        Dim addOK As Boolean = Add_company_Personal_fleet(myfilter)

        GridControl1.DataSource = myFleetTable


        ' Hidden columns remain in the bound table, so FocusedRowChanged can still read ID and
        ' FleetID.
        GridView1.Columns("ID").Visible = False
        GridView1.Columns("Config").Visible = False
        GridView1.Columns("FleetID").Visible = False



        ' With nothing to choose, the form warns and sets DialogResult to Cancel, which closes a
        ' modally shown form and tells the caller nothing was picked.
        If GridView1.RowCount = 0 Then
            MessageBox("There are no aircraft available, or which you have a type rating for at " & myICAO & "!", "No Aircraft Available", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Adds local company and personal aircraft that are idle, unassigned to any sector and of an
    ''' allowed type. With no rated types it returns before querying, so no local rows appear.
    ''' </summary>
    Function Add_company_Personal_fleet(myfilter As Integer) As Boolean

        Dim myPilot As New Pilot(1)
        myTypes = myPilot.GetTypes()

        If myTypes.Count = 0 Then
            ' No rating - return
            Return True
        End If

        Dim str As String = "SELECT Fleet.*, Pilot1.PilotName AS Pilot1, Pilot2.PilotName AS Pilot2 FROM Fleet LEFT JOIN Pilot AS Pilot1 ON Fleet.FleetCurrentPilot = Pilot1.PilotId LEFT  JOIN Pilot AS Pilot2 ON Fleet.FleetCurrentPilot2 = Pilot2.PilotId WHERE FleetInactive = 0 and FleetUnavailable = 0 AND FleetMission = 0"

        ' A positive filter limits the query to that configuration and to aircraft with no current
        ' route; a filter of 0 or less skips both conditions.
        If myfilter > 0 Then str = str & " AND FleetConfig = " & myfilter

        If myfilter > 0 Then str = str & " AND FleetCurrentRoute = 0 " ' don't select any fleet set as allocated

        str = str & " AND FleetIsFlying = 0 "

        str = str & " AND FleetCurrentPilot = 0"
        str = str & " AND FleetMission = 0"

        Dim typeParams As New List(Of String)

        ' A given type replaces the list of rated types as the only type condition.
        If myType <> "" Then
            str = str & " AND FleetFlightSimType = @simtype0"
            typeParams.Add(myType)
        Else

            Dim mystr2 As String = ""

            mystr2 = " AND ("
            For Each sType As String In myTypes
                ' Parameter names are numbered by the list count before each add, so names and
                ' values stay aligned. Types A and B give " AND (FleetFlightSimType = @simtype0 OR
                ' FleetFlightSimType = @simtype1)" with values A, B.
                Dim paramName As String = "@simtype" & typeParams.Count
                If mystr2 = " AND (" Then
                    mystr2 = mystr2 & "FleetFlightSimType = " & paramName
                Else
                    mystr2 = mystr2 & " OR FleetFlightSimType = " & paramName
                End If
                typeParams.Add(sType)
            Next
            mystr2 = mystr2 & ")"
            ' An empty list would leave an empty parenthesis, so the clause is dropped instead.
            If mystr2 = " AND ()" Then
                mystr2 = ""
            End If

            If mystr2 <> "" Then
                str = str & mystr2
            End If

        End If


        Dim myconnection As New SQLiteConnection(myPlayerConnectionString)
        myconnection.Open()
        ' Finally closes the connection even if a query throws; the exception still reaches the
        ' caller.
        Try

            Using mycommand As New SQLiteCommand(str, myconnection)
                For p As Integer = 0 To typeParams.Count - 1
                    mycommand.Parameters.AddWithValue("@simtype" & p, typeParams(p))
                Next
                Using myreader As SQLiteDataReader = mycommand.ExecuteReader

                    If (myreader.HasRows) Then

                        While myreader.Read

                            Dim retAssigneC As Object
                            ' A second command runs on the same connection while the reader is
                            ' open, counting sectors that reference this fleet id.
                            Using myAssigned As SQLiteCommand = New SQLiteCommand("SELECT Count(SectorId) FROM Sector WHERE SectorFleetId = @fleetid", myconnection)
                                myAssigned.Parameters.AddWithValue("@fleetid", myreader("FleetId"))
                                retAssigneC = myAssigned.ExecuteScalar
                            End Using

                            ' Any sector using this aircraft excludes it.
                            If retAssigneC > 0 Then
                                ' aircraft assigned to a sector. Don't add it
                            Else

                                Dim newrow As DataRow = myFleetTable.NewRow

                                ' ID 0 marks a local row; the caller uses FleetID instead.
                                newrow("ID") = 0 ' personal or company

                                newrow("FleetID") = myreader("FleetId")
                                newrow("Description") = myreader("FleetDesc")
                                newrow("Registry") = myreader("FleetRegistry")
                                newrow("FS Aircraft") = myreader("FleetFlightSimAircraft")
                                newrow("FS Variation") = myreader("FleetFlightSimAircraft")
                                newrow("FS Type") = myreader("FleetFlightSimType")
                                newrow("Current Loc") = myreader("FleetLocation")

                                ' Local rows already passed the not-flying and no-pilot
                                ' conditions, so In Use is fixed False.
                                newrow("In Use") = False
                                newrow("Config") = myreader("FleetConfig")

                                If myreader("FleetConfig") = 1 Then
                                    newrow("Configuration") = "Cargo"
                                Else
                                    newrow("Configuration") = "Passenger"
                                End If

                                newrow("Aircraft Condition") = myreader("FleetCondition")
                                newrow("Cruise Speed") = myreader("FleetCruiseSpeed")
                                newrow("MTOW") = myreader("FleetMTOW")
                                newrow("Empty Weight") = myreader("FleetEmptyWeight")
                                newrow("Fuel Capacity LBS") = myreader("FleetFuelCapacityLBS")
                                newrow("Fuel Current LBS") = myreader("FleetFuelCurrentLBS")
                                newrow("Range") = myreader("FleetRange")

                                ' FleetPersonal 0 means company-owned; any other value shows as
                                ' Personal.
                                If myreader("FleetPersonal") = 0 Then
                                    newrow("Owner") = "Company"
                                Else
                                    newrow("Owner") = "Personal"
                                End If

                                myFleetTable.Rows.Add(newrow)

                            End If


                        End While
                    End If
                End Using
            End Using

        Finally
            myconnection.Close()
        End Try
        myconnection = Nothing

        Return True
    End Function

    Public Sub New(CompanyId As Integer, Config As Integer, FilterLocation As String, FilterType As String)

        ' This call is required by the designer.
        InitializeComponent()

        myCompanyId = CompanyId
        myConfig = Config
        myICAO = FilterLocation
        myType = FilterType

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Cell values are strings from the untyped columns and are converted to Integer on
        ' assignment.
        selectedId = GridView1.GetFocusedRowCellValue("ID")
        selectedFleetId = GridView1.GetFocusedRowCellValue("FleetID")
    End Sub

    ''' <summary>
    ''' Nonzero only after a VA aircraft row is focused.
    ''' </summary>
    Public Function Get_Selected_VA_ID() As Integer
        Return selectedId
    End Function

    ''' <summary>
    ''' Holds the local fleet id of the focused row, and 0 for VA rows.
    ''' </summary>
    Public Function Get_Selected_Fleet_ID() As Integer
        Return selectedFleetId
    End Function
End Class
