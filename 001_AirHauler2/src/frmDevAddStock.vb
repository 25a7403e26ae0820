''' <summary>
''' Developer form that adds stock of a chosen cargo type to one factory, whose id is fixed when the
''' form is built. On load it fills the grid with CargoType rows from the player database. The
''' button takes the focused row's CargoTypeId and adds the quantity typed in TextEdit1, but only if
''' that text is numeric.
''' </summary>
Public Class frmDevAddStock

    Dim factoryId As Integer

    Private Sub frmDevAddStock_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CargoTypeTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        CargoTypeTableAdapter.Fill(PlayerDataSet.CargoType)
    End Sub

    Public Sub New(ByVal Factory As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        factoryId = Factory

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim commodId As Integer
        commodId = CInt(GridView1.GetFocusedRowCellValue("CargoTypeId"))

        Dim aCommod As New Commod(commodId, "")

        If IsNumeric(TextEdit1.Text) Then aCommod.AddStockToFactory(factoryId, CInt(TextEdit1.Text))

    End Sub
End Class
