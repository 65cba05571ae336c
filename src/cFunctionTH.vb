Imports System.Runtime.InteropServices

''' <summary>
''' Interface identity only: a Guid and no members.
''' </summary>
<Guid("536D89C6-F88A-4AD9-AF64-EA78ACF18CB6")>
Public Interface cFunctionTH
End Interface
