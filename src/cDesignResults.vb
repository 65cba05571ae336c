Imports System.Runtime.InteropServices

''' <summary>
''' Its only member, DesignForces with DispId 1, returns the cDesignForces object.
''' </summary>
<Guid("965FB3A1-8ABF-4B3A-9518-5EFA25681606")>
Public Interface cDesignResults

    ' This property specifies the Design Forces interface.
    <DispId(1)>
    ReadOnly Property DesignForces As cDesignForces

End Interface
