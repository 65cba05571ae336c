Imports System.Runtime.InteropServices

<Guid("35AF31DE-866D-4239-9B84-BDD1AB7FE74E")>
Public Enum eHingeLocationType As Integer
    ''' <summary>
    ''' Values match DispIds from 1 to 3; 0 names no location type.
    ''' </summary>
    <DispId(1)> RelativeDistance = 1
    <DispId(2)> OffsetFromIEnd = 2
    <DispId(3)> OffsetFromJEnd = 3
End Enum
