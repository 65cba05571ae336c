Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
''' <summary>
''' Only a getter is declared; changing this Guid or its DispId breaks COM clients.
''' </summary>
<Guid("C04392A3-99D1-4D05-8DD3-C0284E266F00")>
Public Interface cDConcSlabACI318_14

'''<summary>
'''The functions in this class define the <see cref="cDConcSlabACI318_14"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetPreference(ByVal Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer

End Interface
