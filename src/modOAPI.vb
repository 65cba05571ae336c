''' <summary>
''' Lets the process find the assemblies that the host program's file needs: an assembly that
''' can't be found otherwise is loaded from the folder of the file that Helper.CreateObject loaded.
''' </summary>
Friend Module modOAPI

    ''' <summary>
    ''' The folder of the host program's file; Nothing until Helper.CreateObject has loaded one.
    ''' </summary>
    Friend HostFolder As String

    Private m_HandlerAdded As Boolean
    Private ReadOnly m_Lock As New Object

    ''' <summary>
    ''' Called by wOAPI in each constructor; the handler is added once per process.
    ''' </summary>
    Friend Sub AddResolveEventHandler()
        SyncLock m_Lock
            If m_HandlerAdded Then Return
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf ResolveFromHostFolder
            m_HandlerAdded = True
        End SyncLock
    End Sub

    Private Function ResolveFromHostFolder(sender As Object, args As ResolveEventArgs) As Reflection.Assembly
        If HostFolder Is Nothing Then Return Nothing
        Dim path As String = IO.Path.Combine(HostFolder, New Reflection.AssemblyName(args.Name).Name & ".dll")
        If Not IO.File.Exists(path) Then Return Nothing
        Return Reflection.Assembly.LoadFrom(path)
    End Function

End Module
