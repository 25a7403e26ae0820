Imports System.IO

Public Class frmBetaRename

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Setting DialogResult closes a form shown with ShowDialog and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmBetaRename_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnFSPath_Click(sender As Object, e As EventArgs) Handles btnFSPath.Click

        OpenFileDialog1.Filter = "Executable Files|*.exe"
        ' Clearing FileName stops an earlier selection from being preselected.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = "C:\"
        OpenFileDialog1.Title = "Select Flight Simulator Program File!"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
            Else
                ' Only the folder of the chosen executable is kept, not the file name.
                txtFSPath.Text = Path.GetDirectoryName(OpenFileDialog1.FileName)
            End If
        End If

        ' This check runs even when the dialog is cancelled, so whatever path is already in the
        ' box also gets a trailing backslash. For example, an empty box becomes "\".
        If Not Strings.Right(txtFSPath.Text, 1) = "\" Then
            txtFSPath.Text = txtFSPath.Text & "\"
        End If


    End Sub

    Private Sub cboFSVer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFSVer.SelectedIndexChanged

    End Sub

End Class
