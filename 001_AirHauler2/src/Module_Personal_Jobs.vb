' Runs a personal-job generation loop: the count from XX_Personal_jobs_to_generate sets how many
' times XX_NEW_PERSONAL_job_code is called, and the splash wait form shows progress.
Imports DevExpress.XtraSplashScreen

Module Module_Personal_Jobs
    Public Sub XX_NEW_PERSONAL_job_code(myBaseICAO As String, Optional myJobType As Integer = 0, Optional myDestinationAirportICAO As String = "", Optional FleetAircraftToUse As Integer = 0, Optional genDupe As Boolean = True, Optional FeeMod As Single = 1, Optional IsPersonal As Boolean = False)

    End Sub
    Public Function XX_Personal_jobs_to_generate() As Integer

    End Function
    Public Function XX_NEW_Generate_Personal_Jobs()
        Dim z As Integer = 0
        Dim numJobs As Integer = 0
        numJobs = XX_Personal_jobs_to_generate()

        ' A zero or negative count returns True without touching the wait form.
        If numJobs <= 0 Then
            Return True
        End If

        For z = 1 To numJobs
            SplashScreenManager.Default.SetWaitFormDescription("Generating New Jobs... " & z.ToString & " of " & numJobs.ToString)

            ' The positional arguments are: a random airport from airport_choose_random(2) as the
            ' base, job type 1, no destination, fleet aircraft 0, genDupe False, FeeMod 1 and
            ' IsPersonal False.
            XX_NEW_PERSONAL_job_code(airport_choose_random(2), 1, "", 0, False, 1, False)
        Next
        Return True
    End Function
End Module
