Imports System.Runtime.InteropServices

''' <summary>
''' A fixed Guid identifies this COM interface; it declares no members.
''' </summary>
<Guid("0FBC1F99-0EC4-4438-9832-2F89848AD8A5")>
Public Interface cAutoWind
End Interface
