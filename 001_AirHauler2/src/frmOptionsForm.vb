''' <summary>
''' The Options dialog. Its controls show the settings Initial_company_setup loads into the
''' program's globals; OK puts them back in the globals and saves them as Env rows of the company
''' save through Save_company_setup.
''' </summary>
Public Class frmOptionsForm

    ''' <summary>
    ''' The lists are filled first, and then each control takes its global's current value; on OK,
    ''' get_colour and get_choice keep a value that matches no item unchanged.
    ''' </summary>
    Private Sub frmOptionsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Colours are saved by name and read back with Color.FromName, so only named colours are
        ' offered.
        Dim colourNames As New List(Of String)
        ' Walks every KnownColor value, keeping non-system colours and each name only once, in
        ' enum order.
        For Each k As KnownColor In [Enum].GetValues(GetType(KnownColor))
            Dim c As Color = Color.FromKnownColor(k)
            If Not c.IsSystemColor And Not colourNames.Contains(c.Name) Then colourNames.Add(c.Name)
        Next
        ' All seven line colour boxes share the one list.
        For Each cbo As DevExpress.XtraEditors.ComboBoxEdit In {cboLineColour, cboLineInboundColour, cboHighlightColour, cboAcceptedColour, cboBaseToBaseColour, cboPaxSectorColour, cboMissionColour}
            cbo.Properties.Items.AddRange(colourNames.ToArray)
        Next
        ' Provider names are listed from GMap's own provider list, and OK matches the chosen name
        ' back against the same list.
        For Each provider As GMap.NET.MapProviders.GMapProvider In GMap.NET.MapProviders.GMapProviders.List
            cboMapProvider.Properties.Items.Add(provider.Name)
        Next

        ' Simulator
        If is_MFS Then
            ' MFS sets its own version, so it is shown and not offered.
            cboFSVer.Properties.Items.Add("MFS")
            ' Disabled, so the version shown cannot be changed here.
            cboFSVer.Enabled = False
        End If
        cboFSVer.EditValue = myFSVer
        txtFSPath.Text = myFSPath
        txtOverridePath.Text = myOverridePath
        txtFLTOverridePath.Text = FLTOverridePath
        chkUseAltExe.Checked = useAltExe
        chkPreventFlightLoad.Checked = preventFlightLoadViaSimConnect
        chkLoadFLTFromPath.Checked = LoadFLTFromPath
        chkShowFSTraffic.Checked = showFSTraffic
        chkXPResume.Checked = XPResumeFlightFlag
        ' Save_company_setup writes MFSMenu only for MFS.
        chkMFSMenu.Checked = myMFSMenu
        ' Under other simulators the box shows the saved value but cannot be changed.
        chkMFSMenu.Enabled = is_MFS
        chkWideFS.Checked = isWideFS
        ' The custom IP text is shown whether or not the box is ticked, and it is saved as typed.
        chkCustomIP.Checked = isCustomIP
        txtCustomIP.Text = customIP
        txtHotkey1.Text = HotkeyShortcut1
        txtHotkey2.Text = HotkeyShortcut2

        ' Map
        cboMapProvider.EditValue = AHMapProvider.Name
        ' Each call fills one map line's colour, width and style controls; the seven calls pair
        ' controls with globals in the same order that OK reads them back.
        load_line(cboLineColour, spinLineWidth, cboLineStyle, colJobLineColour, colJobLineWidth, colJobLineStyle)
        load_line(cboLineInboundColour, spinLineInboundWidth, cboLineInboundStyle, colJobLineInboundColour, colJobLineInboundWidth, colJobLineInboundStyle)
        load_line(cboHighlightColour, spinHighlightWidth, cboHighlightStyle, colHighlightColour, colHighlightWidth, colHighlightStyle)
        load_line(cboAcceptedColour, spinAcceptedWidth, cboAcceptedStyle, colAcceptedColour, colAcceptedWidth, colAcceptedStyle)
        load_line(cboBaseToBaseColour, spinBaseToBaseWidth, cboBaseToBaseStyle, colBaseToBaseColour, colBaseToBaseWidth, colBaseToBaseStyle)
        load_line(cboPaxSectorColour, spinPaxSectorWidth, cboPaxSectorStyle, colPaxSectorLineColour, colPaxSectorWidth, colPaxSectorStyle)
        load_line(cboMissionColour, spinMissionWidth, cboMissionStyle, colMissionColor, colMissionWidth, colMissionStyle)
        ' The default style is shown as saved, and OK keeps it when it matches no item.
        cboDefaultStyle.EditValue = colDefaultStyle
        txtZoomLOD.Text = ZoomLOD
        chkZoomButtons.Checked = ZoomButtons
        chkNavVOR.Checked = Env_Nav_VOR
        chkNavNDB.Checked = Env_Nav_NDB
        chkNavWAY.Checked = Env_Nav_WAY

        ' Job generation
        spinJobDistance.Value = JobDistanceThreshold
        spinJobSize.Value = JobSizeThreshold
        spinJobNumToGen.Value = jobNumToGen
        spinJobAirport.Value = jobAirportThreshold
        spinJobAirportLow.Value = jobAirportThresholdLow
        spinJobBaseToBase.Value = jobBaseToBaseThreshold
        chkUseAllFleet.Checked = useAllFleet
        chkIgnoreWater.Checked = ignoreWaterRunways

        ' Flight
        chkGPWS.Checked = UseGPWS
        chkPreventCabin.Checked = preventCabinAnnouncement
        chkPax48.Checked = Pax48Warning
        chkPreventBoard.Checked = preventBoard
        chkPreventMsg.Checked = preventMissionMsg
        chkFuelBurn.Checked = envFuelBurn
        chkPreventPayload.Checked = PreventPayload
        chkGenerateWeather.Checked = AH_Generate_Weather
        chkUploadRadar.Checked = AH_Upload_Radar
        chkUseJACharts.Checked = useJACharts
        chkSpeech.Checked = useSpeech
        spinMasterVolume.Value = masterVolume
        cboSBUnit.EditValue = mySBUnit

        ' General
        chkUSDates.Checked = USDates
        chkOfficeCheck.Checked = EnvOfficeCheck
        chkOfficeHide.Checked = EnvOfficeHide
        txtVAURL.Text = VAURL
    End Sub

    ''' <summary>
    ''' The colour is matched by name: a named colour such as Red selects its item, while a colour
    ''' built from ARGB values has a hex name that matches none and leaves SelectedIndex at -1.
    ''' </summary>
    Sub load_line(cboColour As DevExpress.XtraEditors.ComboBoxEdit, spinWidth As DevExpress.XtraEditors.SpinEdit, cboStyle As DevExpress.XtraEditors.ComboBoxEdit, colour As Color, width As Integer, style As String)
        cboColour.EditValue = colour.Name
        spinWidth.Value = width
        cboStyle.EditValue = style
    End Sub

    ''' <summary>
    ''' A colour no item matched (no Env row yet) stays as it is.
    ''' </summary>
    Function get_colour(cbo As DevExpress.XtraEditors.ComboBoxEdit, current As Color) As Color
        ' SelectedIndex is also negative for typed text that is not one of the items, so such text
        ' is ignored.
        If cbo.SelectedIndex < 0 Then Return current
        ' Color.FromName on a listed name gives that known colour back, matching what load_line
        ' showed.
        Return Color.FromName(cbo.Text)
    End Function

    ''' <summary>
    ''' A setting no item matched (no Env row yet, or a value from elsewhere) stays as it is.
    ''' </summary>
    Function get_choice(cbo As DevExpress.XtraEditors.ComboBoxEdit, current As String) As String
        ' For example, a saved style missing from cboLineStyle's items shows as text, has index
        ' -1, and comes back as the current value.
        If cbo.SelectedIndex < 0 Then Return current
        Return cbo.Text
    End Function

    ''' <summary>
    ''' The OK button: every global is assigned from its control before Save_company_setup runs,
    ''' since the save is done from the globals.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Simulator
        myFSVer = get_choice(cboFSVer, myFSVer)
        myFSPath = txtFSPath.Text
        ' The sim's program is looked for as myFSPath & "fsx.exe", so the path ends in a backslash.
        If myFSPath <> "" And Not Strings.Right(myFSPath, 1) = "\" Then myFSPath = myFSPath & "\"
        myOverridePath = txtOverridePath.Text
        FLTOverridePath = txtFLTOverridePath.Text
        useAltExe = chkUseAltExe.Checked
        preventFlightLoadViaSimConnect = chkPreventFlightLoad.Checked
        LoadFLTFromPath = chkLoadFLTFromPath.Checked
        showFSTraffic = chkShowFSTraffic.Checked
        XPResumeFlightFlag = chkXPResume.Checked
        myMFSMenu = chkMFSMenu.Checked
        isWideFS = chkWideFS.Checked
        isCustomIP = chkCustomIP.Checked
        customIP = txtCustomIP.Text
        HotkeyShortcut1 = txtHotkey1.Text
        HotkeyShortcut2 = txtHotkey2.Text

        ' Map
        For Each provider As GMap.NET.MapProviders.GMapProvider In GMap.NET.MapProviders.GMapProviders.List
            ' No match leaves AHMapProvider as it was; if two providers shared a name, the later
            ' one in the list would win.
            If provider.Name = cboMapProvider.Text Then AHMapProvider = provider
        Next
        ' Colours use get_colour, so a box left unmatched keeps its colour instead of becoming one
        ' named by stray text.
        colJobLineColour = get_colour(cboLineColour, colJobLineColour)
        colJobLineInboundColour = get_colour(cboLineInboundColour, colJobLineInboundColour)
        colHighlightColour = get_colour(cboHighlightColour, colHighlightColour)
        colAcceptedColour = get_colour(cboAcceptedColour, colAcceptedColour)
        colBaseToBaseColour = get_colour(cboBaseToBaseColour, colBaseToBaseColour)
        colPaxSectorLineColour = get_colour(cboPaxSectorColour, colPaxSectorLineColour)
        colMissionColor = get_colour(cboMissionColour, colMissionColor)
        ' Widths are taken straight from the spin editors, with no unmatched case to guard.
        colJobLineWidth = spinLineWidth.Value
        colJobLineInboundWidth = spinLineInboundWidth.Value
        colHighlightWidth = spinHighlightWidth.Value
        colAcceptedWidth = spinAcceptedWidth.Value
        colBaseToBaseWidth = spinBaseToBaseWidth.Value
        colPaxSectorWidth = spinPaxSectorWidth.Value
        colMissionWidth = spinMissionWidth.Value
        ' LineStyle is one Env row for both globals, as Initial_company_setup reads it.
        colJobLineStyle = get_choice(cboLineStyle, colJobLineStyle)
        lineStyle = colJobLineStyle
        colJobLineInboundStyle = get_choice(cboLineInboundStyle, colJobLineInboundStyle)
        colHighlightStyle = get_choice(cboHighlightStyle, colHighlightStyle)
        colAcceptedStyle = get_choice(cboAcceptedStyle, colAcceptedStyle)
        colBaseToBaseStyle = get_choice(cboBaseToBaseStyle, colBaseToBaseStyle)
        colPaxSectorStyle = get_choice(cboPaxSectorStyle, colPaxSectorStyle)
        colMissionStyle = get_choice(cboMissionStyle, colMissionStyle)
        colDefaultStyle = get_choice(cboDefaultStyle, colDefaultStyle)
        ZoomLOD = txtZoomLOD.Text
        ZoomButtons = chkZoomButtons.Checked
        Env_Nav_VOR = chkNavVOR.Checked
        Env_Nav_NDB = chkNavNDB.Checked
        Env_Nav_WAY = chkNavWAY.Checked

        ' Job generation
        JobDistanceThreshold = spinJobDistance.Value
        JobSizeThreshold = spinJobSize.Value
        jobNumToGen = spinJobNumToGen.Value
        jobAirportThreshold = spinJobAirport.Value
        jobAirportThresholdLow = spinJobAirportLow.Value
        jobBaseToBaseThreshold = spinJobBaseToBase.Value
        useAllFleet = chkUseAllFleet.Checked
        ignoreWaterRunways = chkIgnoreWater.Checked

        ' Flight
        UseGPWS = chkGPWS.Checked
        preventCabinAnnouncement = chkPreventCabin.Checked
        Pax48Warning = chkPax48.Checked
        preventBoard = chkPreventBoard.Checked
        preventMissionMsg = chkPreventMsg.Checked
        envFuelBurn = chkFuelBurn.Checked
        PreventPayload = chkPreventPayload.Checked
        AH_Generate_Weather = chkGenerateWeather.Checked
        AH_Upload_Radar = chkUploadRadar.Checked
        useJACharts = chkUseJACharts.Checked
        useSpeech = chkSpeech.Checked
        masterVolume = spinMasterVolume.Value
        ' Follows the same keep-if-unmatched rule as the style boxes.
        mySBUnit = get_choice(cboSBUnit, mySBUnit)

        ' General
        USDates = chkUSDates.Checked
        ' ddMM is the day and month part of date formats elsewhere, such as the newspaper grid's
        ' ddMM & "/yyyy HH:mm", which becomes MM/dd/yyyy HH:mm with US dates.
        If USDates Then
            ddMM = "MM/dd"
        Else
            ddMM = "dd/MM"
        End If
        EnvOfficeCheck = chkOfficeCheck.Checked
        EnvOfficeHide = chkOfficeHide.Checked
        VAURL = txtVAURL.Text

        ' Runs after all the assignments above, so it saves the new values.
        Save_company_setup()
        ' Initial_company_setup reads these too, but Save_company_setup does not write them (FSVer
        ' only for MFS).
        If Not is_MFS Then Env_Save_Value("FSVer", myFSVer)
        ' These booleans go through the third argument with an empty second one, unlike FSVer,
        ' which is passed as a string.
        Env_Save_Value("UploadRadar", "", AH_Upload_Radar)
        Env_Save_Value("OfficeCheck", "", EnvOfficeCheck)
        Env_Save_Value("OfficeHide", "", EnvOfficeHide)

        ' Setting DialogResult on a modal form closes it and makes ShowDialog return OK.
        DialogResult = DialogResult.OK
    End Sub
End Class
