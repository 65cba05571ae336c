Imports System.Runtime.InteropServices

<Guid("EA744B3A-F6BC-4D65-B8A0-AE934CFB29A3")>
Public Interface cSapModel
End Interface
