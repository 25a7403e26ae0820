''' <summary>
''' Shows a dialog where the player picks one of their virtual airline's bases. On load, the table
''' columns are built first and then filled from a web list, with each entry looked up as an
''' airport. The dropdown is bound to that table and keyed and shown by ICAO; the caller reads the
''' choice back through get_myICAO.
''' </summary>
Public Class frmSD_VAChooseBase
    Dim myBaseTable As New DataTable

    Private Sub frmSD_VAChooseBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setup_table()
        populate_bases()
    End Sub

    ''' <summary>
    ''' Must run once, before populate_bases adds rows.
    ''' </summary>
    Sub setup_table()
        With myBaseTable
            .Columns.Add("ICAO")
            .Columns.Add("Name")
            .Columns.Add("City")
            .Columns.Add("State")
            .Columns.Add("Country")
        End With
    End Sub

    Sub populate_bases()
        myBaseTable.Clear()
        Dim tmpplayer As New Player
        Dim myvacompanyid As Integer = tmpplayer.VACompanyID

        Dim txt As String = get_text_from_web(VAURL & "VA/GetBaseList.aspx?co=" & myvacompanyid)
        ' Records are separated by "<BR>", so a trailing separator gives empty pieces, which are
        ' skipped below.
        Dim txt_line() As String = Split(txt, "<BR>")

        For i = 0 To txt_line.Count - 1
            If txt_line(i) <> "" Then
                ' Only the first semicolon field, the ICAO code, is used.
                Dim my() As String = Split(txt_line(i), ";")
                Dim myairport As New Airport(my(0))
                Dim row As DataRow = myBaseTable.NewRow()
                row("ICAO") = myairport.ICAO
                row("Name") = myairport.Name
                row("City") = myairport.City
                row("State") = myairport.State
                row("Country") = myairport.Country
                myBaseTable.Rows.Add(row)

            End If
        Next

        cboBase.Properties.DataSource = myBaseTable
        cboBase.Properties.ValueMember = "ICAO"
        cboBase.Properties.DisplayMember = "ICAO"
    End Sub

    Function get_myICAO() As String
        ' Because DisplayMember is ICAO, the text shown is the selected ICAO code.
        Return cboBase.Text
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If cboBase.Text <> "" Then
            ' With no base chosen, the dialog stays open.
            Me.DialogResult() = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
