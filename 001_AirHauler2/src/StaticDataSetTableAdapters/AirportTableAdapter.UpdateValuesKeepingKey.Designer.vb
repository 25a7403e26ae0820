Option Strict Off
Option Explicit On

Namespace StaticDataSetTableAdapters
    
    Partial Public Class AirportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal AirportICAO As String,  _
                    ByVal AirportName As String,  _
                    ByVal AirportCity As String,  _
                    ByVal AirportRegion As String,  _
                    ByVal AirportCountry As String,  _
                    ByVal AirportState As String,  _
                    ByVal AirportLat As Global.System.Nullable(Of Double),  _
                    ByVal AirportLon As Global.System.Nullable(Of Double),  _
                    ByVal AirportRawLat As String,  _
                    ByVal AirportRawLon As String,  _
                    ByVal AirportAlt As Global.System.Nullable(Of Double),  _
                    ByVal AirportRunways As Global.System.Nullable(Of Integer),  _
                    ByVal AirportLongestRunway As Global.System.Nullable(Of Double),  _
                    ByVal AirportGates As Global.System.Nullable(Of Integer),  _
                    ByVal AirportGatesGA As Global.System.Nullable(Of Integer),  _
                    ByVal AirportHasILS As Global.System.Nullable(Of Integer),  _
                    ByVal AirportHasLights As Global.System.Nullable(Of Integer),  _
                    ByVal AirportBaseOpeningCost As Global.System.Nullable(Of Long),  _
                    ByVal AirportBaseMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal AirportLandingFee As Global.System.Nullable(Of Double),  _
                    ByVal AirportGallon100LL As Global.System.Nullable(Of Double),  _
                    ByVal AirportGallonJetA As Global.System.Nullable(Of Double),  _
                    ByVal AirportFSDefault As Global.System.Nullable(Of Integer),  _
                    ByVal AirportScenery As String,  _
                    ByVal AirportFound As Global.System.Nullable(Of Integer),  _
                    ByVal AirportPopulation As Global.System.Nullable(Of Long),  _
                    ByVal AirportSize As Global.System.Nullable(Of Long),  _
                    ByVal AirportHasMarket As Global.System.Nullable(Of Integer),  _
                    ByVal AirportCustom As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportId As Long,  _
                    ByVal Original_AirportICAO As String,  _
                    ByVal Original_AirportName As String,  _
                    ByVal Original_AirportCity As String,  _
                    ByVal Original_AirportRegion As String,  _
                    ByVal Original_AirportCountry As String,  _
                    ByVal Original_AirportState As String,  _
                    ByVal Original_AirportLat As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportLon As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportRawLat As String,  _
                    ByVal Original_AirportRawLon As String,  _
                    ByVal Original_AirportAlt As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportRunways As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportLongestRunway As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportGates As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportGatesGA As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportHasILS As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportHasLights As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportBaseOpeningCost As Global.System.Nullable(Of Long),  _
                    ByVal Original_AirportBaseMonthlyRental As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportLandingFee As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportGallon100LL As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportGallonJetA As Global.System.Nullable(Of Double),  _
                    ByVal Original_AirportFSDefault As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportScenery As String,  _
                    ByVal Original_AirportFound As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportPopulation As Global.System.Nullable(Of Long),  _
                    ByVal Original_AirportSize As Global.System.Nullable(Of Long),  _
                    ByVal Original_AirportHasMarket As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AirportCustom As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_AirportId, AirportICAO, AirportName, AirportCity, AirportRegion, AirportCountry, AirportState, AirportLat, AirportLon, AirportRawLat, AirportRawLon, AirportAlt, AirportRunways, AirportLongestRunway, AirportGates, AirportGatesGA, AirportHasILS, AirportHasLights, AirportBaseOpeningCost, AirportBaseMonthlyRental, AirportLandingFee, AirportGallon100LL, AirportGallonJetA, AirportFSDefault, AirportScenery, AirportFound, AirportPopulation, AirportSize, AirportHasMarket, AirportCustom, Original_AirportId, Original_AirportICAO, Original_AirportName, Original_AirportCity, Original_AirportRegion, Original_AirportCountry, Original_AirportState, Original_AirportLat, Original_AirportLon, Original_AirportRawLat, Original_AirportRawLon, Original_AirportAlt, Original_AirportRunways, Original_AirportLongestRunway, Original_AirportGates, Original_AirportGatesGA, Original_AirportHasILS, Original_AirportHasLights, Original_AirportBaseOpeningCost, Original_AirportBaseMonthlyRental, Original_AirportLandingFee, Original_AirportGallon100LL, Original_AirportGallonJetA, Original_AirportFSDefault, Original_AirportScenery, Original_AirportFound, Original_AirportPopulation, Original_AirportSize, Original_AirportHasMarket, Original_AirportCustom)
        End Function
        
    End Class
    
End Namespace
