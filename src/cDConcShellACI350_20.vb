Imports System.Runtime.InteropServices

''' <summary>
''' Declares no members; only its Guid identity is fixed here.
''' </summary>
<Guid("1991A5F7-50A2-42BB-BF7D-38FC2EE12EB7")>
Public Interface cDConcShellACI350_20
End Interface
