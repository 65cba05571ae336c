Imports Xunit

''' <summary>
''' The rules the jobs rest on: how Helper creates a host program, the adapters under SapModel, and
''' the version gates.
''' </summary>
Public Class HelperTests

    ''' <summary>
    ''' Sets the setting HostObject's constructor reads for its reported API version, and clears it
    ''' in Finally so hosts created afterwards report the library's own version even when creation
    ''' throws.
    ''' </summary>
    Private Shared Function CreateHost(version As String) As cOAPI
        Environment.SetEnvironmentVariable("HOST_STANDIN_OAPI_VERSION", version)
        Try
            Return New Helper().CreateObject(JobTests.HostPath)
        Finally
            Environment.SetEnvironmentVariable("HOST_STANDIN_OAPI_VERSION", Nothing)
        End Try
    End Function

    <Fact>
    Public Sub CreateObjectProgIDOfAnUnknownProgIDFailsAsCreateObjectDoes()
        Dim helper As cHelper = New Helper
        ' No version setting is in force here, so a host reached by path or by the ProgId on
        ' HostObject is expected to report the library's own version.
        Assert.Equal(helper.GetOAPIVersionNumber(), helper.CreateObject(JobTests.HostPath).GetOAPIVersionNumber())
        Assert.Equal(helper.GetOAPIVersionNumber(), helper.CreateObjectProgID("HostStandIn.HostObject").GetOAPIVersionNumber())
        Assert.ThrowsAny(Of Exception)(Function() helper.CreateObjectProgID("NoSuch.Program"))
        Assert.ThrowsAny(Of Exception)(Function() helper.CreateObject(IO.Path.Combine(IO.Path.GetTempPath(), "NoSuchProgram.exe")))
    End Sub

    ''' <summary>Every API object under SapModel, at every depth, is an adapter.</summary>
    Friend Shared Sub AssertAdaptersBelow(parent As Object, api As Type, path As String)
        ' Walks every interface-typed property recursively; the path names the failing one, such
        ' as cOAPI.SapModel.File, and an adapter is told apart only by a type name starting with
        ' w.
        For Each prop In api.GetProperties().Where(Function(p) p.PropertyType.IsInterface)
            Dim child As Object = prop.GetValue(parent)
            Assert.True(child IsNot Nothing AndAlso child.GetType().Name.StartsWith("w"), path & "." & prop.Name)
            AssertAdaptersBelow(child, prop.PropertyType, path & "." & prop.Name)
        Next
    End Sub

    <Fact>
    Public Sub EveryPropertyUnderSapModelHandsOnAnAdapter()
        AssertAdaptersBelow(New Helper().CreateObject(JobTests.HostPath), GetType(cOAPI), "cOAPI")
    End Sub

    <Fact>
    Public Sub AHostProgramBelowAGatedVersionLacksThatMember()
        ' At version 1.0 the test expects -99 from a gated call and Nothing from a gated property,
        ' while an ungated code property stays present.
        Dim older As cSapModel = CreateHost("1.0").SapModel
        Assert.Equal(-99, older.SectCut.Delete("SC1"))
        Assert.Null(older.DesignCompositeColumn.AISC360_22)
        Assert.NotNull(older.DesignCompositeColumn.Eurocode_4_2004)

        Dim newer As cSapModel = CreateHost("2.007").SapModel
        ' At 2.007 Delete reaches HostStandIn's store, which returns 1 because this new host never
        ' added SC1.
        Assert.Equal(1, newer.SectCut.Delete("SC1"))
        Assert.NotNull(newer.DesignCompositeColumn.CSAS16_24)
        Assert.Null(newer.DesignCompositeColumn.KDS143100_2022)
    End Sub

End Class
