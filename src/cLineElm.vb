' Declares the COM contract for line elements as a read-only view. Apart from Count and
' GetNameList, every member takes an element Name and returns data through ByRef parameters, and
' none of them sets anything. Many getters share their shape with those in cFrameObj, using
' LineName arrays in place of FrameName and an optional eItemTypeElm defaulting to
' eItemTypeElm.Element in place of eItemType.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("4DC0241A-E192-47C3-8D65-70EAA4E3E2F5")> _
Public Interface cLineElm
    
    <System.Runtime.InteropServices.DispId(1)> _
    Function Count() As Integer
    
    ''' <summary>
    ''' Unlike cFrameObj.GetEndLengthOffset, this has no AutoOffset output; only the two lengths and
    ''' RZ come back.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> _
    Function GetEndLengthOffset(ByVal Name As String, ByRef Length1 As Double, ByRef Length2 As Double, ByRef RZ As Double) As Integer
    
    ''' <summary>
    ''' This returns just the two offset arrays, without the cardinal point, mirror, stiffness and
    ''' CSys outputs of cFrameObj.GetInsertionPoint.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> _
    Function GetInsertionPoint(ByVal Name As String, ByRef Offset1() As Double, ByRef Offset2() As Double) As Integer

    ''' <summary>
    ''' NumberItems sizes the twelve output arrays, read in step, as in the cFrameObj form.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> _
    Function GetLoadDistributed(ByVal Name As String, ByRef NumberItems As Integer, ByRef LineName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RD1() As Double, ByRef RD2() As Double, ByRef Dist1() As Double, ByRef Dist2() As Double, ByRef Val1() As Double, ByRef Val2() As Double, Optional ByVal ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer

    <System.Runtime.InteropServices.DispId(5)> _
    Function GetLoadPoint(ByVal Name As String, ByRef NumberItems As Integer, ByRef LineName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RelDist() As Double, ByRef Dist() As Double, ByRef Val() As Double, Optional ByVal ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer

    <System.Runtime.InteropServices.DispId(6)> _
    Function GetLoadTemperature(ByVal Name As String, ByRef NumberItems As Integer, ByRef LineName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Val() As Double, ByRef PatternName() As String, Optional ByVal ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer

    ''' <summary>
    ''' This returns only Ang, without the Advanced flag that cFrameObj.GetLocalAxes includes.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetLocalAxes(ByVal Name As String, ByRef Ang As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(8)> _
    Function GetMaterialOverwrite(ByVal Name As String, ByRef PropName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetModifiers(ByVal Name As String, ByRef Value() As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(10)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
    
    ''' <summary>
    ''' This maps one element to one object, returning Obj, ObjType and single RDI and RDJ values.
    ''' cFrameObj.GetElm goes the other way and returns arrays of elements with RDI and RDJ arrays.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(11)> _
    Function GetObj(ByVal Name As String, ByRef Obj As String, ByRef ObjType As Integer, ByRef RDI As Double, ByRef RDJ As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(12)> _
    Function GetPoints(ByVal Name As String, ByRef Point1 As String, ByRef Point2 As String) As Integer
    
    ''' <summary>
    ''' SVarRelStartLoc precedes SVarTotalLength here, the order cFrameObj.SetSection takes them,
    ''' not the order cFrameObj.GetSectionNonPrismatic returns them.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(13)> _
    Function GetProperty(ByVal Name As String, ByRef PropName As String, ByRef ObjType As Integer, ByRef Var As Boolean, ByRef SVarRelStartLoc As Double, ByRef SVarTotalLength As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(14)> _
    Function GetReleases(ByVal Name As String, ByRef II() As Boolean, ByRef JJ() As Boolean, ByRef StartValue() As Double, ByRef EndValue() As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(15)> _
    Function GetTCLimits(ByVal Name As String, ByRef LimitCompressionExists As Boolean, ByRef LimitCompression As Double, ByRef LimitTensionExists As Boolean, ByRef LimitTension As Double) As Integer
    
    ''' <summary>
    ''' Unlike the cFrameObj version, this takes no IsGlobal option.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(16)> _
    Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double) As Integer
        
End Interface
