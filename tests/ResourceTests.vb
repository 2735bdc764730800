''' <summary>
''' Uses reflection to check that every resource property of the generated resources class yields a
''' value of its declared type, and each bitmap a nonzero area, both under the default culture and
''' under fr-FR.
''' </summary>
Public Class ResourceTests

    Private Shared Sub AssertEveryResourceLoads()
        Dim count As Integer = 0
        For Each p In GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            If p.Name = "ResourceManager" OrElse p.Name = "Culture" Then Continue For
            Dim value As Object = p.GetValue(Nothing)
            ' InstanceOf fails on Nothing, so a missing resource fails here too.
            Assert.That(value, [Is].InstanceOf(p.PropertyType), p.Name)
            If TypeOf value Is Drawing.Bitmap Then
                Assert.That(CType(value, Drawing.Bitmap).Width * CType(value, Drawing.Bitmap).Height, [Is].GreaterThan(0), p.Name)
            End If
            count += 1
        Next
        Assert.That(count, [Is].EqualTo(31))
    End Sub

    <Test>
    Public Sub EveryResourceHasItsDeclaredType()
        AssertEveryResourceLoads()
    End Sub

    <Test>
    Public Sub CultureWithoutItsOwnSetFallsBackToTheNeutralSet()
        My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Try
            AssertEveryResourceLoads()
        Finally
            ' Resetting in Finally keeps fr-FR from leaking into later tests.
            My.Resources.Culture = Nothing
        End Try
    End Sub

End Class
