''' <summary>
''' Shown instead of starting the simulator when it runs on another machine (networked or WideFS
''' mode): the caller fills in the aircraft, departure, arrival, time, fuel and payload that the
''' pilot must set up in the simulator by hand, then shows it modally.
''' </summary>
Public Class NetworkModeDialog

End Class
