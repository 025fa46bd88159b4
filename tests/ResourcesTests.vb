''' <summary>
''' Checks the resource class through reflection and sample lookups. Each static non-public property
''' other than ResourceManager and Culture must return a non-null value of its declared type. Both
''' font properties must match the font file copied beside the tests, and a culture without its own
''' resources must fall back to the neutral ones.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryPropertyReturnsItsDeclaredType()
        Dim props = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.Name <> "ResourceManager" AndAlso p.Name <> "Culture").ToList()
        Assert.Equal(1495, props.Count)
        For Each p In props
            Dim value = p.GetValue(Nothing)
            Assert.True(value IsNot Nothing, p.Name & " returned Nothing")
            Assert.IsType(p.PropertyType, value)
            ' Images and icons are disposed as soon as they are checked, which releases their
            ' handles one property at a time.
            If TypeOf value Is IDisposable Then DirectCast(value, IDisposable).Dispose()
        Next
    End Sub

    <Fact>
    Public Sub FontPropertiesReturnTheFontFile()
        Dim font = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "digital-7.ttf"))
        Assert.Equal(font, My.Resources.digital_7)
        Assert.Equal(font, My.Resources.digital_71)
    End Sub

    <Fact>
    Public Sub CultureWithoutResourcesFallsBackToNeutral()
        My.Resources.Culture = New CultureInfo("pt-PT")
        Try
            Assert.Equal(New Size(16, 16), My.Resources.LogoPrincipal.Size)
            Assert.Equal("", My.Resources.Trace)
        Finally
            ' Culture is shared static state, so resetting it here stops the pt-PT setting from
            ' leaking into later tests.
            My.Resources.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub UnknownNameGivesNothing()
        Assert.Null(My.Resources.ResourceManager.GetObject("no_such_name"))
    End Sub

End Class
