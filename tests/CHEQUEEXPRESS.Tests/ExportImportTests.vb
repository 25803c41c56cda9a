Imports System.IO
Imports CHEQUE_EXPRESS

''' <summary>
''' Exporter / Importer l'ensemble des données: the settings go to a JSON file and come back from
''' it; the program then closes without saving over them.
''' </summary>
Public Class ExportImportTests

    <Fact>
    Public Sub Export_PuisImport_RendLesDonnees()
        NouvelUtilisateur()
        Dim f = Demarrer()
        SaveSetting("AppNames", "nor", Str(1), "Jean Dupont")
        Dim fichier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".json")
        Dim fenetre As New Export_Import()
        fenetre.Show()

        ChoisirFichier(fichier)
        AddHandler Application.Idle, AddressOf Fermer_Message
        fenetre.Button24.PerformClick()
        Assert.Contains("Jean Dupont", File.ReadAllText(fichier))

        DeleteSetting("AppNames", "nor")
        ChoisirFichier(fichier)
        fenetre.Button25.PerformClick()
        RemoveHandler Application.Idle, AddressOf Fermer_Message
        Assert.Equal("Jean Dupont", GetSetting("AppNames", "nor", Str(1), ""))
        Assert.True(f.RESTAURE_EXIT)
        FermerTout()
    End Sub

    ''' <summary>Closes the message box that tells how the export or the import went.</summary>
    Private Sub Fermer_Message(sender As Object, e As EventArgs)
        For Each m In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            m.DialogResult = DialogResult.OK
        Next
    End Sub
End Class
