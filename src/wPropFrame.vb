' Adapts an inner object to the cPropFrame interface by passing each interface call straight
' through to it and returning its Integer result unchanged. The inner object is held by the
' cWrapper base and reached through ObjInner. The SDShape property gives out a second adapter,
' wPropFrameSDShape, which forwards shape-level calls the same way. Both adapters are built
' together in wPropFrame's constructors, from either an inner object or a channel name, and the
' child is built the same way as its parent. Apart from the child reference, neither class keeps
' any state of its own.
Option Strict Off
Option Explicit On
''' <summary>
''' Option Strict Off above allows implicit narrowing conversions in this file, so a type mismatch
''' between a forwarded argument and the inner method's parameter may only show up at run time.
''' Every interface member is implemented as Private, so these methods can be reached only through a
''' cPropFrame reference, not through a wPropFrame reference.
''' </summary>
Friend Class wPropFrame
	Inherits cWrapper(Of cPropFrame)
	Implements cPropFrame
    ''' <summary>
    ''' Child adapter for shape-level calls. Both constructors assign it, so once construction
    ''' finishes it is never Nothing, and SDShape returns this same instance on every call.
    ''' </summary>
    Private m_SDShape As wPropFrameSDShape
    ''' <summary>
    ''' Read-only, so callers can reach the child adapter but cannot replace the one built in the
    ''' constructor.
    ''' </summary>
    Private ReadOnly Property cPropFrame_SDShape As cPropFrameSDShape Implements cPropFrame.SDShape
        Get
            ' The field's concrete type widens to cPropFrameSDShape without a cast, because
            ' wPropFrameSDShape implements that interface.
            Return m_SDShape
        End Get
    End Property
    ''' <summary>
    ''' Every Function below follows one pattern. It passes each argument to the same-named method
    ''' on ObjInner in the same order and returns that Integer unchanged. There is no Try block, so
    ''' an exception from the inner call goes straight to the caller.
    ''' </summary>
    Private Function cPropFrame_ChangeName(Name As String, NewName As String) As Integer Implements cPropFrame.ChangeName
		' Both names are passed on exactly as given. The wrapper makes no check for empty, equal
		' or duplicate names; any such check is left to the inner method.
		Return ObjInner.ChangeName(Name,NewName)
	End Function

	''' <summary>
	''' PropType defaults to eFramePropType.Generic when the caller omits it. It is then forwarded
	''' explicitly, so the inner method always receives a concrete value.
	''' </summary>
	Private Function cPropFrame_Count(Optional PropType As eFramePropType = eFramePropType.Generic) As Integer Implements cPropFrame.Count
		Return ObjInner.Count(PropType)
	End Function

	''' <summary>
	''' The wrapper raises nothing of its own on failure, so callers must read the returned Integer
	''' to learn the outcome.
	''' </summary>
	Private Function cPropFrame_Delete(Name As String) As Integer Implements cPropFrame.Delete
		Return ObjInner.Delete(Name)
	End Function

	''' <summary>
	''' Getter pattern: Name is the only input and every other parameter is ByRef. Each ByRef
	''' parameter is passed on directly, so an inner method that also takes it ByRef writes straight
	''' into the caller's variable, with no temporary copy in between.
	''' </summary>
	Private Function cPropFrame_GetAngle(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetAngle
		Return ObjInner.GetAngle(Name,FileName,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' SectName() is an array passed ByRef. An inner method that takes it ByRef can replace the
	''' array reference itself, so callers should read the array after the call rather than rely on
	''' a reference taken before it.
	''' </summary>
	Private Function cPropFrame_GetAutoSelectSteel(Name As String, ByRef NumberItems As Integer, ByRef SectName() As String, ByRef AutoStartSection As String, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetAutoSelectSteel
		Return ObjInner.GetAutoSelectSteel(Name,NumberItems,SectName,AutoStartSection,Notes,GUID)
	End Function

	''' <summary>
	''' Same parameter layout as GetAngle. The two wrappers differ only in which inner method they
	''' call, so a signature change to one does not carry over to the other.
	''' </summary>
	Private Function cPropFrame_GetChannel(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetChannel
		Return ObjInner.GetChannel(Name,FileName,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Returns only T3 among the dimensions, between MatProp and Color.
	''' </summary>
	Private Function cPropFrame_GetCircle(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetCircle
		Return ObjInner.GetCircle(Name,FileName,MatProp,T3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Unlike most shape getters, this one has no FileName output; its first output is SectName.
	''' Two separate MatProp strings appear, top after Bc and bottom after Bcb. Arguments are
	''' positional, so this order must match the inner method exactly.
	''' </summary>
	Private Function cPropFrame_GetCoverPlatedI(Name As String, ByRef SectName As String, ByRef FyTopFlange As Double, ByRef FyWeb As Double, ByRef FyBotFlange As Double, ByRef Tc As Double, ByRef Bc As Double, ByRef MatPropTop As String, ByRef Tcb As Double, ByRef Bcb As Double, ByRef MatPropBot As String, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetCoverPlatedI
		Return ObjInner.GetCoverPlatedI(Name,SectName,FyTopFlange,FyWeb,FyBotFlange,Tc,Bc,MatPropTop,Tcb,Bcb,MatPropBot,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Dis comes after Tw here and in SetDblAngle. Forwarding is positional, so inserting a
	''' parameter anywhere in this list would shift every later value into the wrong slot of the
	''' inner call.
	''' </summary>
	Private Function cPropFrame_GetDblAngle(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Dis As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetDblAngle
		Return ObjInner.GetDblAngle(Name,FileName,MatProp,T3,T2,Tf,Tw,Dis,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same layout as GetDblAngle, Dis included. Only the inner method name differs.
	''' </summary>
	Private Function cPropFrame_GetDblChannel(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Dis As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetDblChannel
		Return ObjInner.GetDblChannel(Name,FileName,MatProp,T3,T2,Tf,Tw,Dis,Color,Notes,GUID)
	End Function

	''' <summary>
	''' The longest getter, with nineteen ByRef outputs after Name. The twelve Doubles from Area
	''' through R33 come in the same order that GetSectProps uses, so a change to one list should be
	''' mirrored in the other.
	''' </summary>
	Private Function cPropFrame_GetGeneral(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Area As Double, ByRef As2 As Double, ByRef As3 As Double, ByRef Torsion As Double, ByRef I22 As Double, ByRef I33 As Double, ByRef S22 As Double, ByRef S33 As Double, ByRef Z22 As Double, ByRef Z33 As Double, ByRef R22 As Double, ByRef R33 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetGeneral
		Return ObjInner.GetGeneral(Name,FileName,MatProp,T3,T2,Area,As2,As3,Torsion,I22,I33,S22,S33,Z22,Z33,R22,R33,Color,Notes,GUID)
	End Function

	''' <summary>
	''' T2b and Tfb come after Tw, ahead of the Color, Notes and GUID tail.
	''' </summary>
	Private Function cPropFrame_GetISection(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef T2b As Double, ByRef Tfb As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetISection
		Return ObjInner.GetISection(Name,FileName,MatProp,T3,T2,Tf,Tw,T2b,Tfb,Color,Notes,GUID)
	End Function

	''' <summary>
	''' A single ByRef string output. It pairs with SetMaterial, which takes the same two values
	''' ByVal.
	''' </summary>
	Private Function cPropFrame_GetMaterial(Name As String, ByRef MatProp As String) As Integer Implements cPropFrame.GetMaterial
		Return ObjInner.GetMaterial(Name,MatProp)
	End Function

	''' <summary>
	''' Value() comes back through the same ByRef array. The wrapper allocates nothing, so its
	''' length is whatever the inner method leaves in it.
	''' </summary>
	Private Function cPropFrame_GetModifiers(Name As String, ByRef Value() As Double) As Integer Implements cPropFrame.GetModifiers
		Return ObjInner.GetModifiers(Name,Value)
	End Function

	''' <summary>
	''' Returns four outputs, the last being PropType as an eFramePropType. The caller receives the
	''' enum type directly rather than a bare Integer.
	''' </summary>
	Private Function cPropFrame_GetNameInPropFile(Name As String, ByRef NameInFile As String, ByRef FileName As String, ByRef MatProp As String, ByRef PropType As eFramePropType) As Integer Implements cPropFrame.GetNameInPropFile
		Return ObjInner.GetNameInPropFile(Name,NameInFile,FileName,MatProp,PropType)
	End Function

	''' <summary>
	''' NumberNames and MyName() are both outputs. Optional PropType must come last because Visual
	''' Basic requires optional parameters to follow all required ones.
	''' </summary>
	Private Function cPropFrame_GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional PropType As eFramePropType = eFramePropType.Generic) As Integer Implements cPropFrame.GetNameList
		Return ObjInner.GetNameList(NumberNames,MyName,PropType)
	End Function

	''' <summary>
	''' Returns NumberItems and six ByRef arrays. EI33() and EI22() are Integer arrays here and in
	''' SetNonPrismatic, so reading and writing use the same element types.
	''' </summary>
	Private Function cPropFrame_GetNonPrismatic(Name As String, ByRef NumberItems As Integer, ByRef StartSec() As String, ByRef EndSec() As String, ByRef MyLength() As Double, ByRef MyType() As Integer, ByRef EI33() As Integer, ByRef EI22() As Integer, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetNonPrismatic
		Return ObjInner.GetNonPrismatic(Name,NumberItems,StartSec,EndSec,MyLength,MyType,EI33,EI22,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Only T3 and TW are dimensions here. Visual Basic names are case-insensitive, so TW and the
	''' Tw used elsewhere differ only in spelling.
	''' </summary>
	Private Function cPropFrame_GetPipe(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef TW As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetPipe
		Return ObjInner.GetPipe(Name,FileName,MatProp,T3,TW,Color,Notes,GUID)
	End Function

	''' <summary>
	''' FileName is the only plain input and comes first. MyPropType() returns eFramePropType
	''' values, and the optional PropType defaults to Generic.
	''' </summary>
	Private Function cPropFrame_GetPropFileNameList(FileName As String, ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyPropType() As eFramePropType, Optional PropType As eFramePropType = eFramePropType.Generic) As Integer Implements cPropFrame.GetPropFileNameList
		Return ObjInner.GetPropFileNameList(FileName,NumberNames,MyName,MyPropType,PropType)
	End Function

	''' <summary>
	''' Unlike the section getters, this one has no Color, Notes or GUID outputs; its eight outputs
	''' are two strings followed by six Doubles.
	''' </summary>
	Private Function cPropFrame_GetRebarBeam(Name As String, ByRef MatPropLong As String, ByRef MatPropConfine As String, ByRef CoverTop As Double, ByRef CoverBot As Double, ByRef TopLeftArea As Double, ByRef TopRightArea As Double, ByRef BotLeftArea As Double, ByRef BotRightArea As Double) As Integer Implements cPropFrame.GetRebarBeam
		Return ObjInner.GetRebarBeam(Name,MatPropLong,MatPropConfine,CoverTop,CoverBot,TopLeftArea,TopRightArea,BotLeftArea,BotRightArea)
	End Function

	''' <summary>
	''' Fourteen ByRef outputs after Name. GetRebarColumn_1 below repeats these fourteen in the same
	''' order and adds three more.
	''' </summary>
	Private Function cPropFrame_GetRebarColumn(Name As String, ByRef MatPropLong As String, ByRef MatPropConfine As String, ByRef Pattern As Integer, ByRef ConfineType As Integer, ByRef Cover As Double, ByRef NumberCBars As Integer, ByRef NumberR3Bars As Integer, ByRef NumberR2Bars As Integer, ByRef RebarSize As String, ByRef TieSize As String, ByRef TieSpacingLongit As Double, ByRef Number2DirTieBars As Integer, ByRef Number3DirTieBars As Integer, ByRef ToBeDesigned As Boolean) As Integer Implements cPropFrame.GetRebarColumn
		Return ObjInner.GetRebarColumn(Name,MatPropLong,MatPropConfine,Pattern,ConfineType,Cover,NumberCBars,NumberR3Bars,NumberR2Bars,RebarSize,TieSize,TieSpacingLongit,Number2DirTieBars,Number3DirTieBars,ToBeDesigned)
	End Function

	''' <summary>
	''' Two dimensions, T3 then T2, ahead of the common Color, Notes and GUID tail.
	''' </summary>
	Private Function cPropFrame_GetRectangle(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetRectangle
		Return ObjInner.GetRectangle(Name,FileName,MatProp,T3,T2,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Only the twelve Double outputs, with no FileName, MatProp, Color, Notes or GUID.
	''' </summary>
	Private Function cPropFrame_GetSectProps(Name As String, ByRef Area As Double, ByRef As2 As Double, ByRef As3 As Double, ByRef Torsion As Double, ByRef I22 As Double, ByRef I33 As Double, ByRef S22 As Double, ByRef S33 As Double, ByRef Z22 As Double, ByRef Z33 As Double, ByRef R22 As Double, ByRef R33 As Double) As Integer Implements cPropFrame.GetSectProps
		Return ObjInner.GetSectProps(Name,Area,As2,As3,Torsion,I22,I33,S22,S33,Z22,Z33,R22,R33)
	End Function

	''' <summary>
	''' Same parameter layout as GetAngle and GetChannel.
	''' </summary>
	Private Function cPropFrame_GetTee(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetTee
		Return ObjInner.GetTee(Name,FileName,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same parameter layout as GetTee. The two differ only in the inner method they reach.
	''' </summary>
	Private Function cPropFrame_GetTube(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetTube
		Return ObjInner.GetTube(Name,FileName,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Returns the type as eFramePropType through PropType. This is the same enum that GetNameList
	''' and Count accept as a filter.
	''' </summary>
	Private Function cPropFrame_GetTypeOAPI(Name As String, ByRef PropType As eFramePropType) As Integer Implements cPropFrame.GetTypeOAPI
		Return ObjInner.GetTypeOAPI(Name,PropType)
	End Function

	''' <summary>
	''' MyType is a plain Integer here, not an enum. The wrapper does not interpret it.
	''' </summary>
	Private Function cPropFrame_GetTypeRebar(Name As String, ByRef MyType As Integer) As Integer Implements cPropFrame.GetTypeRebar
		Return ObjInner.GetTypeRebar(Name,MyType)
	End Function

	''' <summary>
	''' All four leading strings are inputs. Color defaults to -1 and Notes and GUID to empty
	''' strings, the same defaults used by every Set method below that takes these parameters.
	''' </summary>
	Private Function cPropFrame_ImportProp(Name As String, MatProp As String, FileName As String, PropName As String, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.ImportProp
		Return ObjInner.ImportProp(Name,MatProp,FileName,PropName,Color,Notes,GUID)
	End Function


	''' <summary>
	''' Setter pattern: every scalar input is ByVal, so nothing the inner method does to them is
	''' seen by the caller.
	''' </summary>
	Private Function cPropFrame_SetAngle(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetAngle
		Return ObjInner.SetAngle(Name,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' AutoStartSection defaults to the literal "Median". NumberItems is ByVal but SectName() is
	''' ByRef, and the wrapper does not check NumberItems against the array's length.
	''' </summary>
	Private Function cPropFrame_SetAutoSelectSteel(Name As String, NumberItems As Integer, ByRef SectName() As String, Optional AutoStartSection As String = "Median", Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetAutoSelectSteel
		Return ObjInner.SetAutoSelectSteel(Name,NumberItems,SectName,AutoStartSection,Notes,GUID)
	End Function

	''' <summary>
	''' Same inputs as SetAngle. Only the inner method differs.
	''' </summary>
	Private Function cPropFrame_SetChannel(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetChannel
		Return ObjInner.SetChannel(Name,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' T3 is the only dimension.
	''' </summary>
	Private Function cPropFrame_SetCircle(Name As String, MatProp As String, T3 As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetCircle
		Return ObjInner.SetCircle(Name,MatProp,T3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' The eleven required inputs are forwarded in the same order that GetCoverPlatedI returns
	''' them, after Name.
	''' </summary>
	Private Function cPropFrame_SetCoverPlatedI(Name As String, SectName As String, FyTopFlange As Double, FyWeb As Double, FyBotFlange As Double, Tc As Double, Bc As Double, MatPropTop As String, Tcb As Double, Bcb As Double, MatPropBot As String, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetCoverPlatedI
		Return ObjInner.SetCoverPlatedI(Name,SectName,FyTopFlange,FyWeb,FyBotFlange,Tc,Bc,MatPropTop,Tcb,Bcb,MatPropBot,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Dis is a required input placed between Tw and the optional tail.
	''' </summary>
	Private Function cPropFrame_SetDblAngle(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, Dis As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetDblAngle
		Return ObjInner.SetDblAngle(Name,MatProp,T3,T2,Tf,Tw,Dis,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same inputs as SetDblAngle.
	''' </summary>
	Private Function cPropFrame_SetDblChannel(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, Dis As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetDblChannel
		Return ObjInner.SetDblChannel(Name,MatProp,T3,T2,Tf,Tw,Dis,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Sixteen required inputs follow Name. Their order matches GetGeneral's outputs once FileName
	''' is left out.
	''' </summary>
	Private Function cPropFrame_SetGeneral(Name As String, MatProp As String, T3 As Double, T2 As Double, Area As Double, As2 As Double, As3 As Double, Torsion As Double, I22 As Double, I33 As Double, S22 As Double, S33 As Double, Z22 As Double, Z33 As Double, R22 As Double, R33 As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetGeneral
		Return ObjInner.SetGeneral(Name,MatProp,T3,T2,Area,As2,As3,Torsion,I22,I33,S22,S33,Z22,Z33,R22,R33,Color,Notes,GUID)
	End Function

	''' <summary>
	''' T2b and Tfb are required here, not optional.
	''' </summary>
	Private Function cPropFrame_SetISection(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, T2b As Double, Tfb As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetISection
		Return ObjInner.SetISection(Name,MatProp,T3,T2,Tf,Tw,T2b,Tfb,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Changes only the material reference. Both strings are passed as given.
	''' </summary>
	Private Function cPropFrame_SetMaterial(Name As String, MatProp As String) As Integer Implements cPropFrame.SetMaterial
		Return ObjInner.SetMaterial(Name,MatProp)
	End Function

	''' <summary>
	''' Value() is ByRef even though this is a setter, so the inner method receives the caller's
	''' array object itself. Element values are not copied on the way in.
	''' </summary>
	Private Function cPropFrame_SetModifiers(Name As String, ByRef Value() As Double) As Integer Implements cPropFrame.SetModifiers
		Return ObjInner.SetModifiers(Name,Value)
	End Function

	''' <summary>
	''' NumberItems is ByVal while the six arrays are ByRef. The wrapper forwards them as received
	''' and does not check that their lengths agree with NumberItems or with each other.
	''' </summary>
	Private Function cPropFrame_SetNonPrismatic(Name As String, NumberItems As Integer, ByRef StartSec() As String, ByRef EndSec() As String, ByRef MyLength() As Double, ByRef MyType() As Integer, ByRef EI33() As Integer, ByRef EI22() As Integer, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetNonPrismatic
		Return ObjInner.SetNonPrismatic(Name,NumberItems,StartSec,EndSec,MyLength,MyType,EI33,EI22,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Two dimensions, T3 and TW.
	''' </summary>
	Private Function cPropFrame_SetPipe(Name As String, MatProp As String, T3 As Double, TW As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetPipe
		Return ObjInner.SetPipe(Name,MatProp,T3,TW,Color,Notes,GUID)
	End Function

	''' <summary>
	''' No optional parameters. All nine values must be supplied.
	''' </summary>
	Private Function cPropFrame_SetRebarBeam(Name As String, MatPropLong As String, MatPropConfine As String, CoverTop As Double, CoverBot As Double, TopLeftArea As Double, TopRightArea As Double, BotLeftArea As Double, BotRightArea As Double) As Integer Implements cPropFrame.SetRebarBeam
		Return ObjInner.SetRebarBeam(Name,MatPropLong,MatPropConfine,CoverTop,CoverBot,TopLeftArea,TopRightArea,BotLeftArea,BotRightArea)
	End Function

	''' <summary>
	''' Fifteen required inputs, forwarded in the order GetRebarColumn returns them. ToBeDesigned
	''' goes last as a Boolean.
	''' </summary>
	Private Function cPropFrame_SetRebarColumn(Name As String, MatPropLong As String, MatPropConfine As String, Pattern As Integer, ConfineType As Integer, Cover As Double, NumberCBars As Integer, NumberR3Bars As Integer, NumberR2Bars As Integer, RebarSize As String, TieSize As String, TieSpacingLongit As Double, Number2DirTieBars As Integer, Number3DirTieBars As Integer, ToBeDesigned As Boolean) As Integer Implements cPropFrame.SetRebarColumn
		Return ObjInner.SetRebarColumn(Name,MatPropLong,MatPropConfine,Pattern,ConfineType,Cover,NumberCBars,NumberR3Bars,NumberR2Bars,RebarSize,TieSize,TieSpacingLongit,Number2DirTieBars,Number3DirTieBars,ToBeDesigned)
	End Function

	''' <summary>
	''' T3 then T2, followed by the common optional tail.
	''' </summary>
	Private Function cPropFrame_SetRectangle(Name As String, MatProp As String, T3 As Double, T2 As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetRectangle
		Return ObjInner.SetRectangle(Name,MatProp,T3,T2,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same inputs as SetAngle and SetChannel.
	''' </summary>
	Private Function cPropFrame_SetTee(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetTee
		Return ObjInner.SetTee(Name,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same inputs as SetTee.
	''' </summary>
	Private Function cPropFrame_SetTube(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetTube
		Return ObjInner.SetTube(Name,MatProp,T3,T2,Tf,Tw,Color,Notes,GUID)
	End Function
	''' <summary>
	''' Returns the shape list as ShapeName() and MyType() arrays, plus DesignType. Reading
	''' individual shapes is not done here; those calls are on the SDShape child, and each of them
	''' takes Name together with a ShapeName.
	''' </summary>
	Private Function cPropFrame_GetSDSection(Name As String, ByRef MatProp As String, ByRef NumberItems As Integer, ByRef ShapeName() As String, ByRef MyType() As Integer, ByRef DesignType As Integer, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetSDSection
		Return ObjInner.GetSDSection(Name,MatProp,NumberItems,ShapeName,MyType,DesignType,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Takes only section-level inputs and no shapes. DesignType defaults to 0, and the SDShape
	''' child shown offers only getters.
	''' </summary>
	Private Function cPropFrame_SetSDSection(Name As String, MatProp As String, Optional DesignType As Integer = 0, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetSDSection
		Return ObjInner.SetSDSection(Name,MatProp,DesignType,Color,Notes,GUID)
	End Function


	''' <summary>
	''' T2b comes after T2, so this getter has three dimensions.
	''' </summary>
	Private Function cPropFrame_GetTrapezoidal(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef T2b As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetTrapezoidal
		Return ObjInner.GetTrapezoidal(Name,FileName,MatProp,T3,T2,T2b,Color,Notes,GUID)
	End Function
	
	''' <summary>
	''' Takes the same three dimensions that GetTrapezoidal returns, in the same order.
	''' </summary>
	Private Function cPropFrame_SetTrapezoidal(Name As String, MatProp As String, T3 As Double, T2 As Double, T2b As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetTrapezoidal
		Return ObjInner.SetTrapezoidal(Name,MatProp,T3,T2,T2b,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Two web values, TwC and TwT, follow Tf. The two mirror flags come before Color.
	''' </summary>
	Private Function cPropFrame_GetConcreteL(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef TwC As Double, ByRef TwT As Double, ByRef MirrorAbout2 As Boolean, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetConcreteL
		Return ObjInner.GetConcreteL(Name,FileName,MatProp,T3,T2,Tf,TwC,TwT,MirrorAbout2,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Has only the MirrorAbout3 flag, while GetConcreteL has two flags. The web values here are
	''' TwF and TwT.
	''' </summary>
	Private Function cPropFrame_GetConcreteTee(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef TwF As Double, ByRef TwT As Double, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetConcreteTee
		Return ObjInner.GetConcreteTee(Name,FileName,MatProp,T3,T2,Tf,TwF,TwT,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same parameter layout as GetRectangle.
	''' </summary>
	Private Function cPropFrame_GetPlate(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetPlate
		Return ObjInner.GetPlate(Name,FileName,MatProp,T3,T2,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Same parameter layout as GetCircle.
	''' </summary>
	Private Function cPropFrame_GetRod(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetRod
		Return ObjInner.GetRod(Name,FileName,MatProp,T3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' r follows Tw and comes before both mirror flags.
	''' </summary>
	Private Function cPropFrame_GetSteelAngle(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef r As Double, ByRef MirrorAbout2 As Boolean, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetSteelAngle
		Return ObjInner.GetSteelAngle(Name,FileName,MatProp,T3,T2,Tf,Tw,r,MirrorAbout2,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Like GetSteelAngle but with only MirrorAbout3.
	''' </summary>
	Private Function cPropFrame_GetSteelTee(Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef r As Double, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer Implements cPropFrame.GetSteelTee
		Return ObjInner.GetSteelTee(Name,FileName,MatProp,T3,T2,Tf,Tw,r,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' The mirror flags are required Booleans, not optional ones, so callers must always state
	''' them.
	''' </summary>
	Private Function cPropFrame_SetConcreteL(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, TwC As Double, TwT As Double, MirrorAbout2 As Boolean, MirrorAbout3 As Boolean, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetConcreteL
		Return ObjInner.SetConcreteL(Name,MatProp,T3,T2,Tf,TwC,TwT,MirrorAbout2,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Only MirrorAbout3 is required, matching GetConcreteTee's outputs.
	''' </summary>
	Private Function cPropFrame_SetConcreteTee(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, TwF As Double, TwT As Double, MirrorAbout3 As Boolean, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetConcreteTee
		Return ObjInner.SetConcreteTee(Name,MatProp,T3,T2,Tf,TwF,TwT,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Two dimensions plus the common optional tail.
	''' </summary>
	Private Function cPropFrame_SetPlate(Name As String, MatProp As String, T3 As Double, T2 As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetPlate
		Return ObjInner.SetPlate(Name,MatProp,T3,T2,Color,Notes,GUID)
	End Function

	''' <summary>
	''' One dimension, T3.
	''' </summary>
	Private Function cPropFrame_SetRod(Name As String, MatProp As String, T3 As Double, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetRod
		Return ObjInner.SetRod(Name,MatProp,T3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' r and both mirror flags are required inputs.
	''' </summary>
	Private Function cPropFrame_SetSteelAngle(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, r As Double, MirrorAbout2 As Boolean, MirrorAbout3 As Boolean, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetSteelAngle
		Return ObjInner.SetSteelAngle(Name,MatProp,T3,T2,Tf,Tw,r,MirrorAbout2,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' r and MirrorAbout3 are required inputs.
	''' </summary>
	Private Function cPropFrame_SetSteelTee(Name As String, MatProp As String, T3 As Double, T2 As Double, Tf As Double, Tw As Double, r As Double, MirrorAbout3 As Boolean, Optional Color As Integer = -1, Optional Notes As String = "", Optional GUID As String = "") As Integer Implements cPropFrame.SetSteelTee
		Return ObjInner.SetSteelTee(Name,MatProp,T3,T2,Tf,Tw,r,MirrorAbout3,Color,Notes,GUID)
	End Function

	''' <summary>
	''' Returns one name count and eight ByRef arrays. All of them are outputs, since this call
	''' takes no Name input.
	''' </summary>
	Private Function cPropFrame_GetAllFrameProperties(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef PropType() As eFramePropType, ByRef t3() As Double, ByRef t2() As Double, ByRef tf() As Double, ByRef tw() As Double, ByRef t2b() As Double, ByRef tfb() As Double) As Integer Implements cPropFrame.GetAllFrameProperties
		Return ObjInner.GetAllFrameProperties(NumberNames,MyName,PropType,t3,t2,tf,tw,t2b,tfb)
	End Function
	
	''' <summary>
	''' The same nine outputs as GetAllFrameProperties, plus Area(). Each is a separate interface
	''' member, so both wrappers are needed for the Implements clauses to compile.
	''' </summary>
	Private Function cPropFrame_GetAllFrameProperties_2(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef PropType() As eFramePropType, ByRef t3() As Double, ByRef t2() As Double, ByRef tf() As Double, ByRef tw() As Double, ByRef t2b() As Double, ByRef tfb() As Double, ByRef Area() As Double) As Integer Implements cPropFrame.GetAllFrameProperties_2
		Return ObjInner.GetAllFrameProperties_2(NumberNames,MyName,PropType,t3,t2,tf,tw,t2b,tfb,Area)
	End Function
	''' <summary>
	''' Repeats GetRebarColumn's fourteen outputs and adds LongitCornerRebarSize, LongitRebarArea
	''' and LongitCornerRebarArea at the end.
	''' </summary>
	Private Function cPropFrame_GetRebarColumn_1(Name As String, ByRef MatPropLong As String, ByRef MatPropConfine As String, ByRef Pattern As Integer, ByRef ConfineType As Integer, ByRef Cover As Double, ByRef NumberCBars As Integer, ByRef NumberR3Bars As Integer, ByRef NumberR2Bars As Integer, ByRef RebarSize As String, ByRef TieSize As String, ByRef TieSpacingLongit As Double, ByRef Number2DirTieBars As Integer, ByRef Number3DirTieBars As Integer, ByRef ToBeDesigned As Boolean, ByRef LongitCornerRebarSize As String, ByRef LongitRebarArea As Double, ByRef LongitCornerRebarArea As Double) As Integer Implements cPropFrame.GetRebarColumn_1
		Return ObjInner.GetRebarColumn_1(Name,MatPropLong,MatPropConfine,Pattern,ConfineType,Cover,NumberCBars,NumberR3Bars,NumberR2Bars,RebarSize,TieSize,TieSpacingLongit,Number2DirTieBars,Number3DirTieBars,ToBeDesigned,LongitCornerRebarSize,LongitRebarArea,LongitCornerRebarArea)
	End Function

	''' <summary>
	''' Builds the base from an existing inner object, then the child adapter. Visual Basic requires
	''' the base constructor call to come first, so SafeProp below runs on an already initialised
	''' base.
	''' </summary>
	Sub New(objInner As Object)
        MyBase.New(objInner)
        ' Passes SafeProp a lambda that selects the SDShape member of the wrapped cPropFrame.
        ' Whatever SafeProp returns is passed straight to a wPropFrameSDShape constructor.
        m_SDShape = New wPropFrameSDShape(Me.SafeProp(Function(t) t.SDShape))
    End Sub
    ''' <summary>
    ''' Alternative construction from a channel name string instead of an inner object.
    ''' </summary>
    Sub New(channelName As String)
        MyBase.New(channelName)

        ' The child receives the very same channelName, so parent and child are built from one
        ' name. Changing one argument without the other would make them differ.
        m_SDShape = New wPropFrameSDShape(channelName)
    End Sub

End Class
''' <summary>
''' Second adapter, for shape-level calls. Each member takes Name and ShapeName as ByVal inputs,
''' returns every other value ByRef, and forwards them in order to ObjInner. The class holds no
''' fields of its own.
''' </summary>
Friend Class wPropFrameSDShape
    Inherits cWrapper(Of cPropFrameSDShape)
    Implements cPropFrameSDShape
    ''' <summary>
    ''' Bfb and Tfb come after Tw, and Rotation comes last.
    ''' </summary>
    Private Function cPropFrameSDShape_GetISection(Name As String, ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Bfb As Double, ByRef Tfb As Double, ByRef Rotation As Double) As Integer Implements cPropFrameSDShape.GetISection
        Return ObjInner.GetISection(Name, ShapeName, MatProp, PropName, Color, XCenter, YCenter, H, Bf, Tf, Tw, Bfb, Tfb, Rotation)
    End Function
    
    ''' <summary>
    ''' Same parameter layout as GetTee below. Only the inner method differs.
    ''' </summary>
    Private Function cPropFrameSDShape_GetAngle(Name As String, ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double) As Integer Implements cPropFrameSDShape.GetAngle
        Return ObjInner.GetAngle(Name, ShapeName, MatProp, PropName, Color, XCenter, YCenter, H, Bf, Tf, Tw, Rotation)
    End Function
    
    ''' <summary>
    ''' Has no MatProp, Color or PropName outputs. RebarSize and MatRebar come after Rotation.
    ''' </summary>
    Private Function cPropFrameSDShape_GetReinfCircle(Name As String, ShapeName As String, ByRef XCenter As Double, ByRef YCenter As Double, ByRef Diameter As Double, ByRef NumBars As Integer, ByRef Rotation As Double, ByRef RebarSize As String, ByRef MatRebar As String) As Integer Implements cPropFrameSDShape.GetReinfCircle
        Return ObjInner.GetReinfCircle(Name, ShapeName, XCenter, YCenter, Diameter, NumBars, Rotation, RebarSize, MatRebar)
    End Function
    
    ''' <summary>
    ''' NumberItems and two ByRef arrays. Each array can be replaced by an inner method that takes
    ''' it ByRef.
    ''' </summary>
    Private Function cPropFrameSDShape_GetReinfCorner(Name As String, ShapeName As String, ByRef NumberItems As Integer, ByRef PointNum() As Integer, ByRef RebarSize() As String) As Integer Implements cPropFrameSDShape.GetReinfCorner
        Return ObjInner.GetReinfCorner(Name, ShapeName, NumberItems, PointNum, RebarSize)
    End Function
    
    ''' <summary>
    ''' Four ByRef arrays: EdgeNum(), RebarSize(), Spacing() and Cover().
    ''' </summary>
    Private Function cPropFrameSDShape_GetReinfEdge(Name As String, ShapeName As String, ByRef NumberItems As Integer, ByRef EdgeNum() As Integer, ByRef RebarSize() As String, ByRef Spacing() As Double, ByRef Cover() As Double) As Integer Implements cPropFrameSDShape.GetReinfEdge
        Return ObjInner.GetReinfEdge(Name, ShapeName, NumberItems, EdgeNum, RebarSize, Spacing, Cover)
    End Function
    
    ''' <summary>
    ''' Two point pairs, then Spacing, RebarSize, the EndBars flag and MatRebar.
    ''' </summary>
    Private Function cPropFrameSDShape_GetReinfLine(Name As String, ShapeName As String, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef Spacing As Double, ByRef RebarSize As String, ByRef EndBars As Boolean, ByRef MatRebar As String) As Integer Implements cPropFrameSDShape.GetReinfLine
        Return ObjInner.GetReinfLine(Name, ShapeName, X1, Y1, X2, Y2, Spacing, RebarSize, EndBars, MatRebar)
    End Function
    
    ''' <summary>
    ''' H then W, Rotation, then MatRebar. There is no RebarSize output here.
    ''' </summary>
    Private Function cPropFrameSDShape_GetReinfRectangular(Name As String, ShapeName As String, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef W As Double, ByRef Rotation As Double, ByRef MatRebar As String) As Integer Implements cPropFrameSDShape.GetReinfRectangular
        Return ObjInner.GetReinfRectangular(Name, ShapeName, XCenter, YCenter, H, W, Rotation, MatRebar)
    End Function
    
    ''' <summary>
    ''' Only a position, a RebarSize and a MatRebar.
    ''' </summary>
    Private Function cPropFrameSDShape_GetReinfSingle(Name As String, ShapeName As String, ByRef XCenter As Double, ByRef YCenter As Double, ByRef RebarSize As String, ByRef MatRebar As String) As Integer Implements cPropFrameSDShape.GetReinfSingle
        Return ObjInner.GetReinfSingle(Name, ShapeName, XCenter, YCenter, RebarSize, MatRebar)
    End Function
    
    ''' <summary>
    ''' SSOverwrite comes after MatProp. The Reinf flag comes before the bar count and other rebar
    ''' outputs.
    ''' </summary>
    Private Function cPropFrameSDShape_GetSolidCircle(Name As String, ShapeName As String, ByRef MatProp As String, ByRef SSOverwrite As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef Diameter As Double, ByRef Reinf As Boolean, ByRef NumberBars As Integer, ByRef Rotation As Double, ByRef Cover As Double, ByRef RebarSize As String, ByRef MatRebar As String) As Integer Implements cPropFrameSDShape.GetSolidCircle
        Return ObjInner.GetSolidCircle(Name, ShapeName, MatProp, SSOverwrite, Color, XCenter, YCenter, Diameter, Reinf, NumberBars, Rotation, Cover, RebarSize, MatRebar)
    End Function
    
    ''' <summary>
    ''' Reinf follows Rotation here, and MatRebar comes last.
    ''' </summary>
    Private Function cPropFrameSDShape_GetSolidRect(Name As String, ShapeName As String, ByRef MatProp As String, ByRef SSOverwrite As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef W As Double, ByRef Rotation As Double, ByRef Reinf As Boolean, ByRef MatRebar As String) As Integer Implements cPropFrameSDShape.GetSolidRect
        Return ObjInner.GetSolidRect(Name, ShapeName, MatProp, SSOverwrite, Color, XCenter, YCenter, H, W, Rotation, Reinf, MatRebar)
    End Function
    
    ''' <summary>
    ''' Same parameter layout as GetAngle above.
    ''' </summary>
    Private Function cPropFrameSDShape_GetTee(Name As String, ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double) As Integer Implements cPropFrameSDShape.GetTee
        Return ObjInner.GetTee(Name, ShapeName, MatProp, PropName, Color, XCenter, YCenter, H, Bf, Tf, Tw, Rotation)
    End Function
    
    ''' <summary>
    ''' Adds both mirror flags after Rotation.
    ''' </summary>
    Private Function cPropFrameSDShape_GetConcreteL(Name As String, ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double, ByRef MirrorAbout2 As Boolean, ByRef MirrorAbout3 As Boolean) As Integer Implements cPropFrameSDShape.GetConcreteL
        Return ObjInner.GetConcreteL(Name, ShapeName, MatProp, PropName, Color, XCenter, YCenter, H, Bf, Tf, Tw, Rotation, MirrorAbout2, MirrorAbout3)
    End Function
    
    ''' <summary>
    ''' Only MirrorAbout3 follows Rotation.
    ''' </summary>
    Private Function cPropFrameSDShape_GetConcreteTee(Name As String, ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double, ByRef MirrorAbout3 As Boolean) As Integer Implements cPropFrameSDShape.GetConcreteTee
        Return ObjInner.GetConcreteTee(Name, ShapeName, MatProp, PropName, Color, XCenter, YCenter, H, Bf, Tf, Tw, Rotation, MirrorAbout3)
    End Function
    
    ''' <summary>
    ''' Builds this adapter from an inner object. The base holds it, and this class adds no state.
    ''' </summary>
    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' Builds this adapter from a channel name. wPropFrame passes its own channel name here.
    ''' </summary>
    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class
