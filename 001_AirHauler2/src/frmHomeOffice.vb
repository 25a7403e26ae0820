''' <summary>
''' The window that selecting the ribbon's "Personal" page opens in place of the company office
''' (frmOfficeTest): the player's own desk, which is the Personal Info screen (frmPersonal: personal
''' cash and ledger, personal fleet, flight log, visits, type ratings) under the name that handler
''' uses.
''' </summary>
Public Class frmHomeOffice

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs after frmPersonal's own Load, which has filled the screen and set isMyPersonalOpen.
    ''' myPersonalFrm is pointed at this window too, so the screens that refresh Personal Info
    ''' refresh this one.
    ''' </summary>
    Private Sub frmHomeOffice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myPersonalFrm = Me
        isMyHomeOfficeOpen = True
    End Sub

    ''' <summary>
    ''' frmPersonal clears its own flag on closing; this clears the one of this name, so the page
    ''' handler opens a new window next time.
    ''' </summary>
    Private Sub frmHomeOffice_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isMyHomeOfficeOpen = False
    End Sub

End Class
