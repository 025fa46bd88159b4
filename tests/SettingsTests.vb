''' <summary>
''' Checks that the connection-string setting reads back exactly the default string it is expected
''' to hold.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ConnectionStringReturnsItsDefault()
        Assert.Equal("Data Source=DEVSERVER\BE_SQL2016;Initial Catalog=BeProd_BELVADOR;Persist Security Info=True;User ID=sa;Password=<password>",
                     My.Settings.BeProd_BELVADORConnectionString)
    End Sub

End Class
