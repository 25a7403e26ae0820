' Shows and edits how one fleet aircraft's passenger seats are split into four cabin classes. On
' load, a default split is computed from the aircraft's total passengers and the selected layout.
' Any split already saved for that aircraft then replaces it. Changing the layout recomputes the
' split, and the button writes the layout index and the four counts back to the Fleet table. The
' four class fields carry the counts between these steps.
Imports Devart.Data

Public Class frmFleetChangeSeating

    Private Sub cboClass_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClass.SelectedIndexChanged
        update_seating()
    End Sub

    ''' <summary>
    ''' Splits TotalPax by the combo index, giving class4 the largest share and using class1 only in
    ''' the four-class layout.
    ''' </summary>
    Sub update_seating()
        Dim thisac As New FleetAircraft(myFleetId)
        Dim mypax As Integer = thisac.TotalPax

        Select Case cboClass.SelectedIndex
            Case 0 'single
                class4 = mypax
                class3 = 0
                class2 = 0
                class1 = 0
            Case 1 '2 class
                class4 = CInt(mypax * 0.75)
                ' class3 takes the remainder, so the split always adds up to mypax; for example,
                ' 100 passengers gives 75 and 25.
                class3 = (mypax - class4)
                class2 = 0
                class1 = 0
            Case 2 '3 class
                '10% reduction to pax
                mypax = mypax * 0.9
                ' mypax is an Integer, so with 100 passengers it becomes 90. That gives class4 45,
                ' class3 CInt(22.5), which rounds half to even as 22, and class2 the remaining 23.
                class4 = CInt(mypax * 0.5)
                class3 = CInt((mypax - class4) * 0.5)
                class2 = (mypax - class4 - class3)
                class1 = 0
            Case Is = 3 '4 class
                '10% reduction to pax
                mypax = mypax * 0.9
                '15% reduction for first + business facilities
                mypax = mypax * 0.85
                class4 = CInt(mypax * 0.5)
                class3 = CInt((mypax - class4) * 0.3) 'More space here for first
                class2 = CInt((mypax - class4 - class3) * 0.5)
                ' class1 takes whatever is left, so the four classes add up to the reduced mypax.
                class1 = (mypax - class4 - class3 - class2)
            Case Is = 4 'custom
                class4 = mypax
                class3 = 0
                class2 = 0
                class1 = 0
        End Select

        lbl1.Text = class1
        lbl2.Text = class2
        lbl3.Text = class3
        lbl4.Text = class4
        lblTotalSeats.Text = class1 + class2 + class3 + class4
    End Sub

    Private Sub frmFleetChangeSeating_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        class1 = 0
        class2 = 0
        class3 = 0
        class4 = 0

        ' The saved split must be applied after the computed one so that it wins.
        update_seating()
        update_seating_from_db()

    End Sub

    Sub update_seating_from_db()
        'update from database record, if it exists
        Dim thisac As New FleetAircraft(myFleetId)
        Dim totalsum As Integer = (thisac.SeatClass1 + thisac.SeatClass2 + thisac.SeatClass3 + thisac.SeatClass4)
        ' A zero sum means no split has been saved, so the computed default stays.
        If totalsum = 0 Then
            Exit Sub
        End If

        ' Setting the index raises SelectedIndexChanged, which recomputes the split, so the stored
        ' counts are assigned after this line.
        cboClass.SelectedIndex = thisac.SeatClassConfig

        class1 = thisac.SeatClass1
        class2 = thisac.SeatClass2
        class3 = thisac.SeatClass3
        class4 = thisac.SeatClass4

        lbl1.Text = class1
        lbl2.Text = class2
        lbl3.Text = class3
        lbl4.Text = class4
        lblTotalSeats.Text = class1 + class2 + class3 + class4
    End Sub

    Dim myFleetId As Integer = 0
    ''' <summary>
    ''' These untyped fields hold the current counts that the calculation, load and save steps all
    ''' share.
    ''' </summary>
    Dim class1, class2, class3, class4
    Public Sub New(FleetId As Integer)
        InitializeComponent()
        myFleetId = FleetId
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        'Save and exit
        Dim myConn As New SQLite.SQLiteConnection(myPlayerConnectionString)
        Try
        myConn.Open()

        Using myCmd As New SQLite.SQLiteCommand("UPDATE Fleet SET FleetClassConfig = @Class, FleetClass1 = @Class1, FleetClass2 = @Class2," _
                                              & " FleetClass3 = @Class3, FleetClass4 = @Class4 WHERE FleetId = @FleetId", myConn)
        myCmd.Parameters.Add("@Class", SQLite.SQLiteType.Int32).Value = cboClass.SelectedIndex
        myCmd.Parameters.Add("@Class1", SQLite.SQLiteType.Int32).Value = class1
        myCmd.Parameters.Add("@Class2", SQLite.SQLiteType.Int32).Value = class2
        myCmd.Parameters.Add("@Class3", SQLite.SQLiteType.Int32).Value = class3
        myCmd.Parameters.Add("@Class4", SQLite.SQLiteType.Int32).Value = class4
        myCmd.Parameters.Add("@FleetId", SQLite.SQLiteType.Int32).Value = myFleetId
        myCmd.ExecuteNonQuery()
        End Using

        Finally
            ' The connection closes even if the update throws; the exception still propagates, and
            ' DialogResult is left unset.
            myConn.Close()
        End Try
        myConn = Nothing

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub
End Class
