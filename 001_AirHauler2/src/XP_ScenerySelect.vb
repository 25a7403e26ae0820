''' <summary>
''' Chooses the X-Plane custom scenery packs to import. Lists the folders under
''' myFSPath\Custom Scenery that hold an apt.dat; getlist gives the ticked ones the way
''' do_import_scenery adds them to SceneryList: relative to myFSPath and ending in a backslash.
''' </summary>
Public Class XP_ScenerySelect

    Private Sub XP_ScenerySelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim customPath As String = myFSPath & "Custom Scenery\"
        If Not IO.Directory.Exists(customPath) Then Exit Sub
        Dim folders() As String = IO.Directory.GetDirectories(customPath)
        Array.Sort(folders)
        For Each folder As String In folders
            Dim pack As String = IO.Path.GetFileName(folder)
            ' process_file reads Earth nav data\apt.dat under each folder, so only packs that have
            ' one are offered.
            If IO.File.Exists(customPath & pack & "\Earth nav data\apt.dat") Then
                Dim i As Integer = CheckedListBoxControl1.Items.Add(pack)
                CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked
            End If
        Next
    End Sub

    Public Function getlist() As String()
        Dim myList As New List(Of String)
        For i As Integer = 0 To CheckedListBoxControl1.Items.Count - 1
            If CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked Then
                myList.Add("Custom Scenery\" & CheckedListBoxControl1.Items(i).Value.ToString & "\")
            End If
        Next
        Return myList.ToArray
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        DialogResult = DialogResult.OK
    End Sub
End Class
