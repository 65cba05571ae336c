' Stand-in for the host program's API objects, not the host program itself. One proxy answers for
' every API interface of cSapModel from one in-memory store; it computes no analysis or design.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Serialization.Formatters.Binary
Imports ETABSv1

''' <summary>
''' The model as the stand-in keeps it: the names recorded for each interface, and the arguments of
''' Add and Set calls, each under "interface|stem|key".
''' </summary>
<Serializable>
Friend Class ModelStore
    Public Names As New Dictionary(Of String, List(Of String))
    Public Records As New Dictionary(Of String, Dictionary(Of String, Object))
End Class

''' <summary>
''' The object behind cSapModel and every API object under it. A property that returns an API
''' interface hands back this same object, and each call goes to the model's store for its
''' interface. Several of these may share one model, one for each name it is published under.
''' </summary>
Friend Class ModelObjects
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly m_Model As Model

    Public Sub New(model As Model)
        MyBase.New(GetType(MarshalByRefObject))
        m_Model = model
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType.IsInterface AndAlso fromType.Assembly Is GetType(cOAPI).Assembly
    End Function

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        Dim callMessage = DirectCast(msg, IMethodCallMessage)
        Dim method = DirectCast(callMessage.MethodBase, MethodInfo)
        Dim args As Object() = callMessage.Args
        Dim result As Object = Nothing
        If method.ReturnType.IsInterface Then
            result = GetTransparentProxy()
        ElseIf method.DeclaringType.Assembly Is GetType(cOAPI).Assembly Then
            Dim code As Integer = m_Model.Call(method, args)
            If method.ReturnType Is GetType(Integer) Then result = code
        End If
        If result Is Nothing AndAlso method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
            result = Activator.CreateInstance(method.ReturnType)
        End If
        Return New ReturnMessage(result, args, args.Length, callMessage.LogicalCallContext, callMessage)
    End Function

End Class

''' <summary>
''' The in-memory model: what the calls on every API object put in and read back.
''' </summary>
Friend Class Model

    Private m_Store As New ModelStore
    Private m_FilePath As String = ""

    Friend Function [Call](method As MethodInfo, args As Object()) As Integer
        SyncLock Me
            If method.DeclaringType Is GetType(cFile) Then Return FileCall(method.Name, args)
            Return StoreCall(method, args)
        End SyncLock
    End Function

    ''' <summary>
    ''' Save writes the store to the file named (or the one last named), OpenFile reads it back,
    ''' GetFilePath gives that file's folder, and a new model starts an empty store.
    ''' </summary>
    Friend Function FileCall(name As String, args As Object()) As Integer
        Select Case name
            Case "NewBlank", "NewSteelDeck", "NewGridOnly"
                m_Store = New ModelStore
                m_FilePath = ""
            Case "Save"
                Dim path As String = If(String.IsNullOrEmpty(CStr(args(0))), m_FilePath, CStr(args(0)))
                If path = "" Then Return 1
                Using stream = IO.File.Create(path)
                    Call New BinaryFormatter().Serialize(stream, m_Store)
                End Using
                m_FilePath = IO.Path.GetFullPath(path)
            Case "OpenFile"
                If Not IO.File.Exists(CStr(args(0))) Then Return 1
                Using stream = IO.File.OpenRead(CStr(args(0)))
                    m_Store = DirectCast(New BinaryFormatter().Deserialize(stream), ModelStore)
                End Using
                m_FilePath = IO.Path.GetFullPath(CStr(args(0)))
            Case "GetFilePath"
                If m_FilePath = "" Then Return 1
                args(0) = IO.Path.GetDirectoryName(m_FilePath)
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Elements are read from the object of the same name, and SD shapes from their section.
    ''' </summary>
    Private Shared ReadOnly SharedStores As New Dictionary(Of String, String) From {
        {"cAreaElm", "cAreaObj"}, {"cLineElm", "cFrameObj"}, {"cPropFrameSDShape", "cPropFrame"}}

    Private Function StoreCall(method As MethodInfo, args As Object()) As Integer
        Dim ps As ParameterInfo() = method.GetParameters()
        Dim iface As String = method.DeclaringType.Name
        If SharedStores.ContainsKey(iface) Then iface = SharedStores(iface)
        If Not m_Store.Names.ContainsKey(iface) Then m_Store.Names(iface) = New List(Of String)
        Dim names As List(Of String) = m_Store.Names(iface)
        Dim keyed As Boolean = ps.Length > 0 AndAlso ps(0).ParameterType Is GetType(String)
        Dim key As String = If(keyed, CStr(args(0)), "*")
        Select Case True
            Case method.Name = "Count"
                Return names.Count
            Case method.Name = "GetNameList"
                HandBack(ps, args, 0, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {{"MyName", names.ToArray()}})
            Case method.Name = "Delete"
                If Not names.Remove(key) Then Return 1
                For Each recordKey In RecordKeys(iface, key)
                    m_Store.Records.Remove(recordKey)
                Next
            Case method.Name = "ChangeName"
                Dim index As Integer = names.IndexOf(key)
                If index < 0 OrElse names.Contains(CStr(args(1))) Then Return 1
                names(index) = CStr(args(1))
                For Each recordKey In RecordKeys(iface, key)
                    m_Store.Records(recordKey.Substring(0, recordKey.Length - key.Length) & CStr(args(1))) = m_Store.Records(recordKey)
                    m_Store.Records.Remove(recordKey)
                Next
            Case method.Name.StartsWith("Add")
                Dim nameIndex As Integer = Array.FindIndex(ps, Function(p) p.Name = "Name")
                If nameIndex < 0 Then nameIndex = Array.FindIndex(ps, Function(p) p.ParameterType Is GetType(String))
                If nameIndex < 0 Then Return 0
                Dim userIndex As Integer = Array.FindIndex(ps, Function(p) p.Name = "UserName")
                If userIndex >= 0 AndAlso Not String.IsNullOrEmpty(CStr(args(userIndex))) Then args(nameIndex) = args(userIndex)
                If String.IsNullOrEmpty(CStr(args(nameIndex))) AndAlso ps(nameIndex).ParameterType.IsByRef Then
                    Dim number As Integer = names.Count + 1
                    While names.Contains(CStr(number))
                        number += 1
                    End While
                    args(nameIndex) = CStr(number)
                End If
                If names.Contains(CStr(args(nameIndex))) Then Return 1
                names.Add(CStr(args(nameIndex)))
                m_Store.Records(iface & "||" & CStr(args(nameIndex))) = Arguments(ps, args)
            Case method.Name.StartsWith("Set")
                If keyed AndAlso Not names.Contains(key) Then names.Add(key)
                m_Store.Records(iface & "|" & method.Name.Substring(3) & "|" & key) = Arguments(ps, args)
                m_Store.Records(iface & "|" & method.Name.Substring(3) & "|*") = Arguments(ps, args)
            Case method.Name.StartsWith("Get")
                Dim found As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For Each recordKey In {iface & "||" & key, iface & "|" & method.Name.Substring(3) & "|" & key}
                    If m_Store.Records.ContainsKey(recordKey) Then
                        For Each pair In m_Store.Records(recordKey)
                            found(pair.Key) = pair.Value
                        Next
                    End If
                Next
                If keyed AndAlso found.Count = 0 AndAlso Not names.Contains(key) Then Return 1
                HandBack(ps, args, If(keyed, 1, 0), found)
        End Select
        Return 0
    End Function

    ''' <summary>The keys of every record of that name in that interface's store.</summary>
    Private Function RecordKeys(iface As String, key As String) As List(Of String)
        Return m_Store.Records.Keys.Where(Function(k) k.StartsWith(iface & "|") AndAlso k.EndsWith("|" & key)).ToList()
    End Function

    Private Shared Function Arguments(ps As ParameterInfo(), args As Object()) As Dictionary(Of String, Object)
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To ps.Length - 1
            values(ps(i).Name) = If(TypeOf args(i) Is Array, DirectCast(args(i), Array).Clone(), args(i))
        Next
        Return values
    End Function

    ''' <summary>
    ''' Writes each stored value into the ByRef parameter of the same name where its type fits. A
    ''' count parameter (Number..., Num...) with no value of its own gets the length of the first
    ''' array handed back.
    ''' </summary>
    Private Shared Sub HandBack(ps As ParameterInfo(), args As Object(), first As Integer, values As Dictionary(Of String, Object))
        Dim firstArray As Array = Nothing
        For i As Integer = first To ps.Length - 1
            Dim target As Type = ps(i).ParameterType.GetElementType()
            Dim value As Object = Nothing
            If Not ps(i).ParameterType.IsByRef OrElse Not values.TryGetValue(ps(i).Name, value) OrElse value Is Nothing Then Continue For
            If target.IsInstanceOfType(value) Then
                args(i) = If(TypeOf value Is Array, DirectCast(value, Array).Clone(), value)
            ElseIf (target.IsEnum OrElse target.IsPrimitive) AndAlso (value.GetType().IsEnum OrElse value.GetType().IsPrimitive) Then
                args(i) = If(target.IsEnum, [Enum].ToObject(target, value), Convert.ChangeType(value, target))
            End If
            If firstArray Is Nothing AndAlso TypeOf args(i) Is Array Then firstArray = DirectCast(args(i), Array)
        Next
        If firstArray Is Nothing Then Return
        For i As Integer = first To ps.Length - 1
            If ps(i).ParameterType Is GetType(Integer).MakeByRefType() AndAlso ps(i).Name.StartsWith("Num") AndAlso Not values.ContainsKey(ps(i).Name) Then
                args(i) = firstArray.Length
            End If
        Next
    End Sub

End Class
