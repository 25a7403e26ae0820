''' <summary>
''' Chooses a passenger seating layout for a fleet aircraft, for a change from cargo to passenger
''' configuration or a change of seating. The dialog writes nothing: after OK the caller stores
''' class1 to class4 (first, business, premium, economy) and class_config (the cboClass index,
''' the same value frmFleetChangeSeating keeps in FleetClassConfig) through fleet_set_pax.
''' </summary>
Public Class frmFleetChangeConfig

    Private myFleetId As Integer = 0
    Public class1 As Integer = 0
    Public class2 As Integer = 0
    Public class3 As Integer = 0
    Public class4 As Integer = 0
    Public class_config As Integer = 0

    Public Sub New(FleetId As Integer)
        InitializeComponent()
        myFleetId = FleetId
    End Sub

    Private Sub frmFleetChangeConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults from total capacity come first; a saved layout then replaces them.
        If cboClass.SelectedIndex < 0 Then
            cboClass.SelectedIndex = 0
        Else
            update_seating()
        End If
        update_seating_from_db()
    End Sub

    Private Sub cboClass_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClass.SelectedIndexChanged
        update_seating()
    End Sub

    ''' <summary>
    ''' Splits the aircraft's total seats over the classes for the chosen layout, as
    ''' frmFleetChangeSeating does.
    ''' </summary>
    Sub update_seating()
        Dim thisac As New FleetAircraft(myFleetId)
        Dim mypax As Integer = thisac.TotalPax

        Select Case cboClass.SelectedIndex
            Case 0, 4 'single, custom
                class4 = mypax
                class3 = 0
                class2 = 0
                class1 = 0
            Case 1 '2 class
                class4 = CInt(mypax * 0.75)
                class3 = (mypax - class4)
                class2 = 0
                class1 = 0
            Case 2 '3 class
                '10% reduction to pax
                mypax = mypax * 0.9
                class4 = CInt(mypax * 0.5)
                class3 = CInt((mypax - class4) * 0.5)
                class2 = (mypax - class4 - class3)
                class1 = 0
            Case 3 '4 class
                '10% reduction to pax, 15% more for first + business facilities
                mypax = mypax * 0.9
                mypax = mypax * 0.85
                class4 = CInt(mypax * 0.5)
                class3 = CInt((mypax - class4) * 0.3)
                class2 = CInt((mypax - class4 - class3) * 0.5)
                class1 = (mypax - class4 - class3 - class2)
        End Select
        class_config = cboClass.SelectedIndex

        show_seats()
    End Sub

    ''' <summary>
    ''' A saved layout (any seats in the four classes) is shown instead of the defaults.
    ''' </summary>
    Sub update_seating_from_db()
        Dim thisac As New FleetAircraft(myFleetId)
        If thisac.SeatClass1 + thisac.SeatClass2 + thisac.SeatClass3 + thisac.SeatClass4 = 0 Then
            Exit Sub
        End If

        ' Setting the index recomputes the defaults, so the saved counts are read after it.
        cboClass.SelectedIndex = thisac.SeatClassConfig

        class1 = thisac.SeatClass1
        class2 = thisac.SeatClass2
        class3 = thisac.SeatClass3
        class4 = thisac.SeatClass4
        class_config = cboClass.SelectedIndex

        show_seats()
    End Sub

    Sub show_seats()
        lbl1.Text = class1
        lbl2.Text = class2
        lbl3.Text = class3
        lbl4.Text = class4
        lblTotalSeats.Text = class1 + class2 + class3 + class4
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' An aircraft without passenger seats cannot be given a passenger layout.
        If class1 + class2 + class3 + class4 <= 0 Then
            XtraMessageBox.Show("This aircraft has no passenger seats!", "No seats", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Public Function get_class1() As Integer
        Return class1
    End Function

    Public Function get_class2() As Integer
        Return class2
    End Function

    Public Function get_class3() As Integer
        Return class3
    End Function

    Public Function get_class4() As Integer
        Return class4
    End Function

    Public Function get_class_config() As Integer
        Return class_config
    End Function

End Class
