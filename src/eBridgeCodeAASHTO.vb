' Selects a bridge design code edition for COM callers; each stored value is its DispId minus one,
' from 0 to 5.
Imports System.Runtime.InteropServices

<Guid("82C0155E-CBC3-4AC7-B8D3-0DA2F3FEC195")>
Public Enum eBridgeCodeAASHTO As Integer
    <DispId(1)> AASHTO_STD_2002 = 0
    <DispId(2)> AASHTO_LRFD_2007 = 1
    <DispId(3)> AASHTO_LRFD_2012 = 2
    <DispId(4)> AASHTO_LRFD_2014 = 3
    <DispId(5)> AASHTO_LRFD_2017 = 4
    <DispId(6)> AASHTO_LRFD_2020 = 5
End Enum
