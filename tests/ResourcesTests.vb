''' <summary>
''' Checks the resource accessors through reflection, and checks that a culture without its own
''' resources falls back to neutral values.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryPropertyReturnsItsValue()
        ' The type filter leaves out members such as Culture, so exactly 100 string or bitmap
        ' accessors must remain.
        Dim props = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(String) OrElse p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(100, props.Count)
        For Each p In props
            Dim value = p.GetValue(Nothing)
            If p.PropertyType Is GetType(String) Then
                Assert.False(String.IsNullOrEmpty(CStr(value)), p.Name)
            Else
                Assert.True(TypeOf value Is Bitmap, p.Name)
            End If
        Next
    End Sub

    <Fact>
    Public Sub CultureWithoutResourcesFallsBackToNeutral()
        Assert.Equal("Errore", My.Resources.Errore)
        My.Resources.Culture = New CultureInfo("de-DE")
        Try
            Assert.Equal("m³", My.Resources.UnitaM3)
        Finally
            ' Resetting Culture to Nothing makes later lookups use the current UI culture again.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
