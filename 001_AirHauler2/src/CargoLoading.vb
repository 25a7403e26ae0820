' Designer-generated part of the CargoLoading XtraForm: it releases the designer's component
' container when the form is disposed, and declares private fields for fleet, location, fuel,
' weight, passenger and cargo-item state.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CargoLoading
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True); during
        ' finalization, managed objects may already be collected.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the XtraForm still frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private myFleetId As Integer
    Private myFleet As FleetAircraft
    Private isVA As Boolean
    Private myICAO As String
    Public myToICAO As String
    Private myNewLoc As String
    Private FuelCapacityLbs As Double
    Private FuelCurrentLbs As Double
    Private FuelToLoadLbs As Double
    Private myfuelPrice As Double
    Private OverrideLoc As Boolean
    Private MTOW As Double
    Private OnBoard As Double
    Private Avail As Double
    Private emptyWeight As Double
    Private PaxWeight As Double
    Private myForeColour As Drawing.Color
    Private myVAJobId As Integer
    Private myMissionId As Integer
    Private isType As Boolean
    Private hasPax As Boolean
    Private previousSilderPosition As Double
    ''' <summary>
    ''' Both arrays are Nothing until assigned, so readers must check before indexing or using
    ''' Length.
    ''' </summary>
    Private myAvailItems() As CargoItems
    Private myOnBoardItems() As CargoItems

    ''' <summary>
    ''' Until it is set, this holds Date.MinValue.
    ''' </summary>
    Private myPaxDepart As Date
    Private myNumPax As Integer
    Private myCargoWeight As Double
    Private myLuggage As Double
End Class
