' The program keeps its state in modules and opens windows: its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What frmMain's Load sets up after the licence check (which always refuses here), so tests
''' begin behind it: the paths beside the program, a fresh copy of the shipped static data and a
''' company save made from the shipped blank save, their connection strings, then INI_load_company,
''' update_schema and Initial_company_setup, as go_Load runs them. Modal windows (dialogs, message
''' boxes) are answered through Answer.
''' </summary>
Public Module TestEnv
    Public ReadOnly BinDir As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & "/"

    ''' <summary>A new company save from blankPlayer.db (player 1 and pilot 1, no company yet).</summary>
    Public Function NewSave() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ah2-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        myAppPath = BinDir
        If myMainForm Is Nothing OrElse myMainForm.IsDisposed Then myMainForm = New frmMain
        myMainForm.AppPathDirectoryCheck()
        NavDBPath = myAppPath & "NavDB.db"
        NPCDBPath = myAppPath & "NPC.db"
        myNavConnectionString = "Data Source=" & NavDBPath
        myNPCConnectionString = "Data Source=" & NPCDBPath
        staticDBPath = Path.Combine(dir, "static.db")
        File.Copy(BinDir & "StaticTemp.db", staticDBPath)
        playerDBPath = Path.Combine(dir, "company.db")
        File.Copy(BinDir & "blankPlayer.db", playerDBPath)
        myMainForm.set_up_static_data()
        myMainForm.set_up_data()
        INI_load_company()
        update_schema()
        Initial_company_setup()
        Return playerDBPath
    End Function

    ''' <summary>A new save with a company, made through the start-company wizard as the chooser does.</summary>
    Public Function NewCompany(Optional name As String = "Test Air", Optional icao As String = "KAWO") As String
        NewSave()
        StartCompany(name, icao)
        Return playerDBPath
    End Function

    ' Runs the start-company wizard on the open save, answered with a name and a first base.
    Public Sub StartCompany(name As String, icao As String)
        Answer(Of frmStartCompany)(Sub(f)
                                       f.txtCompanyName.Text = name
                                       f.cboICAO.EditValue = icao
                                       f.DialogResult = DialogResult.OK
                                   End Sub)
        ' The wizard ends by offering a transfer of personal cash to the company: declined here.
        Answer(Of frmTransferPersonalCash)(Sub(f) f.DialogResult = DialogResult.Cancel)
        AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
        Company_do_start()
        AnswerMessageBoxes()
    End Sub

    ' When a window of type T opens, act on it (set its fields, click, close).
    Public Sub Answer(Of T As Form)(act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   act(f)
                               End Sub
        timer.Start()
    End Sub

    Private answering As Timer

    ' Answers every message box that opens with the first of the given buttons it has, until
    ' called again with none.
    Public Sub AnswerMessageBoxes(ParamArray results() As DialogResult)
        If answering IsNot Nothing Then answering.Dispose()
        answering = Nothing
        If results.Length = 0 Then Return
        answering = New Timer With {.Interval = 50}
        AddHandler answering.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Visible AndAlso f.GetType().Name = "MessageBoxForm" Then
                                               Dim buttons = AllControls(f).OfType(Of Button)().ToList()
                                               Dim b = results.Select(Function(r) buttons.FirstOrDefault(Function(x) x.DialogResult = r OrElse x.Text.Replace("&", "") = r.ToString())).FirstOrDefault(Function(x) x IsNot Nothing)
                                               If b IsNot Nothing Then b.PerformClick() Else f.Close()
                                           End If
                                       Next
                                   End Sub
        answering.Start()
    End Sub

    Private Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ' Clicks a bar or ribbon item as the user does, raising its ItemClick.
    Public Sub ClickItem(item As DevExpress.XtraBars.BarItem)
        item.GetType().GetMethod("PerformItemClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(item, {Nothing})
    End Sub

    ''' <summary>One value from the open company save.</summary>
    Public Function PlayerScalar(sql As String) As Object
        Using con As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
