''' <summary>
''' Lets the player buy extra commodity storage at one airport base. The constructor keeps the
''' airport code. Load reads the current capacity and sets the slider's range from it. Each slider
''' or calculator change recomputes the price and the target capacity. The purchase button charges
''' the company, logs the expense and writes the new capacity to the player database, then returns
''' OK.
''' </summary>
Public Class frmBaseAddStorageCapacity
    Dim myicao As String

    Dim currentCapacity As Double
    Dim newCapacity As Double
    Dim cost As Double
    Private Sub frmBaseAddStorageCapacity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        currentCapacity = base_get_commod_storage(myicao)

        lblCurrentCapacity.Text = currentCapacity.ToString & " lbs"

        ' The minimum sits at the current capacity, so the slider cannot pick a capacity below
        ' what the base already has.
        TrackBarControl1.Properties.Minimum = currentCapacity

        ' The upper limit scales with airport size; a size modifier of 4 gives 4 * 5000 * 30 =
        ' 600000 lbs.
        TrackBarControl1.Properties.Maximum = Airport_get_Size_modifier(myicao) * 5000 * 30
        TrackBarControl1.Value = currentCapacity
    End Sub

    Public Sub New(ByVal icao As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myicao = icao

    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        ' The price per lb is a quarter of the size modifier. With a modifier of 4 the rate is 1,
        ' so going from 10000 to 15000 lbs costs 5000, shown as 1000 per 1000 lbs.
        Dim rate As Double = Airport_get_Size_modifier(myicao) / 4
        cost = CInt((TrackBarControl1.Value - currentCapacity) * rate)

        lblCost.Text = FormatCurrency(cost, 2) & " (" & FormatCurrency(rate * 1000, 0) & " per 1000 lbs)"
        newCapacity = TrackBarControl1.Value

        ' This mirrors the slider into the calculator, whose change handler writes the value back,
        ' keeping both controls in step.
        CalcEdit1.EditValue = newCapacity
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        'check if they can afford it
        If Company_Can_Afford(cost) = False Then
            XtraMessageBox.Show("You cannot afford to upgrade your fuel storage by this amount!", "Not Enough Cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            Company_Deduct_Cash(cost) 'charge them
            ' The expense is recorded as the negated cost, after the cash is deducted.
            finance_add_entry(cost * -1, 15, "Upgrade " & myicao & " Commodity storage to " & newCapacity.ToString & " lbs", Now, 0, False, 1) 'log it
        End If

        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()

        ' The parameterized update stores the new capacity on this airport's base row.
        Dim comm As New Devart.Data.SQLite.SQLiteCommand("UPDATE Base SET BaseCommodStorage = @newCap WHERE BaseICAO = @icao", conn)
        comm.Parameters.AddWithValue("@newCap", newCapacity)
        comm.Parameters.AddWithValue("@icao", myicao)
        comm.ExecuteNonQuery()
        conn.Close()

        ' Setting DialogResult closes a modally shown form and reports the completed upgrade to
        ' the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        TrackBarControl1.EditValue = CalcEdit1.EditValue
    End Sub

    Private Sub LabelControl5_Click(sender As Object, e As EventArgs) Handles LabelControl5.Click

    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click

    End Sub
End Class
