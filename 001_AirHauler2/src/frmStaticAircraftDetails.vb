' Shows one row of the static Aircraft table for editing and saves it back. Load reads the row,
' can ask the online VA service for passenger and range figures, and may recalculate fuel burn
' from tank size, range and cruise speed. The save button checks every field, then writes either
' to one row, to all rows of the same type, or to rows matching the loaded title, depending on the
' mode given to the constructor. It then posts the values to the service and closes the dialog
' with OK.
Imports Devart.Data
Imports DevExpress.XtraEditors

Public Class frmStaticAircraftDetails

    ''' <summary>
    ''' Set by Load when the stored fuel burn is zero or null; while true, every change to the range
    ''' box rewrites the consumption box from fuelUSG, range and cruise speed.
    ''' </summary>
    Private RecalcConsumption As Boolean

    Private mySelArray As List(Of Integer)
    ''' <summary>
    ''' Key of the Aircraft row being edited, set by the constructor and used by both the read and
    ''' the mode 0 write.
    ''' </summary>
    Private myAircraftId As Integer
    ''' <summary>
    ''' Chooses the save path: 0 updates this row by id, 2 updates all rows of its type for the
    ''' current myFSVer, any other value updates rows by title.
    ''' </summary>
    Private myMode As Integer
    ''' <summary>
    ''' These three hold the stored values after Load and are overwritten from the text boxes on
    ''' save, so the writes and the web post use the edited text.
    ''' </summary>
    Private title As String
    Private manu As String
    Private type As String
    ''' <summary>
    ''' Read from the row in Load; used only in the final web post.
    ''' </summary>
    Private engines As Integer = 0
    ''' <summary>
    ''' Tank capacity from the row, the numerator of the consumption estimate in
    ''' txtRange_EditValueChanged.
    ''' </summary>
    Private fuelUSG As Double = 0.0
    ''' <summary>
    ''' Set to true when the online lookup returns a non-empty reply.
    ''' </summary>
    Private didFind As Boolean = False
    ''' <summary>
    ''' When true, Load makes no online lookup and never shows the passenger-count prompt.
    ''' </summary>
    Private SkipCheck As Boolean = False

    Private Sub frmStaticAircraftDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Filled before the row is read so the stored SimBrief type set below has a matching item
        ' in the list.
        pop_sb_type_combo()
        ' When is_XP is set the no-ATC option is hidden; when is_MFS is set the description box is
        ' read-only.
        If is_XP = True Then
            LabelControl7.Visible = False
            chkNoATC.Visible = False
        End If
        If is_MFS = True Then
            txtDesc.Enabled = False
        End If

        Call ForceRefresh()
        Dim myConnStringHelper As New SQLite.SQLiteConnection(myStaticConnectionString)
        ' The Finally below closes this connection even if a read or the online lookup throws.
        myConnStringHelper.Open()
        Try
        ' The id is an Integer, so concatenating it yields a plain numeric literal.
        Dim command As New SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = " & myAircraftId, myConnStringHelper)
        Dim MyReader As SQLite.SQLiteDataReader = command.ExecuteReader

        MyReader.Read()

        If Not IsDBNull(MyReader("AircraftTitle")) Then
            lblAircraft.Text = MyReader.Item("AircraftTitle")
            txtDesc.Text = MyReader.Item("AircraftTitle")
        End If


        If Not IsDBNull(MyReader("AircraftType")) Then
            txtType.Text = MyReader.Item("AircraftType")
            txtType.Enabled = False
        Else
            txtType.Enabled = True
        End If


        If Not IsDBNull(MyReader("AircraftManufacturer")) Then
            txtManu.Text = MyReader.Item("AircraftManufacturer")
        End If


        ' Setting the range here raises EditValueChanged, but RecalcConsumption is still false at
        ' this point, so no recalculation happens yet.
        txtRange.Text = MyReader.Item("AircraftRange").ToString
        txtCruise.Text = CInt(MyReader.Item("AircraftCruiseSpeed")).ToString
        txtConsumption.Text = MyReader.Item("AircraftFuelBurnPerHour").ToString
        txtVfe.Text = MyReader.Item("AircraftFlapDamageSpeed").ToString
        txtVle.Text = MyReader.Item("AircraftGearDamageSpeed").ToString
        lblCostNew.Text = FormatCurrency(MyReader.Item("AircraftCostNew"), 2)
        engines = MyReader.Item("AircraftNumEngines")

        ' A null or zero stored fuel burn turns on recalculation; fuelUSG is loaded next, so a
        ' later range change has the tank size it needs.
        If Not IsDBNull(MyReader("AircraftFuelBurnPerHour")) Then
            If MyReader("AircraftFuelBurnPerHour") = 0 Then
                RecalcConsumption = True
            End If
        Else
            RecalcConsumption = True
        End If

        fuelUSG = MyReader("AircraftMaxFuelGallons")

        Dim maxPax As Integer = 0
        Dim resStr As String = ""

        If SkipCheck = False Then
            Try
                ' Sends "title;manufacturer;type;" to the service. Any failure is swallowed and
                ' leaves resStr empty, so the form keeps the stored values.
                resStr = post_text_to_web(VAURL & "VA/getFleetData.aspx", MyReader.Item("AircraftTitle") & ";" & MyReader.Item("AircraftManufacturer") & ";" & MyReader.Item("AircraftType") & ";")
            Catch
            End Try
        End If

        If Not IsDBNull(MyReader("AircraftTitle")) Then
            title = MyReader.Item("AircraftTitle")
        End If

        If Not IsDBNull(MyReader("AircraftManufacturer")) Then
            manu = MyReader.Item("AircraftManufacturer")
        End If

        If Not IsDBNull(MyReader("AircraftType")) Then
            type = MyReader.Item("AircraftType")
        End If


        If SkipCheck = False Then
            Try
                If resStr <> "" Then
                    didFind = True
                    ' The reply is split on semicolons: field 4 is the passenger count and field 6
                    ' the range. A reply with too few fields throws and is caught below, which
                    ' leaves the range unchanged.
                    Dim strArray() As String = Split(resStr, ";")
                    If strArray(4) <> "" Then
                        maxPax = CInt(strArray(4))
                    End If
                End If

                Dim range As Integer = 0

                If resStr <> "" Then
                    Dim strArr() As String = Split(resStr, ";")
                    If IsNumeric(strArr(6)) Then
                        range = Integer.Parse(strArr(6))
                    End If

                End If

                ' Only a positive online range replaces the stored one. This assignment does fire
                ' the consumption recalculation when RecalcConsumption is on, for example 600
                ' gallons over 1200 nm at 300 kt gives 150.
                If range > 0 Then
                    txtRange.Text = range.ToString
                End If
            Catch ex As Exception
            End Try
        End If


        ' Reconciles passenger counts. With no online value the stored one is shown. If the stored
        ' value is zero the online one is taken silently. If both are non-zero and differ, the
        ' stored one is shown and the user may switch to the online one.
        If maxPax = 0 Then
            'Maxpax not relevent to backend
            txtPax.Text = MyReader.Item("AircraftMaxPax").ToString
        Else

            If MyReader.Item("AircraftMaxPax") <> maxPax Then
                If MyReader.Item("AircraftMaxPax") = 0 Then
                    txtPax.Text = maxPax.ToString
                Else
                    txtPax.Text = MyReader.Item("AircraftMaxPax").ToString

                    If SkipCheck = False Then
                        Dim rslt As DialogResult = XtraMessageBox.Show("The AH2 online database contains a Passenger value for this aircraft of " & maxPax.ToString & " rather than " & MyReader.Item("AircraftMaxPax").ToString & vbCrLf & vbCrLf & "Update to the AH2 database value?", "Passenger Capacity differs from AH2 online info", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                        If rslt = Windows.Forms.DialogResult.Yes Then

                            txtPax.Text = maxPax.ToString


                        End If
                    End If
                End If
            Else
                txtPax.Text = MyReader.Item("AircraftMaxPax").ToString
            End If
        End If


        ' Any non-zero stored value counts as checked, so both -1 and 1 tick the box.
        If MyReader("AircraftNoATC") = 0 Then chkNoATC.Checked = False Else chkNoATC.Checked = True
        If MyReader("AircraftNetworked") = 0 Then chkReqNet.Checked = False Else chkReqNet.Checked = True

        If Not IsDBNull(MyReader("AircraftSBType")) Then
            ' Sets the combo to the stored SimBrief type string; left empty when the column is
            ' null.
            SbTypeCombo.EditValue = MyReader("AircraftSBType")
        End If

        MyReader.Close()

        MyReader = Nothing

        Finally
        myConnStringHelper.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Empties what Load fills only where the stored row has a value (title, type, manufacturer,
    ''' SimBrief type), so no designer sample text or earlier value is left showing.
    ''' </summary>
    Private Sub ForceRefresh()
        lblAircraft.Text = ""
        txtDesc.Text = ""
        txtType.Text = ""
        txtManu.Text = ""
        SbTypeCombo.EditValue = Nothing
    End Sub

    Public Sub pop_sb_type_combo()

        Dim mySbTypes As New List(Of String)

        For Each sbType In mySimBriefList
            mySbTypes.Add(sbType.TypeString)
        Next

        mySbTypes.Sort()

        For Each st As String In mySbTypes
            SbTypeCombo.Properties.Items.Add(st)
        Next
    End Sub

    ''' <summary>
    ''' Only stores its arguments. The row is read later, in Load, so myAircraftId and SkipCheck
    ''' must be set here first.
    ''' </summary>
    Public Sub New(StaticAircraftId As Integer, mode As Integer, skipBackendCheck As Boolean, Optional selArray As List(Of Integer) = Nothing)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myAircraftId = StaticAircraftId
        myMode = mode
        SkipCheck = skipBackendCheck
        mySelArray = selArray
    End Sub

    ''' <summary>
    ''' Validates fields in a fixed order and stops at the first failure with a message. It then
    ''' writes to the static database according to myMode, sets seat counts for matching fleet rows
    ''' in the player database in mode 0 only, posts the values online, and returns OK.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If txtRange.Text = "" Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Range!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' OrElse keeps CInt from running on non-numeric text. CInt rounds, so "0.4" becomes 0 and
        ' is rejected, while "0.6" becomes 1 and passes.
        If Not IsNumeric(txtRange.Text) OrElse CInt(txtRange.Text) = 0 Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Range!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If txtCruise.Text = "" Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Cruise Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Not IsNumeric(txtCruise.Text) OrElse CInt(txtCruise.Text) = 0 Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Cruise Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If txtConsumption.Text = "" Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Fuel Consumption!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Not IsNumeric(txtConsumption.Text) OrElse CInt(txtConsumption.Text) = 0 Then
            XtraMessageBox.Show("You must enter a number (greater than zero) for Fuel Consumption!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        If txtVfe.Text = "" Then
            XtraMessageBox.Show("You must enter a speed for Vfe - Flap Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        ' Vfe only has to be numeric; zero is accepted.
        If Not IsNumeric(txtVfe.Text) Or txtVfe.Text = "" Then
            XtraMessageBox.Show("You must enter a speed for Vfe - Flap Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If txtDesc.Text = "" Then
            XtraMessageBox.Show("You must enter Description/Title for this Aircraft!", "Description Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If txtType.Text = "" Then
            XtraMessageBox.Show("You must enter a Type for this Aircraft!", "Type Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If txtManu.Text = "" Then
            XtraMessageBox.Show("You must enter a Manufacturer for this Aircraft!", "Manufacturer Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If txtVle.Text = "" Then
            XtraMessageBox.Show("You must enter a speed for Vle - Gear Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Not IsNumeric(txtVle.Text) Then
            XtraMessageBox.Show("You must enter a speed for Vle - Gear Extended Max Speed!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The earlier check rejects only zero; this one also catches negatives such as "-5", which
        ' pass IsNumeric.
        If CInt(txtRange.Text) <= 0 Then
            XtraMessageBox.Show("You must enter the range (greater than zero), in nautical miles, of this aircraft!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Not IsNumeric(txtPax.Text) Then
            XtraMessageBox.Show("You must enter a number for Max Passengers!", "Numeric Value Required!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If CInt(txtPax.Text) = 0 Then
            ' Zero passengers is allowed, but only after a Yes answer; any other answer cancels
            ' the save.
            If MessageBox("You have set this aircraft's Max Pax value to zero.  This means you will never be able to configure it with passenger seats." & vbCrLf & vbCrLf &
                   "If you want to use this aircraft for passenger Ops in the future, please set to a non-zero value" & vbCrLf & vbCrLf &
                   "Do you wish to continue with a Zero Max Passenger value?", "Max Passengers set to Zero?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Else
                Exit Sub
            End If
        End If

        Dim tempAircraft As Aircraft

        tempAircraft = New Aircraft(myAircraftId)
        ' Ratio of empty weight to seats. For example, 70000 over 180 seats is about 389 and
        ' passes, while 70000 over 250 seats is 280 and is rejected.
        If tempAircraft.EmptyWeight / CInt(txtPax.Text) < 350 Then
            MessageBox("This aircraft has an unrealistic number of Passengers for its Weight.  Please enter an accurate value!", "Unrealistic Pax Numbers - Possible Exploit!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        title = txtDesc.Text
        type = txtType.Text
        manu = txtManu.Text

        Dim NoATC As Integer = 0
        Dim ReqNet As Integer = 0

        If chkNoATC.Checked = True Then
            ' -1 is the integer value of True in Visual Basic; Load accepts any non-zero value.
            NoATC = -1
        Else
            NoATC = 0
        End If

        If chkReqNet.Checked = True Then
            ReqNet = -1
        Else
            ReqNet = 0
        End If


        If myMode = 0 Then
            Dim myConnStringHelper As New SQLite.SQLiteConnection(myStaticConnectionString)
            myConnStringHelper.Open()

            ' Text values go in as parameters; only the integer id is concatenated.
            Dim comd As New SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftTitle = @title, AircraftType = @myType, AircraftManufacturer = @manu, AircraftMaxPax = @maxPax, AircraftRange = @range, AircraftCruiseSpeed = @cruisespeed, AircraftFuelBurnPerHour = @fuelburnperhour, AircraftFlapDamageSpeed = @flapdamagespeed, AircraftGearDamageSpeed = @geardamagespeed, AircraftNoATC = @noATC, AircraftNetworked = @reqNet, AircraftSBType = @sb WHERE AircraftId = " & myAircraftId.ToString, myConnStringHelper)

            comd.Parameters.AddWithValue("@title", title)
            comd.Parameters.AddWithValue("@myType", type)
            comd.Parameters.AddWithValue("@manu", manu)

            comd.Parameters.Add("@maxPax", SQLite.SQLiteType.Int32).Value = CInt(txtPax.Text)
            comd.Parameters.Add("@range", SQLite.SQLiteType.Double).Value = CDbl(txtRange.Text)
            ' Cruise goes through CInt, so a decimal entry is stored as a whole number even though
            ' the parameter is Double.
            comd.Parameters.Add("@cruisespeed", SQLite.SQLiteType.Double).Value = CInt(txtCruise.Text)
            comd.Parameters.Add("@fuelburnperhour", SQLite.SQLiteType.Double).Value = CDec(txtConsumption.Text)
            comd.Parameters.Add("@flapdamagespeed", SQLite.SQLiteType.Double).Value = CSng(txtVfe.Text)
            comd.Parameters.Add("@geardamagespeed", SQLite.SQLiteType.Double).Value = CSng(txtVle.Text)
            comd.Parameters.AddWithValue("@noATC", NoATC)
            comd.Parameters.AddWithValue("@reqNet", ReqNet)

            Dim sbstr As String = ""

            ' An empty string is stored when no SimBrief type is chosen.
            If Not IsNothing(SbTypeCombo.EditValue) Then
                sbstr = SbTypeCombo.EditValue.ToString
            End If

            comd.Parameters.AddWithValue("@sb", sbstr)
            comd.ExecuteNonQuery()

            myConnStringHelper.Close()
        ElseIf myMode = 2 Then

            'Update ALL aircraft of THIS type in EQUIP table
            Dim tempCost As Integer = 0

            Dim tempAircraft0 As Aircraft

            tempAircraft0 = New Aircraft(myAircraftId)


            Dim myConnStringHelper17 As New SQLite.SQLiteConnection(myStaticConnectionString)
            myConnStringHelper17.Open()

            ' AircraftType is not in the SET list, so the type stays as it is. Rows are matched by
            ' the loaded aircraft's type and the current myFSVer.
            Dim comd7 As New SQLite.SQLiteCommand("UPDATE Aircraft SET AircraftTitle = @title, AircraftManufacturer = @manu, AircraftMaxPax = @maxPax, AircraftRange = @range, AircraftCruiseSpeed = @cruisespeed, AircraftFuelBurnPerHour = @fuelburnperhour, AircraftFlapDamageSpeed = @flapdamagespeed, AircraftGearDamageSpeed = @geardamagespeed, AircraftNoATC = @noATC, AircraftNetworked = @reqNet, AircraftSBType = @sb WHERE AircraftType = @whereType AND AircraftFSVersion = @fsVer", myConnStringHelper17)
            comd7.Parameters.AddWithValue("@title", title)
            comd7.Parameters.AddWithValue("@manu", manu)
            comd7.Parameters.Add("@maxPax", SQLite.SQLiteType.Int32).Value = CInt(txtPax.Text)
            comd7.Parameters.Add("@range", SQLite.SQLiteType.Double).Value = CDbl(txtRange.Text)
            comd7.Parameters.Add("@cruisespeed", SQLite.SQLiteType.Double).Value = CInt(txtCruise.Text)
            comd7.Parameters.Add("@fuelburnperhour", SQLite.SQLiteType.Double).Value = CDec(txtConsumption.Text)
            comd7.Parameters.Add("@flapdamagespeed", SQLite.SQLiteType.Double).Value = CSng(txtVfe.Text)
            comd7.Parameters.Add("@geardamagespeed", SQLite.SQLiteType.Double).Value = CSng(txtVle.Text)
            comd7.Parameters.AddWithValue("@noATC", NoATC)
            comd7.Parameters.AddWithValue("@reqNet", ReqNet)
            comd7.Parameters.AddWithValue("@sb", If(SbTypeCombo.EditValue Is Nothing, "", SbTypeCombo.EditValue.ToString))
            ' The type comes from the Aircraft object read for the weight check, not from txtType,
            ' so an edited type does not change which rows match.
            comd7.Parameters.AddWithValue("@whereType", tempAircraft.Type.ToString)
            comd7.Parameters.AddWithValue("@fsVer", CStr(myFSVer))
            comd7.ExecuteNonQuery()
            myConnStringHelper17.Close()
        Else
            'Update Multiple aircraft based on a title match
            Dim almostempty As Aircraft
            almostempty = New Aircraft(myAircraftId)

            Dim counter As Integer
            Dim myUpdateString As String = ""
            ' Runs the title update once for each element of myAirImport, opening a new connection
            ' each time.
            For counter = 0 To myAirImport.Length - 1

                Dim myConnStringHelper17 As New SQLite.SQLiteConnection(myStaticConnectionString)
                myConnStringHelper17.Open()

                myUpdateString = "UPDATE Aircraft SET AircraftTitle = @title, AircraftType = @myType, AircraftManufacturer = @manu, AircraftMaxPax = @maxPax, AircraftRange = @range, AircraftCruiseSpeed = @cruise, AircraftFuelBurnPerHour = @consumption, AircraftFlapDamageSpeed = @vfe, AircraftGearDamageSpeed = @vle, AircraftNoATC = @noATC, AircraftNetworked = @reqNet, AircraftSBType = @sb"

                myUpdateString &= " WHERE AircraftTitle = @oldTitle"
                Dim comd7 As New SQLite.SQLiteCommand(myUpdateString, myConnStringHelper17)

                comd7.Parameters.AddWithValue("@title", title)
                ' Rows are matched by lblAircraft.Text, the title as loaded, because txtDesc may
                ' hold a new title.
                comd7.Parameters.AddWithValue("@oldTitle", lblAircraft.Text)
                comd7.Parameters.AddWithValue("@myType", type)
                comd7.Parameters.AddWithValue("@manu", manu)

                comd7.Parameters.Add("@maxPax", SQLite.SQLiteType.Int32).Value = CInt(txtPax.Text)
                comd7.Parameters.Add("@range", SQLite.SQLiteType.Double).Value = CDbl(txtRange.Text)
                comd7.Parameters.Add("@cruise", SQLite.SQLiteType.Int32).Value = CInt(txtCruise.Text)
                ' In this branch consumption, cruise, Vfe and Vle all go through CInt, which
                ' rounds half to even. For example, a consumption of "12.5" is stored as 12.
                comd7.Parameters.Add("@consumption", SQLite.SQLiteType.Int32).Value = CInt(txtConsumption.Text)
                comd7.Parameters.Add("@vfe", SQLite.SQLiteType.Int32).Value = CInt(txtVfe.Text)
                comd7.Parameters.Add("@vle", SQLite.SQLiteType.Int32).Value = CInt(txtVle.Text)
                comd7.Parameters.Add("@type", SQLite.SQLiteType.Text).Value = almostempty.Type
                comd7.Parameters.AddWithValue("@noATC", NoATC)
                comd7.Parameters.AddWithValue("@reqNet", ReqNet)
                comd7.Parameters.AddWithValue("@sb", If(SbTypeCombo.EditValue Is Nothing, "", SbTypeCombo.EditValue.ToString))
                comd7.ExecuteNonQuery()
                myConnStringHelper17.Close()
            Next


        End If


        If myMode = 0 Then

            Dim myConnStringHelper1 As New SQLite.SQLiteConnection(myPlayerConnectionString)
            myConnStringHelper1.Open()

            ' Only fleet rows of this aircraft whose seat total is still zero take the new
            ' passenger count; rows already configured keep theirs.
            Dim comd1 As New SQLite.SQLiteCommand("UPDATE Fleet SET FleetTotalPax = @mypax WHERE FleetAircraftId = @myid AND FleetTotalPax = 0", myConnStringHelper1)
            comd1.Parameters.AddWithValue("@mypax", CInt(txtPax.Text))
            comd1.Parameters.AddWithValue("@myid", myAircraftId)
            comd1.ExecuteNonQuery()

            myConnStringHelper1.Close()

        End If

        ' Posts the fields in the order title, manufacturer, type, pax, consumption, cruise,
        ' range, Vle, Vfe, engines, separated by semicolons. Consumption, cruise, Vle and Vfe are
        ' rounded with CInt.
        Dim resp3 As Object = post_text_to_web(VAURL & "VA/putFleetSub.aspx", title & ";" & manu & ";" & type & ";" & CInt(txtPax.Text).ToString & ";" & CInt(txtConsumption.Text).ToString & ";" & CInt(txtCruise.Text).ToString & ";" & CDbl(txtRange.Text).ToString & ";" & CInt(txtVle.Text) & ";" & CInt(txtVfe.Text) & ";" & engines.ToString)
        ' Blocks the UI thread for half a second before the dialog closes.
        Threading.Thread.Sleep(500)

        ' Setting DialogResult on a modal form closes it and returns OK to the ShowDialog caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Fires on every range change, whether typed or set in Load. It does work only while
    ''' RecalcConsumption is true.
    ''' </summary>
    Private Sub txtRange_EditValueChanged(sender As Object, e As EventArgs) Handles txtRange.EditValueChanged

        If RecalcConsumption = True Then
            'Range has been changed 
            'Try to calculate new cosumption figure

            Dim newRange As Integer = 0
            Dim newcruisespeed As Integer = 0

            If txtRange.Text <> "" Then

                ' TryParse leaves 0 when the text is not a whole number. For example, "1200.5"
                ' gives 0, which then clears the consumption box.
                Integer.TryParse(txtRange.Text, newRange)

            Else
                newRange = 0
            End If

            If txtCruise.Text <> "" Then

                Integer.TryParse(txtCruise.Text, newcruisespeed)

            Else
                newcruisespeed = 0
            End If

            ' A zero range or speed clears consumption rather than dividing by zero.
            If newRange = 0 Or newcruisespeed = 0 Then
                txtConsumption.Text = ""
            Else
                ' Tank capacity divided by flight hours, where hours are range over cruise. For
                ' example, 1000 gallons with 500 nm at 250 kt is 2 hours, which gives 500 per
                ' hour.
                Dim ltemp As Double = fuelUSG / (newRange / newcruisespeed)
                ' Rounded to a whole number with no decimals, matching the integer checks on save.
                txtConsumption.Text = FormatNumber(CInt(ltemp), 0)

            End If


        End If
    End Sub
End Class
