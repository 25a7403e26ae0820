Partial Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents StateIndicatorComponent1 As DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent
End Class
