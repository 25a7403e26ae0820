Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class UpdateAircraftImage

    ''' <summary>
    ''' Set only by the constructor; the same id selects the row read on load and the row updated on
    ''' save.
    ''' </summary>
    Private aircraftId As Integer = 0

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        PictureEdit1.LoadImage()

        ' Only a non-empty picture reaches the UPDATE.
        If PictureEdit1.Image Is Nothing Then
        Else
            Using Connection As New SQLiteConnection(myStaticConnectionString)
            Connection.Open()

            ' Create command
            Using Command As New SQLiteCommand("UPDATE Aircraft SET AircraftImage = @image WHERE AircraftId = @id", Connection)

            ' Add parameters
            Command.Parameters.Add(ImageToBlob("@image", PictureEdit1.Image))
            ' An id matching no row updates nothing and raises no error.
            Command.Parameters.AddWithValue("@id", aircraftId)
            ' Execute sql
            Command.ExecuteNonQuery()

            ' Release resources
            Command.Dispose()
            End Using

            Connection.Close()
            End Using

            ' Shown only after the UPDATE ran.
            XtraMessageBox.Show("Image Updated!", "Completed", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Setting DialogResult closes the form when it was opened with ShowDialog.
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Public Sub New(ByVal myAircraft As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        aircraftId = myAircraft
    End Sub

    Private Sub UpdateAircraftImage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureEdit1.Image = aircraft_Get_image(aircraftId)

    End Sub

    ''' <summary>
    ''' Get the Image from the Aircraft Table
    ''' </summary>
    ''' <param name="myId"></param>
    ''' <returns></returns>
    Public Function aircraft_Get_image(ByVal myId As Integer) As Image

        Dim Connection As New SQLiteConnection(myStaticConnectionString)
        Connection.Open()

        ' Create command
        Dim Command As New SQLiteCommand("SELECT AircraftImage FROM Aircraft WHERE AircraftId = @id", Connection)
        Command.Parameters.AddWithValue("@id", myId)

        Dim result As Object

        ' Execute sql
        result = Command.ExecuteScalar()

        ' Stays Nothing when AircraftImage is NULL, so the form then shows an empty picture.
        Dim myImage As Image

        ' Check for DbNull result
        If Not IsDBNull(result) Then
            myImage = BlobToImage(result)
        End If

        Connection.Close()

        Return myImage

    End Function

End Class
