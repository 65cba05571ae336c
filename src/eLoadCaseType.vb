Imports System.Runtime.InteropServices

<Guid("C6EBA614-C3FD-4B4D-A054-5D465C37B749")>
Public Enum eLoadCaseType As Integer
    ''' <summary>
    ''' Values match DispIds from 1 to 14. Count and GetNameList take 0 for every type.
    ''' </summary>
    <DispId(1)> LinearStatic = 1
    <DispId(2)> NonlinearStatic = 2
    <DispId(3)> Modal = 3
    <DispId(4)> ResponseSpectrum = 4
    <DispId(5)> LinearHistory = 5
    <DispId(6)> NonlinearHistory = 6
    <DispId(7)> LinearDynamic = 7
    <DispId(8)> NonlinearDynamic = 8
    <DispId(9)> MovingLoad = 9
    <DispId(10)> Buckling = 10
    <DispId(11)> SteadyState = 11
    <DispId(12)> PowerSpectralDensity = 12
    <DispId(13)> LinearStaticMultiStep = 13
    <DispId(14)> HyperStatic = 14
End Enum
