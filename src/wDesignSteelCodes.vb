' Seven wrapper classes, one per steel design code, each pass the preference and overwrite
' accessors of their interface through unchanged to an inner object held by the generic base
' cWrapper. Each class inherits cWrapper(Of T) and also implements that same T, so an instance can
' be used wherever the interface is expected. Each implementing method calls the same-named member
' on ObjInner with the same arguments and returns that call's integer result without checking it.
' None of the classes keeps state of its own; both constructors hand their argument straight to
' the base.
Option Strict On
Option Explicit On

''' <summary>
''' The four interface members are declared Private, so callers can reach them only through a
''' variable typed as cDStIndian_IS_800_2007, not through the class type.
''' </summary>
Friend Class wDStIndian_IS_800_2007
    Inherits cWrapper(Of cDStIndian_IS_800_2007)
    Implements cDStIndian_IS_800_2007

    ''' <summary>
    ''' Value and ProgDet are ByRef here and are passed on as ByRef, so whatever the inner call
    ''' writes to them reaches the original caller's variables.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStIndian_IS_800_2007.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStIndian_IS_800_2007.GetPreference

        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' When a caller leaves out ItemType, this wrapper's default, eItemType.Objects, is filled in
    ''' and passed on explicitly. Any default declared on the inner side is therefore never used
    ''' through this path.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStIndian_IS_800_2007.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStIndian_IS_800_2007.SetPreference

        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' The two constructors are overloads. A String argument binds to the channelName overload
    ''' because String is a closer match than Object. To wrap an object that is itself a String,
    ''' cast it to Object first.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class

''' <summary>
''' This class has the same shape as the other single-value wrappers: a Double value per item, plus
''' a ProgDet flag on overwrite reads.
''' </summary>
Friend Class wDStItalianNTC2008S
    Inherits cWrapper(Of cDStItalianNTC2008S)
    Implements cDStItalianNTC2008S

    ''' <summary>
    ''' The return code and both ByRef outputs come straight from the inner call. Nothing is
    ''' validated or translated here.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStItalianNTC2008S.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStItalianNTC2008S.GetPreference

        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStItalianNTC2008S.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStItalianNTC2008S.SetPreference

        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class

''' <summary>
''' This is a pass-through wrapper. Its behaviour matches the IS 800 wrapper above member for
''' member; only the interface type differs.
''' </summary>
Friend Class wDStNewZealand_NZS3404_97
    Inherits cWrapper(Of cDStNewZealand_NZS3404_97)
    Implements cDStNewZealand_NZS3404_97

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStNewZealand_NZS3404_97.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStNewZealand_NZS3404_97.GetPreference

        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Omitting ItemType again forwards eItemType.Objects.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStNewZealand_NZS3404_97.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStNewZealand_NZS3404_97.SetPreference

        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class

''' <summary>
''' Forwarding wrapper for the 2011 interface. It is kept as a separate class from the 2017 one
''' because each implements a distinct interface type.
''' </summary>
Friend Class wDStSP16_13330_2011
    Inherits cWrapper(Of cDStSP16_13330_2011)
    Implements cDStSP16_13330_2011

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStSP16_13330_2011.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStSP16_13330_2011.GetPreference

        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStSP16_13330_2011.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStSP16_13330_2011.SetPreference

        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class

''' <summary>
''' This is the same forwarding pattern as the wrappers above. It has no state and no logic beyond
''' delegation.
''' </summary>
Friend Class wDStCanadian_S16_14
    Inherits cWrapper(Of cDStCanadian_S16_14)
    Implements cDStCanadian_S16_14

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStCanadian_S16_14.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStCanadian_S16_14.GetPreference

        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStCanadian_S16_14.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStCanadian_S16_14.SetPreference

        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class

''' <summary>
''' This wrapper differs from the others because every value travels as a pair: a text part and a
''' numeric part. Its signatures therefore do not match the single-Double wrappers, and callers must
''' supply or receive both parts.
''' </summary>
Friend Class wDStItalianNTC2018S
    Inherits cWrapper(Of cDStItalianNTC2018S)
    Implements cDStItalianNTC2018S

    ''' <summary>
    ''' Both textValue and numericValue are ByRef. A read fills the caller's String and Double in
    ''' one call, and ProgDet comes back the same way.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef textValue As String, ByRef numericValue As Double, ByRef ProgDet As Boolean) As Integer Implements cDStItalianNTC2018S.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, textValue, numericValue, ProgDet)
    End Function

    ''' <summary>
    ''' The parameter is spelled textvalue here but textValue elsewhere. Visual Basic names are
    ''' case-insensitive, so the difference has no effect.
    ''' </summary>
    Private Function GetPreference(Item As Integer, ByRef textvalue As String, ByRef numericValue As Double) As Integer Implements cDStItalianNTC2018S.GetPreference

        Return ObjInner.GetPreference(Item, textvalue, numericValue)
    End Function

    ''' <summary>
    ''' Both parts are forwarded together with ItemType. If ItemType is omitted, eItemType.Objects
    ''' is sent.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, textValue As String, numericValue As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStItalianNTC2018S.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, textValue, numericValue, ItemType)
    End Function

    ''' <summary>
    ''' The write sends the text and numeric parts in a single inner call, so they cannot be set
    ''' separately through this wrapper.
    ''' </summary>
    Private Function SetPreference(Item As Integer, textValue As String, numericValue As Double) As Integer Implements cDStItalianNTC2018S.SetPreference

        Return ObjInner.SetPreference(Item, textValue, numericValue)
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class

''' <summary>
''' Forwarding wrapper for the 2017 interface. Its members mirror the 2011 wrapper exactly, with
''' single Double values.
''' </summary>
Friend Class wDStSP16_13330_2017
    Inherits cWrapper(Of cDStSP16_13330_2017)
    Implements cDStSP16_13330_2017

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStSP16_13330_2017.GetOverwrite

        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStSP16_13330_2017.GetPreference

        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStSP16_13330_2017.SetOverwrite

        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStSP16_13330_2017.SetPreference

        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' As in every class here, the Object overload receives an existing inner object, while the
    ''' String overload leaves it to the base constructor to deal with the channel name.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class
