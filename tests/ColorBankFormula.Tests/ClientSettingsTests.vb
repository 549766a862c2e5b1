Imports ColorBankFormula.QUASAZO_WebMethod
Imports Xunit

''' <summary>
''' These tests check that UseDefaultCredentials follows Url. It is true at the default localhost
''' address and false after a move elsewhere, unless it was chosen explicitly.
''' </summary>
Public Class ClientSettingsTests
    <Fact>
    Public Sub ConstructorTakesSettingsAddressAndUrlSetterDropsDefaultCredentialsForRemoteAddress()
        Dim client As New QUASAZO_SERVICE()
        Assert.Equal("http://localhost:8089/QUASAZO_SERVICE.asmx", client.Url)
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://127.0.0.1:8089/QUASAZO_SERVICE.asmx"
        Assert.False(client.UseDefaultCredentials)
        Assert.Equal("http://127.0.0.1:8089/QUASAZO_SERVICE.asmx", client.Url)
    End Sub

    <Fact>
    Public Sub ExplicitUseDefaultCredentialsSurvivesMoveToRemoteAddress()
        Dim client As New QUASAZO_SERVICE()
        ' Setting the flag through the client's own property counts as an explicit choice, so the
        ' next change of Url keeps it.
        client.UseDefaultCredentials = True
        client.Url = "http://127.0.0.1:8089/QUASAZO_SERVICE.asmx"
        Assert.True(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub RemoteSettingsAddressTreatsCredentialsAsChosen()
        Dim settings = QUASAZO_WebMethod.My.MySettings.Default
        Dim saved = settings.ColorBankFormula_QUASAZO_WebMethod_QUASAZO_SERVICE
        ' Writing through the settings indexer makes the constructor start at a remote address.
        ' The Finally block restores the old value, because other tests expect localhost and the
        ' settings object is shared.
        settings("ColorBankFormula_QUASAZO_WebMethod_QUASAZO_SERVICE") = "http://127.0.0.1:8089/QUASAZO_SERVICE.asmx"
        Try
            Dim client As New QUASAZO_SERVICE()
            Assert.False(client.UseDefaultCredentials)
            ' The base property leaves the flag alone, so only the constructor's choice keeps this.
            CType(client, System.Web.Services.Protocols.SoapHttpClientProtocol).UseDefaultCredentials = True
            ' Moving back to localhost and then to another remote port must both leave the flag
            ' true.
            client.Url = "http://localhost:8089/QUASAZO_SERVICE.asmx"
            client.Url = "http://127.0.0.1:8090/QUASAZO_SERVICE.asmx"
            Assert.True(client.UseDefaultCredentials)
        Finally
            settings("ColorBankFormula_QUASAZO_WebMethod_QUASAZO_SERVICE") = saved
        End Try
    End Sub
End Class
