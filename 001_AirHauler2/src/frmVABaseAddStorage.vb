''' <summary>
''' Form for raising a virtual airline base's storage capacity at one airport. On load it reads the
''' base's current capacity and the company's cash, then sets the trackbar to run from the current
''' capacity up to what that cash can buy, within an airport-size cap. The trackbar and calculator
''' edit mirror each other, and each change reprices the upgrade into the cost field. The button
''' posts that cost and the chosen capacity to the web service and reports the reply.
''' </summary>
Public Class frmVABaseAddStorage
    ''' <summary>
    ''' Airport code of the base being upgraded, given to the constructor.
    ''' </summary>
    Dim myicao As String
    Dim currentCapacity As Double
    Dim newCapacity As Double
    Dim cost As Double
    Dim vaCash As Double
    Dim maxCap As Double
    Sub New(ByVal icao)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myicao = icao
       
    End Sub

    Private Sub frmVABaseAddStorage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        currentCapacity = 0

        currentCapacity = VA_get_base_current_capacity(myicao)

        Dim pilot As New Player
        Dim vaComp As New VA_OwnCompany(pilot.VACompanyID)
        lblVACash.Text = FormatNumber(vaComp.Cash, 2)
        vaCash = vaComp.Cash
        lblCurrentCapacity.Text = FormatNumber(currentCapacity, 0) & " lbs"
        TrackBarControl1.Properties.Minimum = currentCapacity

        ' Price per lb grows with airport size. For example, a modifier of 4 gives (4/4)*2 = 2 per
        ' lb, so 10000 cash buys 5000 lbs, capped at 5000*4*30 = 600000 lbs.
        Dim rate As Double = (Airport_get_Size_modifier(myicao) / 4) * 2
        Dim maxcosts As Double = vaComp.Cash
        Dim vacashToKB As Double = maxcosts / rate
        Dim newCap As Double = currentCapacity + vacashToKB
        If newCap > (5000 * Airport_get_Size_modifier(myicao)) * 30 Then
            newCap = (5000 * Airport_get_Size_modifier(myicao)) * 30
        Else

        End If

        TrackBarControl1.Properties.Maximum = newCap
        TrackBarControl1.Value = currentCapacity

    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        Dim rate As Double = (Airport_get_Size_modifier(myicao) / 4) * 2
        ' Only capacity above the current level is charged, and CInt rounds the price to whole
        ' units.
        cost = CInt((TrackBarControl1.Value - currentCapacity) * rate)

        lblCost.Text = FormatCurrency(cost, 2) & " (" & FormatCurrency(rate * 1000, 0) & " per 1000 lbs)"

        ' An affordable value is remembered in maxCap; an unaffordable one snaps the trackbar back
        ' to it, and that reassignment raises this handler again, repricing at maxCap.
        If cost <= vaCash Then
            maxCap = TrackBarControl1.EditValue
        Else
            cost = vaCash
            TrackBarControl1.EditValue = maxCap
        End If

        newCapacity = TrackBarControl1.Value
        CalcEdit1.EditValue = newCapacity

    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        TrackBarControl1.EditValue = CalcEdit1.EditValue

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim pilot As New Player

        Dim compID As Integer = pilot.VACompanyID
        Dim mycomp As New VA_OwnCompany(compID)

        Dim params As String
        params = ""
        ' Semicolon-separated fields in order: company id, user name, password, airport, cost, new
        ' capacity.
        params = compID.ToString & ";"
        params = params & pilot.VAUserName & ";"
        params = params & pilot.VAUserPassword & ";"
        params = params & myicao & ";"
        params = params & cost.ToString & ";"
        params = params & TrackBarControl1.EditValue.ToString & ";"

      
        Dim response = post_text_to_web(VAURL & "VA/POST/VAAddBaseStorage.aspx", params)

        ' A reply matching none of these shows nothing and leaves the form open.
        If response = "OK" Then
            MessageBox("Virtual Airline Base Storage Upgraded!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Setting DialogResult closes the form and reports success to its caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf response = "PERMISSIONS" Then
            MessageBox("VA Administrtor permissions are required to upgrade base storage!", "No VA Permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf response = "NOCASH" Then
            MessageBox("You do not have enough cash in your VA Account for the upgrade!", "Not enough VA Cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf response = "LOCAL ERROR" Or response = "" Then

            MessageBox("An error occured - please try again later!", "VA Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
End Class
