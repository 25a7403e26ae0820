' Lets the user pick how much of one commodity to move from local stock at an airport into remote
' storage, capped by both. On load, the form reads owned stock, then asks a web service for free
' storage and limits the spinner to the smaller of the two. The caller shows it as a dialog and
' reads getQuantity after OK.
Imports AirHauler2.Commod_Functions
Imports AirHauler2.Helper_functions_fn
Imports AirHauler2.Module_Setup_Environment

Public Class frmVATransferCommodUp

    Dim myICAO As String = "" 'the local ICAO 
    Dim myCommodId As Integer = 0 'the commod to transfer
    Dim QuantityAvailable As Double = 0
    Dim StorageAvailable As Double = 0

    Public Sub New(ByVal CommodId As Integer, ByVal ICAO As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myICAO = ICAO
        myCommodId = CommodId

    End Sub

    Private Sub frmVATransferCommodUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblICAO.Text = myICAO
        QuantityAvailable = commod_Get_owned_stock_at_airport(myCommodId, myICAO, False, 0)
        lblAvailQuant.Text = QuantityAvailable.ToString + " lbs of " & commod_get_name(myCommodId)
        ' Must run after QuantityAvailable is set, because the spinner cap compares against it.
        Call check_storage_available()
    End Sub

    Public Sub check_storage_available()
        'check storage remaining on VA
        Dim myPlayer As New Player
        Dim MyPostString As String = myPlayer.VACompanyID & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myICAO & ";"

        Dim myStringFromWeb As String = post_text_to_web(VAURL & "VA/getFreeStorage.aspx", MyPostString.ToString)

        ' On either error reply StorageAvailable keeps its previous value, which is 0 on first
        ' load, so the button ends up disabled.
        If myStringFromWeb <> "ERROR" And myStringFromWeb <> "LOCAL ERROR" Then
            Dim stemp() As String = Split(myStringFromWeb, ";")
            ' The third semicolon-separated field holds free storage.
            StorageAvailable = stemp(2)

        Else
            'couldnt connect. Do nothing.
        End If
        lblFreeSpace.Text = StorageAvailable & " lbs storage available"

        ' With 500 lbs in stock and 300 lbs free, the maximum becomes 300.
        If StorageAvailable >= QuantityAvailable Then
            SpinEdit1.Properties.MaxValue = QuantityAvailable
        Else
            SpinEdit1.Properties.MaxValue = StorageAvailable
        End If

        If StorageAvailable = 0 Then
            SimpleButton1.Enabled = False
        Else
            SimpleButton1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any spin button press jumps to the smaller of stock and storage.
    ''' </summary>
    Private Sub SpinEdit1_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SpinEdit1.ButtonPressed
        ' Sets the transfer amount to the largest possible quantity
        Dim temp As Double = QuantityAvailable
        If temp > StorageAvailable Then temp = StorageAvailable
        Me.SpinEdit1.Value = temp
    End Sub

    Public Function getQuantity()
        Return Me.SpinEdit1.EditValue
    End Function

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Setting DialogResult closes a modal dialog; the transfer itself happens elsewhere.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
