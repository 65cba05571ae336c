Imports System.Runtime.InteropServices

<Guid("7A54BFA5-C143-450E-831F-A3E6B9B5FB6E")>
Public Enum eItemType As Integer
    ''' <summary>
    ''' Objects is 0 and is the default of the ItemType parameters; each value is one below its DispId.
    ''' </summary>
    <DispId(1)> Objects = 0
    <DispId(2)> Group = 1
    <DispId(3)> SelectedObjects = 2
End Enum
