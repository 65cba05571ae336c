''' <summary>
''' Adapter for cFunctionRS, the response-spectrum functions that wFunction hands on. Each member
''' passes its arguments to ObjInner and returns the inner result code untouched.
''' </summary>
Friend Class wFunctionRS
    Inherits cWrapper(Of cFunctionRS)
    Implements cFunctionRS

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' Being Private with Implements, this member can only be reached through a cFunctionRS
    ''' reference. Every parameter after Name is ByRef and is passed straight on, so whatever the
    ''' inner call writes ends up in the caller's own variables.
    ''' </summary>
    Private Function GetNTC2008(Name As String, ByRef ParamsOption As Integer, ByRef Latitude As Double, ByRef Longitude As Double, ByRef Island As Integer, ByRef LimitState As Integer, ByRef UsageClass As Integer, ByRef NomLife As Double, ByRef PeakAccel As Double, ByRef F0 As Double, ByRef Tcs As Double, ByRef SpecType As Integer, ByRef SoilType As Integer, ByRef Topography As Integer, ByRef hRatio As Double, ByRef Damping As Double, ByRef q As Double) As Integer Implements cFunctionRS.GetNTC2008
        Return ObjInner.GetNTC2008(Name, ParamsOption, Latitude, Longitude, Island, LimitState, UsageClass, NomLife, PeakAccel, F0, Tcs, SpecType, SoilType, Topography, hRatio, Damping, q)
    End Function

    ''' <summary>
    ''' Unlike GetNTC2008, every parameter here is ByVal, so the caller's variables keep their
    ''' values even if the inner method writes to its parameters. The 17 arguments are matched by
    ''' position, so swapping two of the same type, such as Latitude and Longitude, still compiles
    ''' but sends the wrong values.
    ''' </summary>
    Private Function SetNTC2008(Name As String, ParamsOption As Integer, Latitude As Double, Longitude As Double, Island As Integer, LimitState As Integer, UsageClass As Integer, NomLife As Double, PeakAccel As Double, F0 As Double, Tcs As Double, SpecType As Integer, SoilType As Integer, Topography As Integer, hRatio As Double, Damping As Double, q As Double) As Integer Implements cFunctionRS.SetNTC2008
        Return ObjInner.SetNTC2008(Name, ParamsOption, Latitude, Longitude, Island, LimitState, UsageClass, NomLife, PeakAccel, F0, Tcs, SpecType, SoilType, Topography, hRatio, Damping, q)
    End Function

    ''' <summary>
    ''' Matches GetNTC2008 argument for argument, with the same ByRef outputs; only the inner member
    ''' it calls is different.
    ''' </summary>
    Private Function GetNTC2018(Name As String, ByRef ParamsOption As Integer, ByRef Latitude As Double, ByRef Longitude As Double, ByRef Island As Integer, ByRef LimitState As Integer, ByRef UsageClass As Integer, ByRef NomLife As Double, ByRef PeakAccel As Double, ByRef F0 As Double, ByRef Tcs As Double, ByRef SpecType As Integer, ByRef SoilType As Integer, ByRef Topography As Integer, ByRef hRatio As Double, ByRef Damping As Double, ByRef q As Double) As Integer Implements cFunctionRS.GetNTC2018
        Return ObjInner.GetNTC2018(Name, ParamsOption, Latitude, Longitude, Island, LimitState, UsageClass, NomLife, PeakAccel, F0, Tcs, SpecType, SoilType, Topography, hRatio, Damping, q)
    End Function

    ''' <summary>
    ''' Matches SetNTC2008: the inputs are ByVal, so only the returned code comes back to the
    ''' caller.
    ''' </summary>
    Private Function SetNTC2018(Name As String, ParamsOption As Integer, Latitude As Double, Longitude As Double, Island As Integer, LimitState As Integer, UsageClass As Integer, NomLife As Double, PeakAccel As Double, F0 As Double, Tcs As Double, SpecType As Integer, SoilType As Integer, Topography As Integer, hRatio As Double, Damping As Double, q As Double) As Integer Implements cFunctionRS.SetNTC2018
        Return ObjInner.SetNTC2018(Name, ParamsOption, Latitude, Longitude, Island, LimitState, UsageClass, NomLife, PeakAccel, F0, Tcs, SpecType, SoilType, Topography, hRatio, Damping, q)
    End Function
End Class
