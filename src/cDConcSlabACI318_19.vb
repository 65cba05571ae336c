Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
''' <summary>
''' Only a getter is declared; changing this Guid or its DispId breaks COM clients.
''' </summary>
<Guid("F572440B-B2D9-4A55-8196-877550C81D16")>
Public Interface cDConcSlabACI318_19

'''<summary>
'''The functions in this class define the <see cref="cDConcSlabACI318_19"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetPreference(ByVal Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer

End Interface
