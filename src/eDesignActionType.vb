' Classifies a design action by composite behavior or staging; values 1 to 5 equal their DispIds.
Imports System.Runtime.InteropServices

<Guid("57942458-3104-4341-8253-C9EDE395C922")>
Public Enum eDesignActionType As Integer
    <DispId(1)> NonComposite = 1
    <DispId(2)> ShortTermComposite = 2
    <DispId(3)> LongTermComposite = 3
    <DispId(4)> Staged = 4
    <DispId(5)> Other = 5
End Enum
