Imports System.Runtime.InteropServices

''' <summary>
''' SapModel is the entry to the model; the example reaches every modelling call through it.
''' </summary>
<Guid("F48095F8-AFC2-480F-BF6E-43C136E5E1AD")>
Public Interface cOAPI

    <DispId(1)>
    Function ApplicationExit(ByVal FileSave As Boolean) As Integer

    <DispId(2)>
    ReadOnly Property SapModel As cSapModel

    <DispId(3)>
    Function GetOAPIVersionNumber() As Double

    <DispId(4)>
    Function Hide() As Integer

    <DispId(5)>
    Function Unhide() As Integer

    <DispId(6)>
    Function Visible() As Boolean

    ''' <summary>
    ''' Pairs with UnsetAsActiveObject; Helper.GetObject and GetObjectProcess look up a host only
    ''' after this registration.
    ''' </summary>
    <DispId(7)>
    Function SetAsActiveObject() As Integer

    <DispId(8)>
    Function UnsetAsActiveObject() As Integer

    <DispId(9)>
    Function InternalExec(ByVal operation As Integer) As Integer

    ''' <summary>
    ''' The example calls ApplicationStart before reading SapModel.
    ''' </summary>
    <DispId(10)>
    Function ApplicationStart() As Integer

End Interface
