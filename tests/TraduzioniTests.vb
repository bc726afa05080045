Imports Blog.Localizer
Imports Xunit

Public Class TraduzioniTests

    <Fact>
    Public Sub TraduceUnaChiaveInItalianoEInglese()
        Assert.Equal("Nome utente o password errati", Traduzioni.Traduci("login.pwserr", "it"))
        Assert.Equal("Wrong user name or password", Traduzioni.Traduci("login.pwserr", "EN"))
    End Sub

    <Fact>
    Public Sub UnaChiaveContenutaInUnaPiuLungaDaIlSuoTesto()
        Assert.Equal("Exit", Traduzioni.Traduci("common.esci", "en"))
        Assert.Equal("Close the current list", Traduzioni.Traduci("common.esci.hint", "en"))
    End Sub

    <Fact>
    Public Sub UnaLinguaSconosciutaDaStringaVuota()
        Assert.Equal("", Traduzioni.Traduci("common.esci", "fr"))
    End Sub

End Class
