' Declares the COM contract for groups: counting, deleting and listing them, reading their member
' objects, and reading or writing a colour plus a set of Boolean flags. Two get/set pairs carry
' different flag sets. GetGroup and SetGroup carry eleven flags, GetGroup_1 and SetGroup_1 carry
' thirteen, and the two sets only partly overlap.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("F6CFA75C-835A-4E25-8F72-A60227D4A975")> _
Public Interface cGroup
    
    <System.Runtime.InteropServices.DispId(3)> _
    Function Count() As Integer
    
    <System.Runtime.InteropServices.DispId(4)> _
    Function Delete(ByVal Name As String) As Integer
    
    ''' <summary>
    ''' NumberItems sizes ObjectType and ObjectName, which are read in step by index.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> _
    Function GetAssignments(ByVal Name As String, ByRef NumberItems As Integer, ByRef ObjectType() As Integer, ByRef ObjectName() As String) As Integer
    
    <System.Runtime.InteropServices.DispId(6)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    <System.Runtime.InteropServices.DispId(9)> _
    Function GetGroup(ByVal Name As String, _
        ByRef Color As Integer, _
        ByRef SpecifiedForSelection As Boolean, _
        ByRef SpecifiedForSectionCutDefinition As Boolean, _
        ByRef SpecifiedForSteelDesign As Boolean, _
        ByRef SpecifiedForConcreteDesign As Boolean, _
        ByRef SpecifiedForAluminumDesign As Boolean, _
        ByRef SpecifiedForColdFormedDesign As Boolean, _
        ByRef SpecifiedForStaticNLActiveStage As Boolean, _
        ByRef SpecifiedForBridgeResponseOutput As Boolean, _
        ByRef SpecifiedForAutoSeismicOutput As Boolean, _
        ByRef SpecifiedForAutoWindOutput As Boolean, _
        ByRef SpecifiedForMassAndWeight As Boolean) As Integer
    
    ''' <summary>
    ''' Calling this with only Name sends Color -1 and eleven flags. Nine of them are True, and
    ''' SpecifiedForAutoSeismicOutput and SpecifiedForAutoWindOutput are False.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(10)> _
    Function SetGroup(ByVal Name As String, _
    Optional ByVal Color As Integer = -1, _
    Optional ByVal SpecifiedForSelection As Boolean = True, _
    Optional ByVal SpecifiedForSectionCutDefinition As Boolean = True, _
    Optional ByVal SpecifiedForSteelDesign As Boolean = True, _
    Optional ByVal SpecifiedForConcreteDesign As Boolean = True, _
    Optional ByVal SpecifiedForAluminumDesign As Boolean = True, _
    Optional ByVal SpecifiedForColdFormedDesign As Boolean = True, _
    Optional ByVal SpecifiedForStaticNLActiveStage As Boolean = True, _
    Optional ByVal SpecifiedForBridgeResponseOutput As Boolean = True, _
    Optional ByVal SpecifiedForAutoSeismicOutput As Boolean = False, _
    Optional ByVal SpecifiedForAutoWindOutput As Boolean = False, _
    Optional ByVal SpecifiedForMassAndWeight As Boolean = True) As Integer

    ''' <summary>
    ''' Compared with GetGroup, this drops the cold-formed and bridge-response flags and adds steel
    ''' joist, wall, base plate and connection flags, so the Boolean positions shift. The sixth flag
    ''' here is SpecifiedForStaticNLActiveStage, while in GetGroup it is
    ''' SpecifiedForColdFormedDesign, and no type error catches the mix-up.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetGroup_1(ByVal Name As String, _
        ByRef color As Integer, _
        ByRef SpecifiedForSelection As Boolean, _
        ByRef SpecifiedForSectionCutDefinition As Boolean, _
        ByRef SpecifiedForSteelDesign As Boolean, _
        ByRef SpecifiedForConcreteDesign As Boolean, _
        ByRef SpecifiedForAluminumDesign As Boolean, _
        ByRef SpecifiedForStaticNLActiveStage As Boolean, _
        ByRef SpecifiedForAutoSeismicOutput As Boolean, _
        ByRef SpecifiedForAutoWindOutput As Boolean, _
        ByRef SpecifiedForMassAndWeight As Boolean, _
        ByRef SpecifiedForSteelJoistDesign As Boolean, _
        ByRef SpecifiedForWallDesign As Boolean, _
        ByRef SpecifiedForBasePlateDesign As Boolean, _
        ByRef SpecifiedForConnectionDesign As Boolean) As Integer

    ''' <summary>
    ''' Calling this with only Name sends color -1 and thirteen flags, eleven True and the two
    ''' auto-output flags False. Its flag positions differ from SetGroup in the same way GetGroup_1
    ''' differs from GetGroup.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> _
    Function SetGroup_1(ByVal Name As String, _
    Optional ByVal color As Integer = -1, _
    Optional ByVal SpecifiedForSelection As Boolean = True, _
    Optional ByVal SpecifiedForSectionCutDefinition As Boolean = True, _
    Optional ByVal SpecifiedForSteelDesign As Boolean = True, _
    Optional ByVal SpecifiedForConcreteDesign As Boolean = True, _
    Optional ByVal SpecifiedForAluminumDesign As Boolean = True, _
    Optional ByVal SpecifiedForStaticNLActiveStage As Boolean = True, _
    Optional ByVal SpecifiedForAutoSeismicOutput As Boolean = False, _
    Optional ByVal SpecifiedForAutoWindOutput As Boolean = False, _
    Optional ByVal SpecifiedForMassAndWeight As Boolean = True, _
    Optional ByVal SpecifiedForSteelJoistDesign As Boolean = True, _
    Optional ByVal SpecifiedForWallDesign As Boolean = True, _
    Optional ByVal SpecifiedForBasePlateDesign As Boolean = True, _
    Optional ByVal SpecifiedForConnectionDesign As Boolean = True) As Integer

End Interface
