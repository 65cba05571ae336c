' Selects which interim revisions apply; 0 means none, and each value is its DispId minus one.
Imports System.Runtime.InteropServices

<Guid("F5FE1744-7937-4B1A-93ED-213096F7E0CD")>
Public Enum eBridgeCodeInterims As Integer
    <DispId(1)> NoInterims = 0
    <DispId(2)> Interim_2011 = 1
    <DispId(3)> Interim_2012 = 2
    <DispId(4)> Interim_2013 = 3
    <DispId(5)> Interim_2014 = 4
    <DispId(6)> Interim_2015 = 5
End Enum
