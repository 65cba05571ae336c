Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Xunit

Public Class EnumTests

    <Fact>
    Public Sub EachBridgeDesignRatingResultIsItsDispIdMinusOne()
        For Each member As FieldInfo In GetType(eBridgeResponseDesignRating).GetFields(BindingFlags.Public Or BindingFlags.Static)
            ' Each public static field is one enum member, so a member marked DispId 5 must hold
            ' 4; putting the name into both strings makes a failure show which member.
            Dim expected As Integer = member.GetCustomAttribute(Of DispIdAttribute)().Value - 1
            Assert.Equal(member.Name & " = " & expected, member.Name & " = " & CInt(member.GetValue(Nothing)))
        Next
    End Sub

End Class
