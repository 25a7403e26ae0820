''' <summary>
''' The Available Jobs screen that the ribbon, the tiles and the other screens open and refresh. It
''' is the Available Cargo Jobs screen (frmAvailCargoJobs: the list, map and details of the jobs
''' not yet accepted, with Accept, Fly Now, Assign to AI, Load Cargo and Cancel) under the name
''' those callers use, plus the in-flight AI refresh that the main form's timer calls.
''' </summary>
Public Class frmAllJobs

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs after frmAvailCargoJobs' own Load, which has drawn the map and filled the list and set
    ''' isMyAvailCargoJobsOpen. myAvailCargoJobs is pointed at this window too, so the screens that
    ''' refresh the older name refresh this one.
    ''' </summary>
    Private Sub frmAllJobs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myAvailCargoJobs = Me
        isMyAllJobsOpen = True

        populate_AI_in_flight()
    End Sub

    ''' <summary>
    ''' frmAvailCargoJobs clears its own flag on closing; this clears the one of this name.
    ''' </summary>
    Private Sub frmAllJobs_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyAllJobsOpen = False
    End Sub

    ''' <summary>
    ''' Redraws the AI aircraft now in flight on the jobs map.
    ''' </summary>
    Public Sub populate_AI_in_flight()
        GMap_populate_AI_in_flight(myMap)
    End Sub

End Class
