' Lets a developer view and set the stored image of a cargo type, chosen by its description in a
' combo box. Picking a description reads that CargoType row and shows its image blob through
' BlobToImage. The button asks for a picture through PictureEdit1.LoadImage and writes it back
' through ImageToBlob. Each action opens its own SQLite connection on myPlayerConnectionString and
' closes it when done.
Imports Devart.Data

Public Class frmDevCommodImage

    ''' <summary>
    ''' If no picture is chosen, nothing is written. Otherwise every CargoType row whose description
    ''' equals the combo text gets the image, and no row changes if none matches.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        PictureEdit1.LoadImage()
        If PictureEdit1.Image Is Nothing Then
            Exit Sub
        Else
            Using aConn As New SQLite.SQLiteConnection(myPlayerConnectionString)
            aConn.Open()


            Dim aCmd As SQLite.SQLiteCommand

            aCmd = New SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeImage = @image WHERE CargoTypeDesc = @desc", aConn)
            Using aCmd

            aCmd.Parameters.Add(ImageToBlob("@image", PictureEdit1.Image))
            aCmd.Parameters.Add("@desc", SQLite.SQLiteType.VarChar).Value = Me.ComboBoxEdit1.Text
            aCmd.ExecuteNonQuery()
            aCmd.Dispose()
            aConn.Close()
            End Using
            End Using
        End If


    End Sub

    Private Sub frmDevCommodImage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargoTypeTableAdapter.Fill(PlayerDataSet.CargoType)
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' An empty selection skips the lookup and leaves the current picture shown.
        If ComboBoxEdit1.Text = "" Then Exit Sub

        Using aConn As New SQLite.SQLiteConnection(myPlayerConnectionString)
        aConn.Open()


        Dim aCmd As SQLite.SQLiteCommand

        aCmd = New SQLite.SQLiteCommand("SELECT * FROM CargoType WHERE CargoTypeDesc = @desc", aConn)
        Using aCmd
        aCmd.Parameters.Add("@desc", SQLite.SQLiteType.VarChar).Value = ComboBoxEdit1.Text
        Dim aReader As SQLite.SQLiteDataReader
        aReader = aCmd.ExecuteReader
        Using aReader
        ' Only the first row returned is read.
        aReader.Read()
        ' A null image column clears the picture box.
        If Not IsDBNull(aReader.Item("CargoTypeImage")) Then
            PictureEdit1.Image = BlobToImage(aReader.Item("CargoTypeImage"))
        Else
            PictureEdit1.Image = Nothing
        End If
        aReader.Close()
        aConn.Close()
        End Using
        End Using
        End Using


    End Sub
End Class
