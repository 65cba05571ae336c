Imports System.Runtime.InteropServices

''' <summary>
''' An empty COM interface; changing the Guid breaks clients bound to it.
''' </summary>
<Guid("5687E26A-0CB1-4684-A3B8-7DCCB3F4DAFE")>
Public Interface cEditArea
End Interface
