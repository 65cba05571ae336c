''' <summary>
''' Reads and writes the IBC2006 automatic seismic settings for a named item, through one Get at
''' DispId 9 and one Set at DispId 28.
''' </summary>
<System.Runtime.InteropServices.Guid("362839C9-6EE2-45D5-8088-E5FF3888CCA6")> _
Public Interface cAutoSeismic

	''' <summary>
	''' Twenty-two outputs follow Name, in exactly the order SetIBC2006 takes them ByVal, so values
	''' read here can be passed straight back.
	''' </summary>
	<System.Runtime.InteropServices.DispId(9)> _
	Function GetIBC2006(ByVal Name As String, ByRef DirFlag As Integer, ByRef Eccen As Double, ByRef PeriodFlag As Integer, ByRef CtType As Integer, ByRef UserT As Double, ByRef UserZ As Boolean, ByRef TopZ As Double, ByRef BottomZ As Double, ByRef R As Double, ByRef Omega As Double, ByRef Cd As Double, ByRef I As Double, ByRef IBC2006Option As Integer, ByRef Latitude As Double, ByRef Longitude As Double, ByRef ZipCode As String, ByRef Ss As Double, ByRef S1 As Double, ByRef Tl As Double, ByRef SiteClass As Integer, ByRef Fa As Double, ByRef Fv As Double) As Integer

	''' <summary>
	''' Positional order must match GetIBC2006. Many neighbouring parameters are Doubles, so
	''' misordered arguments compile silently.
	''' </summary>
	<System.Runtime.InteropServices.DispId(28)> _
	Function SetIBC2006(ByVal Name As String, ByVal DirFlag As Integer, ByVal Eccen As Double, ByVal PeriodFlag As Integer, ByVal CtType As Integer, ByVal UserT As Double, ByVal UserZ As Boolean, ByVal TopZ As Double, ByVal BottomZ As Double, ByVal R As Double, ByVal Omega As Double, ByVal Cd As Double, ByVal I As Double, ByVal IBC2006Option As Integer, ByVal Latitude As Double, ByVal Longitude As Double, ByVal ZipCode As String, ByVal Ss As Double, ByVal S1 As Double, ByVal Tl As Double, ByVal SiteClass As Integer, ByVal Fa As Double, ByVal Fv As Double) As Integer
End Interface
