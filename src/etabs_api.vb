' Declares the COM-visible contract for a design automation layer. It holds a family of per-code
' interfaces that read and write overwrites and preferences, a composite column interface that
' hands out six of them through read-only properties, a section cut interface, a shell design
' request interface, several enums, and four Friend wrapper classes. Each wrapper implements one
' steel interface and forwards every call, with its arguments in the same order, to ObjInner from
' its cWrapper base, returning that call's Integer unchanged. COM clients bind by Guid and DispId,
' so those attributes and the enum values are the stable part of the contract. Option Strict Off
' permits late-bound member calls and implicit narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

#Region "cOAPI interface for class cDCompColEurocode_4_2004"
''' <summary>
''' COM identifies this interface by its Guid, not its name, so changing the Guid stops previously
''' built clients from finding it. Each interface and enum in the file carries its own distinct
''' Guid.
''' </summary>
<System.Runtime.InteropServices.Guid("C2DC6F7F-938E-4A19-B5E8-57D8C095F5D5")> Public Interface cDCompColEurocode_4_2004
	
	''' <summary>
	''' Reads one overwrite for the named item. Item selects the setting, Value receives it, and
	''' ProgDet is a second ByRef output filled by the same call. The Integer is the only result
	''' returned directly; the data comes back through the ByRef parameters.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	''' <summary>
	''' Preferences take no Name, so unlike GetOverwrite they are not tied to a named object; Item
	''' alone picks the setting.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	''' <summary>
	''' ItemType is optional and defaults to eItemType.Objects. In VB that default is compiled into
	''' each caller, so changing it here leaves already-built callers still passing the old value.
	''' Value is ByVal here, while GetOverwrite returns it ByRef.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	''' <summary>
	''' Takes Value by value, so the caller's variable is never written, unlike GetPreference, which
	''' fills it.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCompColAISC360_22"
''' <summary>
''' Has the same four members and DispIds 1 to 4 as cDCompColEurocode_4_2004. Its separate Guid
''' makes it a distinct type, so an object implementing one is not usable where the other is
''' expected unless it implements both.
''' </summary>
<System.Runtime.InteropServices.Guid("B0ADE20F-7036-43AF-BB87-CC8C8F536410")> Public Interface cDCompColAISC360_22
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCompColCSAS16_19"
''' <summary>
''' Another copy of the four-member overwrite and preference shape. The parallel interfaces keep
''' each code's settings behind its own Guid, and cDesignCompositeColumn hands this one out through
''' its CSAS16_19 property.
''' </summary>
<System.Runtime.InteropServices.Guid("BD242358-D8FA-4D2B-BB73-57F26FFBFEB4")> Public Interface cDCompColCSAS16_19
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCompColCSAS16_24"
''' <summary>
''' Returned by the CSAS16_24 property of cDesignCompositeColumn. Its members match
''' cDCompColCSAS16_19 slot for slot, so a given DispId names the same operation in both.
''' </summary>
<System.Runtime.InteropServices.Guid("00DEB9D9-62F2-4834-987C-629E96AEAD2F")> Public Interface cDCompColCSAS16_24
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCompColIS11384_2022"
''' <summary>
''' Exposed by the IS11384_2022 property. GetOverwrite, GetPreference, SetOverwrite and
''' SetPreference must stay at DispIds 1 to 4, so that late-bound clients dispatching by number keep
''' reaching the same members.
''' </summary>
<System.Runtime.InteropServices.Guid("F10A643F-27CB-432C-9A5D-A7F1497DFEE9")> Public Interface cDCompColIS11384_2022
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCompColKDS143100_2022"
''' <summary>
''' The last of the six column code interfaces, returned by the KDS143100_2022 property; its
''' signatures match the other five exactly.
''' </summary>
<System.Runtime.InteropServices.Guid("84AB569D-D367-49AD-BC52-F0DA8B7F5BF7")> Public Interface cDCompColKDS143100_2022
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDesignCompositeColumn"
''' <summary>
''' Composite column interface made of Get/Set pairs, list getters, action members with no inputs,
''' and six read-only properties at DispIds 23 to 28 that return the code-specific interfaces
''' declared above.
''' </summary>
<System.Runtime.InteropServices.Guid("7209D764-B0D3-43FA-A5F5-E3BB8E2EF2D4")> Public Interface cDesignCompositeColumn
	
	''' <summary>
	''' CodeName comes back through a ByRef string; SetCode at DispId 13 takes the same name by
	''' value.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> Function GetCode(ByRef CodeName As String) As Integer
	
	''' <summary>
	''' Like GetComboStrength and GetGroup, this returns a count in NumberItems plus a ByRef array.
	''' ByRef lets the callee allocate or resize MyName and have the caller see the new array.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> Function GetComboDeflection(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function GetComboStrength(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	
	''' <summary>
	''' Name is the input and PropName the output. SetDesignSection adds a LastAnalysis flag and an
	''' optional ItemType to the same pair.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> Function GetDesignSection(ByVal Name As String, ByRef PropName As String) As Integer
	
	<System.Runtime.InteropServices.DispId(5)> Function GetGroup(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	
	''' <summary>
	''' Unlike the other members, this returns a Boolean directly instead of an Integer with ByRef
	''' outputs.
	''' </summary>
	<System.Runtime.InteropServices.DispId(6)> Function GetResultsAvailable() As Boolean
	
	''' <summary>
	''' Returns one count and thirteen ByRef output arrays. FrameType uses eFrameDesignOrientation,
	''' the combo, section and status fields are strings, and the ratios are doubles. The
	''' declaration continues onto the next line through the trailing underscore, and ItemType
	''' defaults to eItemType.Objects when omitted.
	''' </summary>
	<System.Runtime.InteropServices.DispId(7)> Function GetSummaryResults(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef FrameType() As eFrameDesignOrientation, ByRef DesignSect() As String, ByRef Status() As String, ByRef PMMCombo() As String, ByRef PMMRatio() As Double, _
		ByRef PRatio() As Double, ByRef MMajRatio() As Double, ByRef MMinRatio() As Double, ByRef VMajCombo() As String, ByRef VMajRatio() As Double, ByRef VMinCombo() As String, ByRef VMinRatio() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(8)> Function DeleteResults() As Integer
	
	''' <summary>
	''' Mixes three ByRef arrays with a single ByRef Active flag. SetTargetDispl at DispId 18 takes
	''' the same three arrays but makes Active an optional input.
	''' </summary>
	<System.Runtime.InteropServices.DispId(9)> Function GetTargetDispl(ByRef NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, ByRef Active As Boolean) As Integer
	
	''' <summary>
	''' ModalCase is a single ByRef string while Mode and Period are arrays, so the signature
	''' carries one modal case name next to all returned mode and period entries.
	''' </summary>
	<System.Runtime.InteropServices.DispId(10)> Function GetTargetPeriod(ByRef NumberItems As Integer, ByRef ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, ByRef Active As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(11)> Function ResetOverwrites() As Integer
	
	<System.Runtime.InteropServices.DispId(12)> Function SetAutoSelectNull(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(13)> Function SetCode(ByVal CodeName As String) As Integer
	
	''' <summary>
	''' A single call with a Boolean Selected covers both choices; the interface has no separate
	''' remove member for combos, and SetComboStrength and SetGroup follow the same pattern.
	''' </summary>
	<System.Runtime.InteropServices.DispId(14)> Function SetComboDeflection(ByVal Name As String, ByVal Selected As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(15)> Function SetComboStrength(ByVal Name As String, ByVal Selected As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(16)> Function SetDesignSection(ByVal Name As String, ByVal PropName As String, ByVal LastAnalysis As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(17)> Function SetGroup(ByVal Name As String, ByVal Selected As Boolean) As Integer
	
	''' <summary>
	''' NumberItems is ByVal here but ByRef in GetTargetDispl, so the caller states the count. The
	''' arrays stay ByRef, so the callee could still replace them.
	''' </summary>
	<System.Runtime.InteropServices.DispId(18)> Function SetTargetDispl(ByVal NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, Optional ByVal Active As Boolean = True) As Integer
	
	''' <summary>
	''' Active defaults to True when omitted. As with every VB optional parameter, that default is
	''' fixed into the caller when the caller is compiled.
	''' </summary>
	<System.Runtime.InteropServices.DispId(19)> Function SetTargetPeriod(ByVal NumberItems As Integer, ByVal ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, Optional ByVal Active As Boolean = True) As Integer
	
	<System.Runtime.InteropServices.DispId(20)> Function StartDesign() As Integer
	
	''' <summary>
	''' Returns NumberItems and MyName like the list getters, with two extra Integer outputs between
	''' them.
	''' </summary>
	<System.Runtime.InteropServices.DispId(21)> Function VerifyPassed(ByRef NumberItems As Integer, ByRef N1 As Integer, ByRef N2 As Integer, ByRef MyName() As String) As Integer
	
	<System.Runtime.InteropServices.DispId(22)> Function VerifySections(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer
	
	''' <summary>
	''' The six read-only properties each return one of the per-code interfaces declared above. They
	''' have no setter, so callers cannot swap the objects behind them through this interface.
	''' </summary>
	<System.Runtime.InteropServices.DispId(23)> ReadOnly Property Eurocode_4_2004() As cDCompColEurocode_4_2004
	
	<System.Runtime.InteropServices.DispId(24)> ReadOnly Property AISC360_22() As cDCompColAISC360_22
	
	<System.Runtime.InteropServices.DispId(25)> ReadOnly Property CSAS16_19() As cDCompColCSAS16_19
	
	<System.Runtime.InteropServices.DispId(26)> ReadOnly Property CSAS16_24() As cDCompColCSAS16_24
	
	<System.Runtime.InteropServices.DispId(27)> ReadOnly Property IS11384_2022() As cDCompColIS11384_2022
	
	<System.Runtime.InteropServices.DispId(28)> ReadOnly Property KDS143100_2022() As cDCompColKDS143100_2022
	
End Interface

#End Region

#Region "cOAPI interface for class cSectionCut"
''' <summary>
''' The DispIds here do not follow declaration order: Delete is declared second but carries DispId
''' 17, the highest, while the members after it run from 2 to 16. Late-bound clients dispatch by
''' these numbers, so they must stay unique and unchanged wherever a member is declared.
''' </summary>
<System.Runtime.InteropServices.Guid("0D6ECEDF-4FF0-40C4-87CD-242C1E0D6A43")> Public Interface cSectionCut
	
	''' <summary>
	''' X, Y and Z are separate ByRef arrays, and SetByQuad and GetQuad use the same three. Because
	''' they are ByRef, the callee may replace them.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> Function AddQuad(ByVal Name As String, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(17)> Function Delete(ByVal Name As String) As Integer
	
	''' <summary>
	''' Returns GroupName, MyType and Num for the named cut. MyType is the same Integer that
	''' SetByGroup and SetByQuad accept as input.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> Function GetCutInfo(ByVal Name As String, ByRef GroupName As String, ByRef MyType As Integer, ByRef Num As Integer) As Integer
	
	''' <summary>
	''' Mirrors SetLocalAxesAdvancedAnalysis parameter for parameter, with every scalar turned into
	''' a ByRef output. The Ax group and the Pl group each have an option, a coordinate system name,
	''' and direction, point and vector arrays, with Plane2 between them.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> Function GetLocalAxesAdvancedAnalysis(ByVal Name As String, ByRef Active As Boolean, ByRef AxVectOpt As Integer, ByRef AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, ByRef Plane2 As Integer, ByRef PlVectOpt As Integer, ByRef PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double) As Integer
	
	''' <summary>
	''' The parameter order is Z, Y, X, not X, Y, Z, so positional callers who assume the usual
	''' order get their values swapped. IsAdvanced is an extra output that SetLocalAxesAnalysis does
	''' not take.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> Function GetLocalAxesAnalysis(ByVal Name As String, ByRef Z As Double, ByRef Y As Double, ByRef X As Double, ByRef IsAdvanced As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(5)> Function GetLocalAxesAngleDesign(ByVal Name As String, ByRef Angle As Double) As Integer
	
	''' <summary>
	''' NumberNames pairs with MyName the way NumberItems does in the list getters of
	''' cDesignCompositeColumn.
	''' </summary>
	<System.Runtime.InteropServices.DispId(6)> Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
	
	''' <summary>
	''' Num is a ByVal input here, while GetCutInfo returns a Num ByRef. The three coordinate arrays
	''' come back ByRef.
	''' </summary>
	<System.Runtime.InteropServices.DispId(7)> Function GetQuad(ByVal Name As String, ByVal Num As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double) As Integer
	
	''' <summary>
	''' IsDefault comes back beside X, Y and Z, matching the inputs of SetResultLocation.
	''' </summary>
	<System.Runtime.InteropServices.DispId(8)> Function GetResultLocation(ByVal Name As String, ByRef IsDefault As Boolean, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(9)> Function GetResultsSide(ByVal Name As String, ByRef Side As Integer) As Integer
	
	<System.Runtime.InteropServices.DispId(10)> Function SetByGroup(ByVal Name As String, ByVal GroupName As String, ByVal MyType As Integer) As Integer
	
	<System.Runtime.InteropServices.DispId(11)> Function SetByQuad(ByVal Name As String, ByVal GroupName As String, ByVal MyType As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(12)> Function SetLocalAxesAdvancedAnalysis(ByVal Name As String, ByVal Active As Boolean, ByVal AxVectOpt As Integer, ByVal AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, ByVal Plane2 As Integer, ByVal PlVectOpt As Integer, ByVal PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double) As Integer
	
	''' <summary>
	''' The lowercase z, y and x still match the Z, Y and X of GetLocalAxesAnalysis, because VB
	''' names are case-insensitive. Named arguments work with either spelling, and positional order
	''' is still z first.
	''' </summary>
	<System.Runtime.InteropServices.DispId(13)> Function SetLocalAxesAnalysis(ByVal Name As String, ByVal z As Double, ByVal y As Double, ByVal x As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(14)> Function SetLocalAxesAngleDesign(ByVal Name As String, ByVal Angle As Double) As Integer
	
	''' <summary>
	''' X, Y and Z are optional and default to 0. A caller that passes only Name and IsDefault sends
	''' 0, 0, 0 for the coordinates.
	''' </summary>
	<System.Runtime.InteropServices.DispId(15)> Function SetResultLocation(ByVal Name As String, ByVal IsDefault As Boolean, Optional ByVal X As Double = 0, Optional ByVal Y As Double = 0, Optional ByVal Z As Double = 0) As Integer
	
	<System.Runtime.InteropServices.DispId(16)> Function SetResultsSide(ByVal Name As String, ByVal Side As Integer) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStAISC360_16"
''' <summary>
''' First of the steel interfaces. It has the same four members as the column code interfaces and is
''' implemented by wDStAISC360_16 below.
''' </summary>
<System.Runtime.InteropServices.Guid("3129CC04-8A4C-4761-8114-A1D84FF76A79")> Public Interface cDStAISC360_16
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStAISC360_22"
''' <summary>
''' Implemented by wDStAISC360_22. Its Guid differs from both cDStAISC360_16 and
''' cDCompColAISC360_22, which keeps them separate types even though their members are identical.
''' </summary>
<System.Runtime.InteropServices.Guid("3D05B20B-01CF-4ABA-BE6E-6F5957D4D238")> Public Interface cDStAISC360_22
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStAustralian_AS4100_2020"
''' <summary>
''' Wrapped by wDStAustralian_AS4100_2020, which forwards each of these four members to its inner
''' object.
''' </summary>
<System.Runtime.InteropServices.Guid("5D7F3A1C-1995-47BB-AED5-D4C2F6ED9A66")> Public Interface cDStAustralian_AS4100_2020
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStCanadian_S16_24"
''' <summary>
''' Declared with the same four signatures as cDCompColCSAS16_24 but under its own Guid, so a value
''' of one cannot be assigned to the other.
''' </summary>
<System.Runtime.InteropServices.Guid("4B60298C-5146-49DB-9B1F-9AB706C57DA0")> Public Interface cDStCanadian_S16_24
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStEN1993_1_1_2005"
''' <summary>
''' Wrapped by wDStEN1993_1_1_2005. cDStEN1993_1_1_2022 below has identical signatures but is a
''' separate type.
''' </summary>
<System.Runtime.InteropServices.Guid("F09E5DD3-D6B5-4396-A6ED-D985540713DD")> Public Interface cDStEN1993_1_1_2005
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStEN1993_1_1_2022"
<System.Runtime.InteropServices.Guid("831C849B-45F5-464B-9ACE-6213775F0C0D")> Public Interface cDStEN1993_1_1_2022
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDStKDS143100_2022"
<System.Runtime.InteropServices.Guid("223F5270-10BB-4C51-92EA-5EBE34BE18EA")> Public Interface cDStKDS143100_2022
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDConcreteShellDesignRequest"
''' <summary>
''' Request names are the key of this interface. Add takes the group, combo and auto-combo case
''' lists in one call, while SetGroup, SetCombo and SetAutoCombo each take one list for a given
''' RequestName.
''' </summary>
<System.Runtime.InteropServices.Guid("0544A620-0850-4089-9E9F-D3CC9EF1826F")> Public Interface cDConcreteShellDesignRequest
	
	''' <summary>
	''' These string arrays are ByVal, unlike most arrays in the file. The callee receives a
	''' reference to the same array and could change its elements, but it cannot point the caller's
	''' variable at a new array.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> Function Add(ByVal RequestName As String, ByVal GroupList() As String, ByVal ComboList() As String, ByVal AutoCombo As Boolean, ByVal AutoComboCaseList() As String) As Integer
	
	''' <summary>
	''' Takes both the current and the new RequestName; every other member identifies a request by
	''' RequestName alone.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> Function ChangeName(ByVal RequestName As String, ByVal NewRequestName As String) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function Delete(ByVal RequestName As String) As Integer
	
	''' <summary>
	''' NumberRequest and RequestList are ByRef, so the callee can allocate the list and return it
	''' together with its count.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> Function GetRequestList(ByRef NumberRequest As Integer, ByRef RequestList() As String) As Integer
	
	<System.Runtime.InteropServices.DispId(5)> Function GetGroupList(ByVal RequestName As String, ByRef NumberGroup As Integer, ByRef GroupList() As String) As Integer
	
	<System.Runtime.InteropServices.DispId(6)> Function SetGroup(ByVal RequestName As String, ByVal GroupList() As String) As Integer
	
	<System.Runtime.InteropServices.DispId(7)> Function GetComboList(ByVal RequestName As String, ByRef NumberCombo As Integer, ByRef ComboList() As String) As Integer
	
	<System.Runtime.InteropServices.DispId(8)> Function SetCombo(ByVal RequestName As String, ByVal ComboList() As String) As Integer
	
	''' <summary>
	''' Takes only the case list. The AutoCombo Boolean that Add accepts has no setter of its own in
	''' this interface.
	''' </summary>
	<System.Runtime.InteropServices.DispId(9)> Function SetAutoCombo(ByVal RequestName As String, ByVal AutoComboCaseList() As String) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDConcSlabACI318_25"
''' <summary>
''' Has one member, and its GetPreference differs from every other interface here: it returns both a
''' textValue string and a numericValue double for one Item. There is no matching setter.
''' </summary>
<System.Runtime.InteropServices.Guid("4B5B6A0C-89E6-428A-905E-6C46ACEE395F")> Public Interface cDConcSlabACI318_25
	
	<System.Runtime.InteropServices.DispId(1)> Function GetPreference(ByVal Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCoACI318_25"
''' <summary>
''' Uses the same four overwrite and preference members as the steel interfaces. Compare
''' cDConcSlabACI318_25, whose GetPreference adds a text output.
''' </summary>
<System.Runtime.InteropServices.Guid("20C73C8C-547F-4202-86FB-FDFDFC19EE7E")> Public Interface cDCoACI318_25
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCoEurocode_2_2023"
<System.Runtime.InteropServices.Guid("0CBA97E9-F36F-480B-A9C3-C3F6FF48BF0F")> Public Interface cDCoEurocode_2_2023
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cDCoTCVN5574_2018"
<System.Runtime.InteropServices.Guid("988A865C-94BB-4051-8E18-3BC5862628AD")> Public Interface cDCoTCVN5574_2018
	
	<System.Runtime.InteropServices.DispId(1)> Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer
	
	<System.Runtime.InteropServices.DispId(2)> Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer
	
	<System.Runtime.InteropServices.DispId(3)> Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
	
	<System.Runtime.InteropServices.DispId(4)> Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer
End Interface

#End Region

#Region "cOAPI interface for class cWrapper"

''' <summary>
''' A Friend wrapper that both inherits cWrapper(Of cDStAISC360_16) and implements cDStAISC360_16.
''' Each member passes its arguments straight to ObjInner and returns that result, and outside the
''' assembly only the interface is visible.
''' </summary>
Friend Class wDStAISC360_16
	Inherits cWrapper(Of cDStAISC360_16)
	Implements cDStAISC360_16
	
	''' <summary>
	''' Private plus Implements makes this method callable only through a cDStAISC360_16 reference.
	''' Value and ProgDet are passed on by reference, so whatever the inner call writes into them
	''' reaches this caller's variables.
	''' </summary>
	Private Function cDStAISC360_16_GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAISC360_16.GetOverwrite
		
		Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
		
	End Function
	
	Private Function cDStAISC360_16_GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDStAISC360_16.GetPreference
		
		Return ObjInner.GetPreference(Item, Value)
		
	End Function
	
	''' <summary>
	''' ItemType is forwarded explicitly, so the caller's value, or eItemType.Objects when it is
	''' omitted, reaches ObjInner instead of any default of its own.
	''' </summary>
	Private Function cDStAISC360_16_SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAISC360_16.SetOverwrite
		
		Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
		
	End Function
	
	Private Function cDStAISC360_16_SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDStAISC360_16.SetPreference
		
		Return ObjInner.SetPreference(Item, Value)
		
	End Function
	
	''' <summary>
	''' The constructor only passes objInner and version to the cWrapper base and stores nothing
	''' itself. The ObjInner used by the members above is inherited from that base.
	''' </summary>
	Public Sub New(ByVal objInner As Object, ByVal version As Double)
		
		MyBase.New(objInner, version)
		
	End Sub
	
End Class

''' <summary>
''' Uses the same forwarding pattern as wDStAISC360_16, bound to cDStAISC360_22. The interface name
''' prefixed to each method only keeps the names unique; the Implements clause is what binds each
''' method to its member.
''' </summary>
Friend Class wDStAISC360_22
	Inherits cWrapper(Of cDStAISC360_22)
	Implements cDStAISC360_22
	
	Private Function cDStAISC360_22_GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAISC360_22.GetOverwrite
		
		' Value and ProgDet stay ByRef through the forward, so the outputs reach the caller
		' exactly as the inner call sets them.
		Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
		
	End Function
	
	Private Function cDStAISC360_22_GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDStAISC360_22.GetPreference
		
		Return ObjInner.GetPreference(Item, Value)
		
	End Function
	
	Private Function cDStAISC360_22_SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAISC360_22.SetOverwrite
		
		Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
		
	End Function
	
	Private Function cDStAISC360_22_SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDStAISC360_22.SetPreference
		
		Return ObjInner.SetPreference(Item, Value)
		
	End Function
	
	''' <summary>
	''' Like the other wrappers, construction needs both the inner object and a version number, and
	''' neither is checked here.
	''' </summary>
	Public Sub New(ByVal objInner As Object, ByVal version As Double)
		
		MyBase.New(objInner, version)
		
	End Sub
	
End Class

''' <summary>
''' Forwards the four cDStAustralian_AS4100_2020 members one to one, with no conversion or
''' validation on the way.
''' </summary>
Friend Class wDStAustralian_AS4100_2020
	Inherits cWrapper(Of cDStAustralian_AS4100_2020)
	Implements cDStAustralian_AS4100_2020
	
	Private Function cDStAustralian_AS4100_2020_GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAustralian_AS4100_2020.GetOverwrite
		
		Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
		
	End Function
	
	Private Function cDStAustralian_AS4100_2020_GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDStAustralian_AS4100_2020.GetPreference
		
		Return ObjInner.GetPreference(Item, Value)
		
	End Function
	
	''' <summary>
	''' ItemType is passed along as received, so omitting it at the interface still sends
	''' eItemType.Objects inward.
	''' </summary>
	Private Function cDStAustralian_AS4100_2020_SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAustralian_AS4100_2020.SetOverwrite
		
		Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
		
	End Function
	
	Private Function cDStAustralian_AS4100_2020_SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDStAustralian_AS4100_2020.SetPreference
		
		Return ObjInner.SetPreference(Item, Value)
		
	End Function
	
	Public Sub New(ByVal objInner As Object, ByVal version As Double)
		
		MyBase.New(objInner, version)
		
	End Sub
	
End Class

''' <summary>
''' The last of the four wrappers, bound to cDStEN1993_1_1_2005; callers need a cDStEN1993_1_1_2005
''' reference to reach its Private members.
''' </summary>
Friend Class wDStEN1993_1_1_2005
	Inherits cWrapper(Of cDStEN1993_1_1_2005)
	Implements cDStEN1993_1_1_2005
	
	Private Function cDStEN1993_1_1_2005_GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStEN1993_1_1_2005.GetOverwrite
		
		Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
		
	End Function
	
	Private Function cDStEN1993_1_1_2005_GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDStEN1993_1_1_2005.GetPreference
		
		Return ObjInner.GetPreference(Item, Value)
		
	End Function
	
	Private Function cDStEN1993_1_1_2005_SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDStEN1993_1_1_2005.SetOverwrite
		
		Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
		
	End Function
	
	''' <summary>
	''' Value is ByVal here, so the inner call cannot change the caller's variable, unlike the
	''' GetPreference forward above.
	''' </summary>
	Private Function cDStEN1993_1_1_2005_SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDStEN1993_1_1_2005.SetPreference
		
		Return ObjInner.SetPreference(Item, Value)
		
	End Function
	
	Public Sub New(ByVal objInner As Object, ByVal version As Double)
		
		MyBase.New(objInner, version)
		
	End Sub
	
End Class

#End Region

#Region "cOAPI interface for eFileTypeIO enum"
   ''' <summary>
   ''' The values 1 to 5 are what cross the COM boundary, and here each DispId equals its value.
   ''' Renumbering would change what an existing client's number means.
   ''' </summary>
   <System.Runtime.InteropServices.Guid("81B46636-7C28-4C10-A690-9F2790164FCC")>
   Public Enum eFileTypeIO
       ''' <summary>
       ''' Save tables to file of Text Document type
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(1)>
       TextFile = 1

       ''' <summary>
       ''' Save tables to file of Microsoft Excel Document type
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(2)>
       DBTablesExcel = 2

       ''' <summary>
       ''' Save tables to Microsoft Access Document type
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(3)>
       DBTablesAccess = 3

       ''' <summary>
       ''' Save tables to text files located in the specified folder
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(4)>
       DBTablesText = 4

       ''' <summary>
       ''' Save tables to XML files located in the specified folder
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(5)>
       DBTablesXML = 5
   End Enum
#End Region

#Region "cOAPI interface for eHingeDistributionType enum"
   <System.Runtime.InteropServices.Guid("6f242df5-98a4-48d4-a011-848d636c964d")>
   Public Enum eHingeDistributionType
       ''' <summary>
       ''' No member is 0, so an unassigned variable of this type holds 0, which matches none of the
       ''' named values. The brackets only escape the identifiers and do not change the member
       ''' names.
       ''' </summary>
       <System.Runtime.InteropServices.DispId(1)>
       [NonlinearBeamColumn] = 1
       <System.Runtime.InteropServices.DispId(2)>
       [DistributedPlasticity] = 2
       <System.Runtime.InteropServices.DispId(3)>
       [EqualSpacing] = 3
       <System.Runtime.InteropServices.DispId(4)>
       [ContinuousSupport] = 4
       <System.Runtime.InteropServices.DispId(5)>
       [UserDefined] = 5
   End Enum
#End Region

#Region "cOAPI interface for eHingeLengthOverwriteType enum"
   <System.Runtime.InteropServices.Guid("982a58bb-f551-4fd6-8bea-ab989c33c964")>
   Public Enum eHingeLengthOverwriteType
       ''' <summary>
       ''' [None] is 1, not 0, so an unassigned eHingeLengthOverwriteType variable holds 0, which is
       ''' not None.
       ''' </summary>
       <System.Runtime.InteropServices.DispId(1)>
       [None] = 1
       <System.Runtime.InteropServices.DispId(2)>
       [Absolute] = 2
       <System.Runtime.InteropServices.DispId(3)>
       [Relative] = 3
   End Enum
#End Region

#Region "cOAPI interface for eSolidPropFormulationType enum"
   ''' <summary>
   ''' Values start at 0 while DispIds start at 1, so each DispId is one more than its value;
   ''' Standard, for example, is 2 but carries DispId 3. Code must not assume the two numbers match
   ''' as they do in eFileTypeIO. An unassigned variable holds 0, which is LegacyStandard.
   ''' </summary>
   <System.Runtime.InteropServices.Guid("a095b91d-322a-4398-b6cd-30c7cb74f69d")>
   Public Enum eSolidPropFormulationType
       ''' <summary>
       ''' Legacy Standard Formulation
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(1)>
       [LegacyStandard] = 0

       ''' <summary>
       ''' Legacy Quadratic Formulation
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(2)>
       [LegacyQuadratic] = 1

       ''' <summary>
       ''' Standard Formulation
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(3)>
       [Standard] = 2

       ''' <summary>
       ''' Quadratic Formulation
       ''' </summary>
       ''' <remarks></remarks>
       <System.Runtime.InteropServices.DispId(4)>
       [Quadratic] = 3
   End Enum
#End Region
