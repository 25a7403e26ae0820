' Holds Windows and Steam helpers. GetSteamAppID reads an application ID from a text file beside
' the app, and Get83Path converts an existing file's path to its short 8.3 form through the Win32
' GetShortPathNameW call.
Imports System.IO
Imports System.Text
Module SteamFunctions
    Public Declare Unicode Function GetShortPathName Lib _
      "kernel32.dll" Alias "GetShortPathNameW" (ByVal longPath As String, _
      ByVal ShortPath As System.Text.StringBuilder, _
      ByVal bufferSize As Integer) As Integer
    Private Function GetSteamAppID(AppPath As String) As String
        Dim SteamAppID As String = Nothing
        ' Returns Nothing when steam_appid.txt is absent; otherwise the first line, which is
        ' Nothing if the file is empty.
        If File.Exists(AppPath & "\steam_appid.txt") Then
            Using Reader As New StreamReader(AppPath & "\steam_appid.txt")
                SteamAppID = Reader.ReadLine
            End Using
        Else

        End If

        Return SteamAppID
    End Function

    Private Function Get83Path(ByVal Path As String) As String
        Dim shortPath As String = Nothing
        If File.Exists(Path) Then
            Dim buffer As New StringBuilder(255)
            ' The API's return length is ignored, and the buffer holds at most 255 characters.
            GetShortPathName(Path, buffer, 255)
            shortPath = buffer.ToString
        Else
            Throw New System.IO.FileNotFoundException("'" & Path & "' not found")
        End If
        Return shortPath
    End Function
End Module
