Imports System.Runtime.InteropServices

''' <summary>
''' No members; the Guid alone defines this interface for COM.
''' </summary>
<Guid("7EA2B945-93A6-4836-AA2E-415B2B210199")>
Public Interface cEditPoint
End Interface
