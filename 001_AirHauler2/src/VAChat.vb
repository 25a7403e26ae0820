''' <summary>
''' A chat window for the player's virtual airline. On load it builds a three-column table, fetches
''' messages and starts a timer that fetches again on each tick. Each fetch posts the credentials
''' with the highest message id seen so far, so only newer messages are appended to the same table,
''' which stays bound to the grid. A message is sent by posting its trimmed text, and the chat is
''' fetched again on success. The shared flag isMyVAChatOpen is true from load until close, and
''' closing also stops the timer.
''' </summary>
Public Class VAChat

    Private myChatTable As New DataTable
    ''' <summary>
    ''' The id of the latest message shown; each refresh asks only for the messages after it.
    ''' </summary>
    Private myMaxId As Integer = 0

    Private Sub VAChat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isMyVAChatOpen = True
        ' The columns must exist before the first fetch adds rows; this runs once per load because
        ' adding the same column names again would throw.
        setup_tables()
        populate_VA_Chat()
        TimerChat.Enabled = True
    End Sub

    Sub setup_tables()
        With myChatTable
            .Columns.Add("Time")
            .Columns.Add("Pilot")
            .Columns.Add("Message")
        End With
    End Sub

    Public Sub populate_VA_Chat()
        Dim myPlayer As New Player
        ' Field order is company id, user name, password, email, max id, as for the event log.
        Dim myText As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myMaxId.ToString
        Dim returned_message As String = post_text_to_web(VAURL & "VA/GetChatRelative.aspx", myText)

        ' An error reply or an empty one adds no rows, but the grid below is still rebound and
        ' focused.
        If returned_message <> "ERROR" And returned_message <> "LOCAL ERROR" And returned_message <> "" Then
            ' One message a record, split on "<BR>": id;company id;UTC;pilot;message, oldest first.
            Dim messages() As String = Split(returned_message, "<BR>")
            For i As Integer = 0 To messages.Count - 1
                If messages(i) <> "" Then
                    Dim details() As String = Split(messages(i), ";")
                    Dim row As DataRow = myChatTable.NewRow
                    row("Time") = details(2)
                    row("Pilot") = details(3)
                    row("Message") = details(4)
                    myChatTable.Rows.Add(row)
                    ' Keeps the largest id rather than the last one read: with ids 12, 15 and 14
                    ' it stays at 15, and the next request starts after 15.
                    If CInt(details(0)) > myMaxId Then myMaxId = CInt(details(0))
                End If
            Next
        End If

        gridChat.DataSource = myChatTable
        GridView1.BestFitColumns()
        ' The newest message is the last row.
        If GridView1.RowCount > 0 Then GridView1.FocusedRowHandle = GridView1.RowCount - 1
    End Sub

    Sub send_message()
        If Trim(txtMessage.Text) = "" Then Exit Sub

        Dim myPlayer As New Player
        ' The body is ";"-separated, so a ";" in the message is sent as ",".
        Dim myText As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & Trim(txtMessage.Text).Replace(";", ",") & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/ChatUp.aspx", myText)

        If s = "OK" Then
            txtMessage.Text = ""
            ' The sent message is not added locally; it comes back through this fetch with its id.
            populate_VA_Chat()
        Else
            MessageBox("Unable to send your message at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        send_message()
    End Sub

    Private Sub txtMessage_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMessage.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Keeps the Enter key from reaching the text box.
            e.SuppressKeyPress = True
            send_message()
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_VA_Chat()
    End Sub

    Private Sub TimerChat_Tick(sender As Object, e As EventArgs) Handles TimerChat.Tick
        populate_VA_Chat()
    End Sub

    Private Sub VAChat_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Stops further refreshes once the form is gone.
        TimerChat.Enabled = False
        isMyVAChatOpen = False
    End Sub

End Class
