Imports System.Drawing
Imports System.Globalization
Imports System.Reflection
Imports Xunit

''' <summary>
''' Uses reflection to read every static non-public Bitmap property of My.Resources.Resources,
''' requiring exactly 101 such properties and a non-null value from each. A second test reads NOVO
''' with the pt-BR culture set and again with Culture reset to Nothing, which the Finally guarantees
''' even when an assertion fails.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EveryBitmapPropertyReturnsItsImage()
        Dim properties = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(101, properties.Count)
        For Each p In properties
            Assert.True(p.GetValue(Nothing) IsNot Nothing, p.Name)
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutImagesFallsBackToNeutral()
        Try
            My.Resources.Culture = New CultureInfo("pt-BR")
            Assert.NotNull(My.Resources.NOVO)
        Finally
            My.Resources.Culture = Nothing
        End Try
        Assert.NotNull(My.Resources.NOVO)
    End Sub
End Class
