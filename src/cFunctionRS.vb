' Declares get and set pairs for two parameter sets of a named function, with DispIds 57 and 58
' for one set and 69 and 70 for the other. Within each pair the parameter list is identical in
' order and type, ByRef in the getter and ByVal in the setter. Values read by a getter can
' therefore be passed straight to its setter.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("F4EA1F46-B9C3-4D4B-AD95-C951D919A26E")> _
Public Interface cFunctionRS
    
    ''' <summary>
    ''' Sixteen values follow Name, and several neighbours share a type, such as Latitude and
    ''' Longitude (Double) or SpecType and SoilType (Integer). Swapping them by position raises no
    ''' compile-time error.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(57)> _
    Function GetNTC2008(ByVal Name As String, ByRef ParamsOption As Integer, ByRef Latitude As Double, ByRef Longitude As Double, ByRef Island As Integer, ByRef LimitState As Integer, ByRef UsageClass As Integer, ByRef NomLife As Double, ByRef PeakAccel As Double, ByRef F0 As Double, ByRef Tcs As Double, ByRef SpecType As Integer, ByRef SoilType As Integer, ByRef Topography As Integer, ByRef hRatio As Double, ByRef Damping As Double, ByRef q As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(58)> _
    Function SetNTC2008(ByVal Name As String, ByVal ParamsOption As Integer, ByVal Latitude As Double, ByVal Longitude As Double, ByVal Island As Integer, ByVal LimitState As Integer, ByVal UsageClass As Integer, ByVal NomLife As Double, ByVal PeakAccel As Double, ByVal F0 As Double, ByVal Tcs As Double, ByVal SpecType As Integer, ByVal SoilType As Integer, ByVal Topography As Integer, ByVal hRatio As Double, ByVal Damping As Double, ByVal q As Double) As Integer
    
    ''' <summary>
    ''' This has the same sixteen parameters, in the same order and types, as GetNTC2008, so calling
    ''' code can switch between the two by changing only the method name.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(69)> _
    Function GetNTC2018(ByVal Name As String, ByRef ParamsOption As Integer, ByRef Latitude As Double, ByRef Longitude As Double, ByRef Island As Integer, ByRef LimitState As Integer, ByRef UsageClass As Integer, ByRef NomLife As Double, ByRef PeakAccel As Double, ByRef F0 As Double, ByRef Tcs As Double, ByRef SpecType As Integer, ByRef SoilType As Integer, ByRef Topography As Integer, ByRef hRatio As Double, ByRef Damping As Double, ByRef q As Double) As Integer

    <System.Runtime.InteropServices.DispId(70)> _
    Function SetNTC2018(ByVal Name As String, ByVal ParamsOption As Integer, ByVal Latitude As Double, ByVal Longitude As Double, ByVal Island As Integer, ByVal LimitState As Integer, ByVal UsageClass As Integer, ByVal NomLife As Double, ByVal PeakAccel As Double, ByVal F0 As Double, ByVal Tcs As Double, ByVal SpecType As Integer, ByVal SoilType As Integer, ByVal Topography As Integer, ByVal hRatio As Double, ByVal Damping As Double, ByVal q As Double) As Integer

End Interface
