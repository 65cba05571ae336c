Imports System.Runtime.InteropServices

<Guid("8330A359-11FE-4498-9723-CBDE69FF67A3")>
Public Enum eItemTypeElm As Integer
    ''' <summary>
    ''' ObjectElm is 0, and the element getters default to Element; each value is one below its DispId.
    ''' </summary>
    <DispId(1)> ObjectElm = 0
    <DispId(2)> Element = 1
    <DispId(3)> GroupElm = 2
    <DispId(4)> SelectionElm = 3
End Enum
