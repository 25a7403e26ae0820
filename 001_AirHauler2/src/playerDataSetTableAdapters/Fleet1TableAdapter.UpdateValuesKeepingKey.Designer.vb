Option Strict Off
Option Explicit On

Namespace playerDataSetTableAdapters
    
    Partial Public Class Fleet1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal FleetDesc As String,  _
                    ByVal FleetRegistry As String,  _
                    ByVal FleetFlightSimAircraft As String,  _
                    ByVal FleetFlightSimType As String,  _
                    ByVal FleetFlightSimVariation As String,  _
                    ByVal FleetStatus As String,  _
                    ByVal FleetAircraftId As Global.System.Nullable(Of Long),  _
                    ByVal FleetEndurance As Global.System.Nullable(Of Double),  _
                    ByVal FleetCruiseSpeed As Global.System.Nullable(Of Long),  _
                    ByVal FleetRange As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelBurnPerHourUSG As Global.System.Nullable(Of Long),  _
                    ByVal FleetMTOW As Global.System.Nullable(Of Long),  _
                    ByVal FleetEmptyWeight As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelType As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelCapacityUSG As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelCapacityLBS As Global.System.Nullable(Of Double),  _
                    ByVal FleetFuelCurrentUSG As Global.System.Nullable(Of Long),  _
                    ByVal FleetFuelCurrentLBS As Global.System.Nullable(Of Long),  _
                    ByVal FleetCondition As Global.System.Nullable(Of Long),  _
                    ByVal FleetLocation As String,  _
                    ByVal FleetTotalPax As Global.System.Nullable(Of Long),  _
                    ByVal FleetCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal FleetCurrentCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal FleetPilotsRequired As Global.System.Nullable(Of Long),  _
                    ByVal FleetCurrentRoute As Global.System.Nullable(Of Long),  _
                    ByVal FleetInactive As Global.System.Nullable(Of Integer),  _
                    ByVal FleetConfig As Global.System.Nullable(Of Long),  _
                    ByVal FleetISFLYING As Global.System.Nullable(Of Integer),  _
                    ByVal FleetCurrentPilot As Global.System.Nullable(Of Integer),  _
                    ByVal FleetLat As Global.System.Nullable(Of Double),  _
                    ByVal FleetLon As Global.System.Nullable(Of Double),  _
                    ByVal FleetElev As Global.System.Nullable(Of Double),  _
                    ByVal FleetHeading As Global.System.Nullable(Of Double),  _
                    ByVal FleetSpeed As Global.System.Nullable(Of Double),  _
                    ByVal FleetImage() As Byte,  _
                    ByVal FleetLeased As Global.System.Nullable(Of Integer),  _
                    ByVal FleetMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal FleetMonthlyRentalNextDue As Global.System.Nullable(Of Date),  _
                    ByVal FleetLeaseDeposit As Global.System.Nullable(Of Double),  _
                    ByVal FleetInsured As Global.System.Nullable(Of Integer),  _
                    ByVal FleetNumClaims As Global.System.Nullable(Of Long),  _
                    ByVal FleetPriceNew As Global.System.Nullable(Of Double),  _
                    ByVal FleetUnavailable As Global.System.Nullable(Of Integer),  _
                    ByVal FleetUnavailableUntil As Global.System.Nullable(Of Date),  _
                    ByVal FleetUnavailableReason As String,  _
                    ByVal FleetClassConfig As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass1 As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass2 As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass3 As Global.System.Nullable(Of Long),  _
                    ByVal FleetClass4 As Global.System.Nullable(Of Long),  _
                    ByVal FleetPersonal As Global.System.Nullable(Of Integer),  _
                    ByVal FleetIsVA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetId As Long,  _
                    ByVal Original_FleetDesc As String,  _
                    ByVal Original_FleetRegistry As String,  _
                    ByVal Original_FleetFlightSimAircraft As String,  _
                    ByVal Original_FleetFlightSimType As String,  _
                    ByVal Original_FleetFlightSimVariation As String,  _
                    ByVal Original_FleetStatus As String,  _
                    ByVal Original_FleetAircraftId As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetEndurance As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetCruiseSpeed As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetRange As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelBurnPerHourUSG As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetMTOW As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetEmptyWeight As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelType As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelCapacityUSG As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelCapacityLBS As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetFuelCurrentUSG As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetFuelCurrentLBS As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetCondition As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetLocation As String,  _
                    ByVal Original_FleetTotalPax As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetCurrentCargoCapacity As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetPilotsRequired As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetCurrentRoute As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetInactive As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetConfig As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetISFLYING As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetCurrentPilot As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetLat As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetLon As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetElev As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetHeading As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetSpeed As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetLeased As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetMonthlyRentalNextDue As Global.System.Nullable(Of Date),  _
                    ByVal Original_FleetLeaseDeposit As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetInsured As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetNumClaims As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetPriceNew As Global.System.Nullable(Of Double),  _
                    ByVal Original_FleetUnavailable As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetUnavailableUntil As Global.System.Nullable(Of Date),  _
                    ByVal Original_FleetUnavailableReason As String,  _
                    ByVal Original_FleetClassConfig As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass1 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass2 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass3 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetClass4 As Global.System.Nullable(Of Long),  _
                    ByVal Original_FleetPersonal As Global.System.Nullable(Of Integer),  _
                    ByVal Original_FleetIsVA As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_FleetId, FleetDesc, FleetRegistry, FleetFlightSimAircraft, FleetFlightSimType, FleetFlightSimVariation, FleetStatus, FleetAircraftId, FleetEndurance, FleetCruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityUSG, FleetFuelCapacityLBS, FleetFuelCurrentUSG, FleetFuelCurrentLBS, FleetCondition, FleetLocation, FleetTotalPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetCurrentRoute, FleetInactive, FleetConfig, FleetISFLYING, FleetCurrentPilot, FleetLat, FleetLon, FleetElev, FleetHeading, FleetSpeed, FleetImage, FleetLeased, FleetMonthlyRental, FleetMonthlyRentalNextDue, FleetLeaseDeposit, FleetInsured, FleetNumClaims, FleetPriceNew, FleetUnavailable, FleetUnavailableUntil, FleetUnavailableReason, FleetClassConfig, FleetClass1, FleetClass2, FleetClass3, FleetClass4, FleetPersonal, FleetIsVA, Original_FleetId, Original_FleetDesc, Original_FleetRegistry, Original_FleetFlightSimAircraft, Original_FleetFlightSimType, Original_FleetFlightSimVariation, Original_FleetStatus, Original_FleetAircraftId, Original_FleetEndurance, Original_FleetCruiseSpeed, Original_FleetRange, Original_FleetFuelBurnPerHourUSG, Original_FleetMTOW, Original_FleetEmptyWeight, Original_FleetFuelType, Original_FleetFuelCapacityUSG, Original_FleetFuelCapacityLBS, Original_FleetFuelCurrentUSG, Original_FleetFuelCurrentLBS, Original_FleetCondition, Original_FleetLocation, Original_FleetTotalPax, Original_FleetCargoCapacity, Original_FleetCurrentCargoCapacity, Original_FleetPilotsRequired, Original_FleetCurrentRoute, Original_FleetInactive, Original_FleetConfig, Original_FleetISFLYING, Original_FleetCurrentPilot, Original_FleetLat, Original_FleetLon, Original_FleetElev, Original_FleetHeading, Original_FleetSpeed, Original_FleetLeased, Original_FleetMonthlyRental, Original_FleetMonthlyRentalNextDue, Original_FleetLeaseDeposit, Original_FleetInsured, Original_FleetNumClaims, Original_FleetPriceNew, Original_FleetUnavailable, Original_FleetUnavailableUntil, Original_FleetUnavailableReason, Original_FleetClassConfig, Original_FleetClass1, Original_FleetClass2, Original_FleetClass3, Original_FleetClass4, Original_FleetPersonal, Original_FleetIsVA)
        End Function
        
    End Class
    
End Namespace
