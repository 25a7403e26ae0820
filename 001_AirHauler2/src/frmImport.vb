' Dialog form that gathers a flight simulator install folder into txtFSPath. The folder comes
' either from the Windows registry, for the simulator named in cboNewCompanyFS, or from the folder
' of an executable the user picks. The registry lookup runs on load and again on each selection
' change, so a later selection change overwrites a path picked by hand. The OK button only sets
' DialogResult, which closes the dialog with OK.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Public Class frmImport

    Public AH1Filename As String

    Private Sub frmImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call set_registry()

    End Sub

    Private Sub btnFSPath_Click(sender As Object, e As EventArgs) Handles btnFSPath.Click
        OpenFileDialog1.Filter = "Executable Files|*.exe"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.InitialDirectory = "C:\"
        OpenFileDialog1.Title = "Select Flight Simulator Program File!"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName <> "" Then
                ' Keeps only the folder of the chosen executable, with no trailing backslash,
                ' unlike the registry paths from set_registry.
                txtFSPath.Text = IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub cboNewCompanyFS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboNewCompanyFS.SelectedIndexChanged
        Call set_registry()
    End Sub

    Public Sub set_registry()
        Dim RV As String = ""
        Dim fs As String = cboNewCompanyFS.Text
        ' Any text not matched below leaves RV empty, so the path box is cleared.
        Select Case fs
            Case "FSX"
                RV = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Microsoft Games\Flight Simulator\10.0", "SetupPath", Nothing)
            Case "FSX: Steam Edition"
                RV = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\DovetailGames\FSX", "Install_Path", Nothing)
            Case "Prepar3d V1"
                RV = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\LockheedMartin\Prepar3D", "SetupPath", Nothing)
                ' A missing key or value gives Nothing, which VB string comparison treats as equal
                ' to "", so the per-user AppPath is tried next.
                If RV = "" Then
                    RV = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\LockheedMartin\Prepar3D", "AppPath", Nothing)
                End If
            Case "Prepar3d V2"
                RV = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lockheed Martin\Prepar3D v2", "SetupPath", Nothing)
                If RV = "" Then
                    RV = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\LockheedMartin\Prepar3D v2", "AppPath", Nothing)
                End If
            Case "Prepar3d V3"
                RV = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Lockheed Martin\Prepar3D v3", "SetupPath", Nothing)
                If RV = "" Then
                    RV = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\LockheedMartin\Prepar3D v3", "AppPath", Nothing)
                End If
        End Select

        If RV <> "" Then
            ' Ensures a trailing backslash, for example "D:\Sim" becomes "D:\Sim\", while a path
            ' already ending in one is left unchanged.
            If Microsoft.VisualBasic.Right(RV, 1) <> "\" Then
                RV &= "\"
            End If
            txtFSPath.Text = RV
        Else
            txtFSPath.Text = ""
        End If
    End Sub


End Class
