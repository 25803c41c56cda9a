Imports System.IO
Imports CHEQUE_EXPRESS
Imports Microsoft.Win32

''' <summary>
''' Exporter / Importer l'ensemble des données: the settings go to a JSON file and come back from
''' it; the program then closes without saving over them.
''' </summary>
Public Class ExportImportTests

    <Fact>
    Public Sub Export_PuisImport_RendLesDonnees()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' Str(1) gives " 1" with a leading space, so the key is " 1". The restore check reads back
        ' the same key.
        SaveSetting("AppNames", "nor", Str(1), "Jean Dupont")
        ' Values of other kinds than text come back with their kind and value.
        Dim essai = "Software\VB and VBA Program Settings\AppNames\essai"
        ' These values are written to the key that SaveSetting itself uses for this section. An
        ' Integer is stored as DWord, a Long with QWord forced, a Byte array as binary, a String
        ' array as multi-string, and a date-like text as plain text. Export and import must keep
        ' each kind.
        Using cle = Registry.CurrentUser.CreateSubKey(essai)
            cle.SetValue("nombre", 42)
            cle.SetValue("grand", 5000000000L, RegistryValueKind.QWord)
            cle.SetValue("octets", New Byte() {1, 2, 3})
            cle.SetValue("lignes", New String() {"a", "b"})
            cle.SetValue("date", "2025-03-15T10:30:00")
        End Using
        ' The file gets a GUID name, so separate runs never share a file.
        Dim fichier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".json")
        Dim fenetre As New Export_Import()
        fenetre.Show()

        ChoisirFichier(fichier)
        ' Fermer_Messages runs every time the message loop goes idle, also while a modal box from
        ' the export or import is open. It is detached once both clicks are done.
        AddHandler Application.Idle, AddressOf Fermer_Messages
        fenetre.Button24.PerformClick()
        Assert.Contains("Jean Dupont", File.ReadAllText(fichier))

        ' The setting and the whole test key are deleted first. Otherwise the checks after the
        ' import could pass on values left over from before the export.
        DeleteSetting("AppNames", "nor")
        Registry.CurrentUser.DeleteSubKeyTree(essai)
        ChoisirFichier(fichier)
        fenetre.Button25.PerformClick()
        RemoveHandler Application.Idle, AddressOf Fermer_Messages
        Assert.Equal("Jean Dupont", GetSetting("AppNames", "nor", Str(1), ""))
        Using cle = Registry.CurrentUser.OpenSubKey(essai)
            ' 5000000000 is above the Int32 maximum of 2147483647, so it must come back as QWord.
            ' Both values are widened with CLng so the two arrays compare as Long.
            Assert.Equal({RegistryValueKind.DWord, RegistryValueKind.QWord}, {cle.GetValueKind("nombre"), cle.GetValueKind("grand")})
            Assert.Equal({42L, 5000000000L}, {CLng(cle.GetValue("nombre")), CLng(cle.GetValue("grand"))})
            Assert.Equal(New Byte() {1, 2, 3}, cle.GetValue("octets"))
            Assert.Equal(New String() {"a", "b"}, cle.GetValue("lignes"))
            ' The date-like value must come back exactly as the same text, not as a converted
            ' date.
            Assert.Equal("2025-03-15T10:30:00", cle.GetValue("date"))
        End Using
        ' The import sets this flag. Then closing saves nothing over the imported settings, as
        ' FermetureApresImport_NeSauveRien shows.
        Assert.True(f.RESTAURE_EXIT)
        FermerTout()
    End Sub
End Class
