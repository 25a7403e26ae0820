' Shows, replaces or clears the picture stored for one fleet row in the player's SQLite database.
' The constructor fixes the fleet id, Load shows the current picture, the first button saves a
' newly picked image and the second sets the column to NULL. Both buttons then close the dialog
' with OK.
Imports Devart.Data.SQLite

Public Class frmFleetAddImage
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        PictureEdit1.LoadImage()
        ' If no image is present after the picker, nothing is written.
        If PictureEdit1.Image Is Nothing Then
            ' DO NOTHING
        Else
            Dim connA As New SQLiteConnection(myPlayerConnectionString)
            connA.Open()
            Dim cmdA As New SQLiteCommand("UPDATE Fleet SET FleetImage = @image WHERE FleetId = @fleetid", connA)
            cmdA.Parameters.Add(ImageToBlob("@image", PictureEdit1.Image))
            cmdA.Parameters.AddWithValue("@fleetid", myFleetId)
            cmdA.ExecuteNonQuery()
            cmdA.Dispose()
            connA.Close()
        End If

        ' The dialog returns OK even when nothing was saved.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private myFleetId As Integer

    ''' <summary>
    ''' The fleet id must be stored here, because Load and both buttons filter on it.
    ''' </summary>
    Sub New(fleetid As Integer)
        MyBase.New()
        InitializeComponent()
        myFleetId = fleetid

    End Sub

    Private Sub frmFleetAddImage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim connA As New SQLiteConnection(myPlayerConnectionString)
        connA.Open()
        Dim cmdA As New SQLiteCommand("SELECT FleetImage FROM Fleet WHERE FleetId = @fleetid", connA)
        cmdA.Parameters.AddWithValue("@fleetid", myFleetId)
        Dim dataA As SQLiteDataReader = cmdA.ExecuteReader
        ' If no row matches, the picture stays empty.
        While dataA.Read
            PictureEdit1.Image = BlobToImage(dataA("FleetImage"))
        End While
        dataA.Close()
        connA.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim connA As New SQLiteConnection(myPlayerConnectionString)
        connA.Open()
        ' Only the image column is cleared; the fleet row stays.
        Dim cmdA As New SQLiteCommand("UPDATE Fleet SET FleetImage = NULL WHERE FleetId = @fleetid", connA)
        cmdA.Parameters.AddWithValue("@fleetid", myFleetId)
        cmdA.ExecuteNonQuery()
        cmdA.Dispose()
        connA.Close()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
