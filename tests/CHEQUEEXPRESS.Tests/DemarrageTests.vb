''' <summary>
''' Checks a new user's first start: the title offers ten trial runs, the licence status is 1 and
''' the third bank in the list is selected.
''' </summary>
Public Class DemarrageTests
    <Fact>
    Public Sub PremierDemarrage_EssaiDeDixEtBanqueParDefaut()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Assert.Equal("Chèque Express - Version d'évaluation - 10 essais restants", f.Text)
        Assert.Equal(1S, f.STATUTLICENCE)
        Assert.Equal(2, f.ComboBanque.SelectedIndex)
        FermerTout()
    End Sub
End Class
