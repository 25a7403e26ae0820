''' <summary>
''' Set-up for the class tests: rows made through the program's own dialogs and functions.
''' </summary>
Public Module ClassSetup
    ''' <summary>
    ''' Opens a factory at a base through the new-factory dialog (frmFactories' New Factory
    ''' button), as the player would, and returns its id.
    ''' </summary>
    Public Function OpenFactory(icao As String, name As String, ParamArray products() As String) As Integer
        Answer(Of frmNewFactory)(Sub(f)
                                     f.cboBase.EditValue = icao
                                     f.txtName.Text = name
                                     Dim combos = {f.cboItem1, f.cboItem2, f.cboItem3}
                                     For i As Integer = 0 To products.Length - 1
                                         combos(i).EditValue = products(i)
                                     Next
                                     f.SimpleButton1.PerformClick()
                                 End Sub)
        AnswerMessageBoxes(DialogResult.OK)
        Using dialog As New frmNewFactory(0)
            dialog.ShowDialog()
        End Using
        AnswerMessageBoxes()
        Return CInt(PlayerScalar("SELECT IFNULL(MAX(FactoryId), 0) FROM Factory"))
    End Function

    ''' <summary>The rows of a query on the open static data.</summary>
    Public Function StaticRows(sql As String) As DataRowCollection
        Dim table As New DataTable
        Using con As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
            con.Open()
            Using cmd As New Devart.Data.SQLite.SQLiteCommand(sql, con)
                Using reader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
        End Using
        Return table.Rows
    End Function

End Module
