' Shared helpers for the rest of the program: grid export to Excel, message boxes, pausing control
' repaint, random numbers, single-value SQLite lookups, converting images to and from database
' blobs, sound and speech output, event logging, and plain HTTP GET and POST calls. The helpers
' don't call each other much; they rely on globals kept outside this module, namely the two
' connection strings, myAppPath, masterVolume, VAURL, myFSVer and rnd. Most helpers catch every
' exception and hand back a fixed fallback instead of throwing: "", "ERROR", "LOCAL ERROR", False
' or a blank 50x50 bitmap. Callers must check for these values.
Imports System.IO
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors.XtraMessageBox
Imports DevExpress.XtraGrid
Imports Devart.Data.SQLite
Imports Ionic.Zip
Imports System.Net

Imports BglAnalyser
Imports System.Device.Location
Imports System.Data


Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Net.Mail
Imports Conversion = Microsoft.VisualBasic.Conversion

Module Helper_functions_fn
    ''' <summary>
    ''' Win32 message that turns a window's repainting off (wParam 0) or back on (wParam 1);
    ''' SuspendDrawing and ResumeDrawing send it.
    ''' </summary>
    Private Const WM_SETREDRAW As Integer = &HB
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer,
                                                                           ByVal lParam As Integer) As Integer
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String,
                                                                                   ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    ''' <summary>
    ''' One aircraft's reported state: who flies it, what it is, where it is (Lat and lon as
    ''' Single), its speed, heading, altitude and report time, plus cargo and route text.
    ''' </summary>
    Public Structure RadarItem
        Dim Pilot As String
        Dim Company As String
        Dim AircraftName As String
        Dim AircraftMan As String
        Dim AircraftType As String
        Dim Lat As Single
        Dim lon As Single
        Dim speed As Integer
        Dim heading As Integer
        Dim timestamp As Date
        Dim alt As Integer
        Dim Cargo As String
        Dim Route As String
        Dim isNew As Boolean
        Dim VAId As Integer
    End Structure

    ' This functions exports from a DevExpress Grid Control to Excel 
    Public Function ExportToExcel(myGrid As GridControl, myFile As String)

        ' Only set to True after the export and the open prompt finish; any exception in between
        ' leaves False.
        Dim blnResult As Boolean = False
        Dim objSaveFileDialog As New SaveFileDialog
        objSaveFileDialog.Filter = "Excel File|*.xlsx|Old Excel File|*.xls"
        objSaveFileDialog.Title = "Export to Excel"
        objSaveFileDialog.FileName = myFile
        ' Cancelling the dialog returns False before anything is written.
        If objSaveFileDialog.ShowDialog <> DialogResult.OK Then
            Return False
        End If
        Try

            If objSaveFileDialog.FileName <> "" Then
                ' Filter index 1 is the .xlsx entry and 2 the .xls entry, in the order of the
                ' Filter string above; any other index falls back to .xlsx.
                Select Case objSaveFileDialog.FilterIndex
                    Case 1
                        myGrid.ExportToXlsx(objSaveFileDialog.FileName)
                    Case 2
                        myGrid.ExportToXls(objSaveFileDialog.FileName)
                    Case Else
                        myGrid.ExportToXlsx(objSaveFileDialog.FileName)
                End Select

            End If

            Dim myResult = objSaveFileDialog.FileName

            ' This calls the module's own MessageBox wrapper, so the caption defaults to
            ' "AirHauler 2".
            Dim blnOpenWkBk As DialogResult = MessageBox("File saved.  Open it?", "Open Exported File?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If blnOpenWkBk = Windows.Forms.DialogResult.Yes Then
                Dim objPSIExcel As New ProcessStartInfo
                With objPSIExcel
                    .FileName = myResult
                    ' With shell execute, the saved file opens in whatever program the system
                    ' links to its extension.
                    .UseShellExecute = True
                End With
                Process.Start(objPSIExcel)

            End If


            objSaveFileDialog.Dispose()
            blnResult = True
        Catch

            blnResult = False
        End Try
        ExportToExcel = blnResult
    End Function

    Public Function SimpleUTCOffset(lon As Single) As Integer
        Dim TZ As Integer
        ' Longitude divided by 15 degrees per hour, and the implicit conversion to Integer rounds
        ' half to even: 37.5 gives 2.5 and becomes 2, while -82 gives about -5.47 and becomes -5.
        TZ = lon * (1 / 15)
        Return TZ
    End Function

    Public Function MessageBox(ByVal Text As String, Optional ByVal Caption As String = "AirHauler 2",
                                Optional ByVal Buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                Optional ByVal Icon As MessageBoxIcon = MessageBoxIcon.Information) As System.Windows.Forms.DialogResult
        ' Show comes from the imported XtraMessageBox members, so every call here shows the
        ' DevExpress dialog, not the standard Windows one.
        Return Show(Text, Caption, Buttons, Icon)
    End Function

    '  Most controls in Windows use an internal double
    ' buffering algorithm when painting.  With many controls exhibiting complex layouts,
    ' flickering can occur as the various subcontrols or items are drawn.  This can also
    ' occur when you're performing your own custom painting with GDI+ within your own
    ' controls and forms.

    'First two functions:

    '  Use in pairs: Copy the first call (suspend), do your updates (or whatever)
    ' and then copy the second call (resume) to the end.  This pair will efficiently
    ' stop painting on that target.  This does not 100% stop flicker but certainly helps.

    ' WM-SETREDRAW is needed to make this work in all cases (including tab controls).
    Public Sub ResumeDrawing(ByVal Target As Control, ByVal Redraw As Boolean)
        ' Turns repainting back on; with Redraw True the Refresh then repaints everything that
        ' changed while drawing was off.
        SendMessage(Target.Handle, WM_SETREDRAW, 1, 0)
        If Redraw Then Target.Refresh()
    End Sub

    Public Sub SuspendDrawing(ByVal Target As Control)
        SendMessage(Target.Handle, WM_SETREDRAW, 0, 0)
    End Sub

    Public Sub ResumeDrawing(ByVal Target As Control)
        ' Same as calling the two-argument form with Redraw True.
        ResumeDrawing(Target, True)
    End Sub
    Public Function fn_getRandom(Optional ByVal low As Object = 1,
                                 Optional ByVal high As Object = 100) _
    As Integer


        ' When both bounds are negative they are flipped to positive: -10 and -5 become 10 and 5.
        If low < 0 And high < 0 Then low = Math.Abs(low) : high = Math.Abs(high)

        ' The smaller bound is always passed first, so the arguments come out in order whichever
        ' way round the caller gives them; with the defaults the call is rnd.Next(1, 100).
        If low < high Then Return rnd.Next(CInt(low), CInt(high))

        If low >= high Then Return rnd.Next(CInt(high), CInt(low))


    End Function

    Function fn_GetDBVar(Connection As String, tableName As String, fieldName As String, Optional Condition As String = "") As String
        ' "WHERE 1=1" lets an optional Condition be joined with " AND " without first checking
        ' whether a WHERE already exists. Condition is pasted into the SQL as raw text, so callers
        ' must supply valid SQL.
        Dim strSQL As String = "SELECT " & fieldName & " FROM " & tableName & " WHERE 1=1 "

        If Condition = "" Then
            ' do nothing
        Else
            strSQL = strSQL & " AND " & Condition
        End If

        Dim cmdUpdate As New SQLiteCommand
        cmdUpdate.CommandText = strSQL

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection

        ' "p" selects the player database; any other value, including an empty string, uses the
        ' static database.
        If Connection = "p" Then
            myConn.ConnectionString = myPlayerConnectionString
        Else
            myConn.ConnectionString = myStaticConnectionString
        End If

        Dim retVal As String = ""

        Try
            myConn.Open()
            cmdUpdate.Connection = myConn
            Dim r As Object = cmdUpdate.ExecuteScalar
            ' ExecuteScalar returns Nothing when no row matches and DBNull for a NULL column; both
            ' leave the result as "".
            If IsDBNull(r) = False And r IsNot Nothing Then
                retVal = r.ToString
            Else

            End If

        Catch ex As Exception
            ' A failure is only shown to the user; the function still returns "", the same value
            ' as a missing row.
            DevExpress.XtraEditors.XtraMessageBox.Show("An error occured opening the database!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
        cmdUpdate = Nothing
        ' Runs whether or not the query failed, so the connection is closed on both paths.
        myConn.Close()
        myConn = Nothing
        Return retVal
    End Function

    Public Function fn_cabin_crew_req(NumSeats As Integer) As Integer
        ' currently 1 for every 50 seats or portion thereof
        If NumSeats < 20 Then
            ' Fewer than 20 seats needs no cabin crew; 20 to 49 seats needs exactly one.
            Return 0
        ElseIf NumSeats > 19 And NumSeats < 50 Then
            Return 1
        Else
            ' Seats / 50 is floating-point division, and assigning it to Integer rounds half to
            ' even. For 125 seats, 2.5 becomes 2.
            Dim myReq As Integer = NumSeats / 50
            ' When rounding went down, one more crew member is added; 125 seats gives 2*50 = 100 <
            ' 125, so the result is 3. For 50 seats or more the result is therefore seats / 50
            ' rounded up.
            If myReq * 50 < NumSeats Then
                myReq += 1
            End If
            Return myReq
        End If

    End Function

    ''' <summary>
    ''' Maps the weekday to Monday = 1 through Sunday = 7. .NET's DayOfWeek numbers Sunday as 0.
    ''' </summary>
    Public Function fn_adjust_date(val As Date) As Integer
        Dim myDay As Integer = 0
        Select Case val.DayOfWeek
            Case DayOfWeek.Monday
                myDay = 1
            Case DayOfWeek.Tuesday
                myDay = 2
            Case DayOfWeek.Wednesday
                myDay = 3
            Case DayOfWeek.Thursday
                myDay = 4
            Case DayOfWeek.Friday
                myDay = 5
            Case DayOfWeek.Saturday
                myDay = 6
            Case DayOfWeek.Sunday
                myDay = 7
        End Select
        Return myDay
    End Function
    Function fn_GetCargoVerboseForId(myId As Integer) As String
        ' Looks up the verbose description in the player database's CargoType table; an unknown id
        ' returns "".
        Return fn_GetDBVar("p", "CargoType", "CargoTypeVerboseDescription", "CargoTypeId = " & myId.ToString)
    End Function
    Public Function ImageToBlob(id As String, ByVal image As Image) As SQLiteParameter
        ' Convert Image to byte[]
        Try
            If image Is Nothing Then

                ' A Nothing image gives a Blob-typed parameter with no value set.
                Dim blobparameter = New SQLiteParameter("@image", SQLiteType.Blob)
                blobparameter.DbType = DbType.Binary
                Return blobparameter
            End If


            Dim imageStream As New System.IO.MemoryStream()

            image.Save(imageStream, System.Drawing.Imaging.ImageFormat.Png)
            Dim imageBytes As Byte() = imageStream.ToArray()
            Dim ImageParameter As New SQLiteParameter("@image", imageBytes)
            ImageParameter.DbType = DbType.Binary
            ImageParameter.Value = imageBytes

            Return ImageParameter
        Catch
            ' If encoding fails, the caller still gets an @image parameter, with a Nothing byte
            ' array as its value.
            Dim nullBytes As Byte() = Nothing
            Dim blobparameter = New SQLiteParameter("@image", nullBytes)
            blobparameter.DbType = DbType.Binary
            Return blobparameter
        End Try
    End Function
    Public Function BlobToImage(blob) As Object
        ' Convert byte[] to Image
        Try

            ' DBNull, Nothing and, through the Catch, any bytes that don't decode as an image all
            ' give a blank 50x50 bitmap instead of an error.
            If IsDBNull(blob) = True Or IsNothing(blob) = True Then
                Dim b As New Bitmap(50, 50)
                Return b
            End If

            If IsNothing(blob) = True Then
                Dim b As New Bitmap(50, 50)
                Return b
            End If

            Dim mStream As New System.IO.MemoryStream()
            ' The blob must really be a Byte(); any other type fails the CType and ends in the
            ' blank-bitmap fallback.
            Dim pData As Byte() = CType(blob, Byte())
            mStream.Write(pData, 0, Convert.ToInt32(pData.Length))
            ' A Bitmap built from a stream needs that stream for as long as the bitmap is used, so
            ' mStream is left undisposed here.
            Dim bm As New Bitmap(mStream, False)
            Return bm
        Catch
            Dim b As New Bitmap(50, 50)
            Return b
        End Try

    End Function
    Public Function ResizeImage(ByVal myImage As System.Drawing.Image, ByVal percentResize As Double)

        Dim myBitMap As New Bitmap(myImage)

        ' percentResize is the fraction to shrink by, not the target size: 0.25 on a 200x100 image
        ' gives 150x75. 0 keeps the size, and 1 or more leaves no positive width.
        Dim resizedWidth As Integer = myBitMap.Width - (myBitMap.Width * percentResize)
        Dim resizedHeight As Integer = myBitMap.Height - (myBitMap.Height * percentResize)

        Dim myBitMapReturn As New Bitmap(resizedWidth, resizedHeight)
        Dim myGraphics As Graphics = Graphics.FromImage(myBitMapReturn)
        myGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        myGraphics.DrawImage(myBitMap, New Rectangle(0, 0, resizedWidth, resizedHeight), New Rectangle(0, 0, myBitMap.Width, myBitMap.Height), GraphicsUnit.Pixel)

        myGraphics.Dispose()
        ' Only the working copy is disposed; the caller's myImage is untouched, and the caller now
        ' owns the returned bitmap.
        myBitMap.Dispose()

        Return myBitMapReturn
    End Function
    Public Sub fn_play_sound_normal(ref As String)
        Try
            Dim outputDevice As New NAudio.Wave.WaveOutEvent()
            ' file type should be .wav
            ref = myAppPath & "Sounds\" & ref & ".wav"
            Dim audioFile As New NAudio.Wave.AudioFileReader(ref)
            outputDevice.Init(audioFile)
            ' masterVolume is divided by 100 to get the device's 0 to 1 scale, so 80 plays at 0.8.
            outputDevice.Volume = masterVolume / 100
            ' Play returns at once and the sound continues in the background. A missing file or
            ' missing audio device throws before this point and is ignored.
            outputDevice.Play()

        Catch ex As Exception
            ' ignore
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as fn_play_sound_normal, step for step.
    ''' </summary>
    Public Sub Fn_play_Sound(ref As String)
        Try
            Dim outputDevice As New NAudio.Wave.WaveOutEvent()
            ' file type should be .wav
            ref = myAppPath & "Sounds\" & ref & ".wav"
            Dim audioFile As New NAudio.Wave.AudioFileReader(ref)
            outputDevice.Init(audioFile)
            outputDevice.Volume = masterVolume / 100
            outputDevice.Play()

        Catch ex As Exception
            ' ignore
        End Try
    End Sub
    Public Sub Fn_play_cabin_announcement()

        Try
            Dim outputDevice As New NAudio.Wave.WaveOutEvent()
            ' The file is fixed: cabin.wav in the Sounds folder under myAppPath.
            Dim ref = myAppPath & "Sounds\cabin.wav"
            Dim audioFile As New NAudio.Wave.AudioFileReader(ref)
            outputDevice.Init(audioFile)
            outputDevice.Volume = masterVolume / 100
            outputDevice.Play()

        Catch ex As Exception
            ' ignore
        End Try


    End Sub
    ''' <summary>
    ''' Plays Seatbelt.wav through Fn_play_Sound.
    ''' </summary>
    Public Sub fn_play_ding()

        ' As with the other sounds, a missing file or sound device plays nothing.
        Fn_play_Sound("Seatbelt")

    End Sub
    Function WriteToEventLog(ByVal Entry As String,
                         Optional ByVal EventType As EventLogEntryType = EventLogEntryType.Information,
                            Optional LogName As String = "Application") _
    As Boolean

        Try
            ' Whatever is passed in, the entry goes to the Application log as an Error. The source
            ' name is "AirHauler2 " followed by the running version. The function never sets a
            ' return value, so it returns False.
            Dim oEventLog As New EventLog("Application", System.Environment.MachineName, "AirHauler2 " & My.Application.Info.Version.ToString)
            oEventLog.WriteEntry(Entry, EventLogEntryType.Error)
            oEventLog.Dispose()
        Catch
        End Try
    End Function
    Public Function get_text_from_web(ByVal myurl As String) As String
        Dim response As String = ""

        Try
            ' Create the web request  
            Dim request As WebRequest = WebRequest.Create(myurl)

            ' Get response  
            request.Proxy.Credentials = CredentialCache.DefaultCredentials

            Dim myTimeOut = 30000 '30 seconds....
            request.Timeout = myTimeOut

            Dim aResponse As WebResponse = request.GetResponse()
            ' Get the response stream  
            Dim ms As Stream = aResponse.GetResponseStream

            ' Read the whole contents and return as a string  
            Dim reader As StreamReader = New StreamReader(ms)
            response = reader.ReadToEnd()
            reader.Close()
            ms.Close()
        Catch ex As Exception
            ' Any failure, including a timeout after 30 seconds, returns the literal "ERROR".
            ' Callers must test for it, because it cannot be told apart from a server that
            ' actually replied "ERROR".
            Return "ERROR"
        End Try

        Return response

    End Function
    Public Function post_text_to_web(url As String, data As String)
        Dim retVal As Object = Nothing

        Try
            Console.WriteLine("---=== POST ===---")
            Console.WriteLine(data)
            Console.WriteLine(url)

            ' The data is URL-encoded once here and sent as the single form field data1.
            data = System.Web.HttpUtility.UrlEncode(data)

            Console.WriteLine("Encoded: " & data)
            Dim Request As System.Net.WebRequest = System.Net.WebRequest.Create(url)
            Request.Method = "POST"
            ' Gives up after 8 seconds; a timeout lands in the Catch and returns "LOCAL ERROR".
            Request.Timeout = 8000

            Dim DataForm As String = "data1=" & data
            Dim ByteData As Byte() = System.Text.UTF8Encoding.UTF8.GetBytes(DataForm)
            Request.ContentType = "application/x-www-form-urlencoded"
            Request.ContentLength = ByteData.Length
            Dim postStream As System.IO.Stream = Request.GetRequestStream
            postStream.Write(ByteData, 0, ByteData.Length)
            postStream.Close()
            Dim theResponse As System.Net.WebResponse = Request.GetResponse()
            postStream = theResponse.GetResponseStream
            Dim postReader As New System.IO.StreamReader(postStream)
            Dim Results As String = postReader.ReadToEnd()
            postReader.Close()
            postStream.Close()
            theResponse.Close()

            retVal = Results

        Catch ex As Exception
            Console.WriteLine(ex.Message)
            ' "LOCAL ERROR" marks a failure on this side, such as no connection, a timeout or an
            ' HTTP error status, as opposed to text the server returned.
            retVal = "LOCAL ERROR"
        End Try
        Return retVal

    End Function
    ' Does not pre-encode the data, to fix Japanese characters in the returned PIREP
    Public Function post_text_to_web_unecoded(url As String, data As String)
        Dim retVal As Object = Nothing

        Try
            Console.WriteLine("---=== POST ===---")
            Console.WriteLine(data)
            Console.WriteLine(url)


            ' This logs the data before encoding; the encoding happens only when the body is built
            ' below.
            Console.WriteLine("Encoded: " & data)
            Dim Request As System.Net.WebRequest = System.Net.WebRequest.Create(url)
            Request.Method = "POST"
            Request.Timeout = 8000

            ' Encodes with WebUtility.UrlEncode instead of the HttpUtility.UrlEncode used in
            ' post_text_to_web, and sends the result as form field data1.
            Dim DataForm As String = "data1=" & System.Net.WebUtility.UrlEncode(data)
            Dim ByteData As Byte() = System.Text.UTF8Encoding.UTF8.GetBytes(DataForm)
            Request.ContentType = "application/x-www-form-urlencoded"
            Request.ContentLength = ByteData.Length
            Dim postStream As System.IO.Stream = Request.GetRequestStream
            postStream.Write(ByteData, 0, ByteData.Length)
            postStream.Close()
            Dim theResponse As System.Net.WebResponse = Request.GetResponse()
            postStream = theResponse.GetResponseStream
            Dim postReader As New System.IO.StreamReader(postStream)
            Dim Results As String = postReader.ReadToEnd()
            postReader.Close()
            postStream.Close()
            theResponse.Close()

            retVal = Results
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            retVal = "LOCAL ERROR"
        End Try
        Return retVal
    End Function
    Public Function do_ping()
        Try
            ' Posts the myFSVer value to the ping page under VAURL with a 5 second timeout.
            Dim url As String = VAURL & "VA/POST/ping.aspx"
            Dim Request As System.Net.WebRequest = System.Net.WebRequest.Create(url)
            Request.Method = "POST"
            Request.Timeout = 5000
            '1 for real-world, 2 for cloud
            Dim DataForm As String = "ver=" & myFSVer

            Dim ByteData As Byte() = System.Text.UTF8Encoding.UTF8.GetBytes(
    DataForm)
            Request.ContentType = "application/x-www-form-urlencoded"
            Request.ContentLength = ByteData.Length
            Dim postStream As System.IO.Stream = Request.GetRequestStream
            postStream.Write(ByteData, 0, ByteData.Length)
            postStream.Close()
            Dim theResponse As System.Net.WebResponse = Request.GetResponse()
            postStream = theResponse.GetResponseStream

            Dim postReader As New System.IO.StreamReader(postStream)
            ' The reply is read and then discarded.
            Dim Results As String = postReader.ReadToEnd()
            postReader.Close()
            postStream.Close()
            theResponse.Close()
        Catch ex As Exception

        End Try
        ' Returns True whether the ping succeeded or failed, so callers can't use the result as a
        ' connectivity check.
        Return True
    End Function
    Function HaveInternetConnection() As Boolean
        Try
            Dim isConnected As Boolean

            ' An ICMP ping to a fixed public host. A DNS failure or blocked ICMP throws or returns
            ' False, and either way reads as no connection.
            isConnected = My.Computer.Network.Ping("www.google.com")

            Return isConnected
        Catch
            Return False
        End Try


    End Function

    Function Speak(myText As String)

        Dim talk As New Speech.Synthesis.SpeechSynthesizer
        talk.SetOutputToDefaultAudioDevice()
        ' SpeakAsync returns before speech finishes, so this function always returns True at once.
        talk.SpeakAsync(myText)

        Return True

    End Function
End Module
