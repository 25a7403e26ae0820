''' <summary>
''' One cargo job of a virtual airline. A job record of getJobList.aspx is
''' "id;airline id;cargo;cargo id;distance;from;to;fee;expiry;quantity;remaining;delivered;
''' completed;...;from city;to city" (from city and to city are fields 18 and 19), the layout
''' frmVACargoJobs reads.
''' </summary>
Public Class VAJobs
    Private _ID As Integer = 0

    Public Property AirlineId As Integer = 0
    Public Property Cargo As String = ""
    Public Property CargoId As Integer = 0
    Public Property Distance As Double = 0
    Public Property FromICAO As String = ""
    Public Property ToICAO As String = ""
    Public Property FromCity As String = ""
    Public Property ToCity As String = ""
    Public Property JobFee As Double = 0
    Public Property Expiry As Date
    Public Property Quantity As Double = 0
    Public Property QuantityRemaining As Double = 0
    Public Property QuantityDelivered As Double = 0
    Public Property Completed As Boolean = False

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Loads job JobId from the job list of company VAId. A job not in the list leaves every field
    ''' at its default (ID 0).
    ''' </summary>
    Public Sub New(ByVal JobId As Integer, ByVal VAId As Integer)

        Dim myPlayer As New Player
        ' Same request as the VA cargo jobs window: company id, email, password, email.
        Dim myPost As String = VAId.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/getJobList.aspx", myPost)

        If s = "" Or s = "ERROR" Or s = "LOCAL ERROR" Then Exit Sub

        For Each myLine As String In Split(s, "<BR>")
            If myLine <> "" Then
                Dim f() As String = Split(myLine, ";")
                If f.Length >= 20 AndAlso IsNumeric(f(0)) AndAlso CInt(f(0)) = JobId Then
                    _ID = JobId
                    If IsNumeric(f(1)) Then AirlineId = CInt(f(1))
                    Cargo = f(2)
                    If IsNumeric(f(3)) Then CargoId = CInt(f(3))
                    If IsNumeric(f(4)) Then Distance = CDbl(f(4))
                    FromICAO = f(5)
                    ToICAO = f(6)
                    If IsNumeric(f(7)) Then JobFee = CDbl(f(7))
                    If IsDate(f(8)) Then Expiry = CDate(f(8))
                    If IsNumeric(f(9)) Then Quantity = CDbl(f(9))
                    If IsNumeric(f(10)) Then QuantityRemaining = CDbl(f(10))
                    If IsNumeric(f(11)) Then QuantityDelivered = CDbl(f(11))
                    Completed = (f(12) = "1" Or f(12).ToUpper = "TRUE")
                    FromCity = f(18)
                    ToCity = f(19)
                    Exit For
                End If
            End If
        Next

    End Sub

    Public ReadOnly Property ID() As Integer
        Get
            Return _ID
        End Get
    End Property

    ''' <summary>
    ''' Adds this job to the job list of company AirlineId. The job's fields follow the
    ''' credentials in the order of the list record from "cargo" on, the expiry as
    ''' yyyy-MM-dd HH:mm:ss. The reply is the new job's id; True when it is one.
    ''' </summary>
    Public Function SaveToVA() As Boolean

        Dim myPlayer As New Player
        Dim myPost As String = AirlineId.ToString & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" _
            & Cargo & ";" & CargoId.ToString & ";" & Distance.ToString & ";" & FromICAO & ";" & ToICAO & ";" _
            & JobFee.ToString & ";" & Format(Expiry, "yyyy-MM-dd HH:mm:ss") & ";" & Quantity.ToString & ";" _
            & QuantityRemaining.ToString & ";" & QuantityDelivered.ToString & ";" & Completed.ToString & ";" _
            & FromCity & ";" & ToCity & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/VAAddJob.aspx", myPost)

        If IsNumeric(s) AndAlso CInt(s) > 0 Then
            _ID = CInt(s)
            Return True
        End If

        Return False

    End Function
End Class
