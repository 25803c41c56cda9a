' Copies the registry branch Software\VB and VBA Program Settings\AppNames under the current user
' to a JSON file, and writes such a file back. On export, ExportRegistryKey walks the branch
' recursively into nested dictionaries, each holding a "Values" entry and a "SubKeys" entry, and
' Newtonsoft serializes the result indented. On import, the file is parsed into a JObject.
' ConvertJObjectToDictionary and ConvertJArrayToList turn it back into plain dictionaries, lists
' and scalars, and ImportRegistryKey replays that tree into the registry, choosing each value's
' kind from the shape of its data. Both buttons report the outcome to the user and to
' Form1.EnvoyerPHP, and a successful import ends the application.
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO

Public Class Export_Import
    ''' <summary>
    ''' Closes the form without exporting or importing anything.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        '====================================================================
        '  EXPORT CHEQUE EXPRESS - DONNÉES LOGICIEL UNIQUEMENT
        '  Format JSON pour sauvegarde
        '====================================================================

        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.Filter = "Fichiers JSON (*.json)|*.json|Tous les fichiers (*.*)|*.*"
        saveFileDialog.Title = "Choisissez un fichier pour sauvegarder l'export"
        saveFileDialog.DefaultExt = "json"
        saveFileDialog.FileName = "export.json"

        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            Dim filePath As String = saveFileDialog.FileName
            ' The import handler uses the same path, so an exported file restores into the same
            ' place.
            Dim basePath As String = "Software\VB and VBA Program Settings\AppNames"

            Try
                ' Export JSON
                Dim jsonOutput As String = JsonConvert.SerializeObject(ExportRegistryKey(Registry.CurrentUser, basePath), Formatting.Indented)

                ' Écriture du fichier
                File.WriteAllText(filePath, jsonOutput)
                ' Reached only when the whole tree was read and written; a missing root key throws
                ' out of ExportRegistryKey into the Catch below.
                MsgBox("Export réussi vers : " & filePath, MsgBoxStyle.Information)
                Form1.EnvoyerPHP("Export_réussi")

            Catch ex As Exception
                MsgBox("Erreur lors de l'export : " & ex.Message, MsgBoxStyle.Exclamation)
                ' The exception text follows a pipe, so the status and the detail travel in one
                ' string.
                Form1.EnvoyerPHP("Erreur_Export|" & ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Returns a Dictionary with two keys, "Values" (name to data) and "SubKeys" (name to this same
    ''' structure), built depth-first; the Using block closes each key once its subtree has been
    ''' read.
    ''' </summary>
    Function ExportRegistryKey(baseKey As Microsoft.Win32.RegistryKey, keyPath As String) As Object
        Dim resultDict As New Dictionary(Of String, Object)()

        ' OpenSubKey with no writable flag opens the key read-only; keyPath is relative to
        ' baseKey, so recursive calls pass only the child name.
        Using key As Microsoft.Win32.RegistryKey = baseKey.OpenSubKey(keyPath)
            If key Is Nothing Then
                MsgBox("Impossible d'exporter les paramètres", MsgBoxStyle.Critical)
                ' The user sees this message, and the caller's Catch then shows a second one
                ' containing this text.
                Throw New Exception("Clé introuvable : " & keyPath)
            End If

            ' Lire les valeurs de la clé
            Dim values As New Dictionary(Of String, Object)()
            ' GetValue returns a DWORD as Integer, a QWORD as Long and a multi-string as String(),
            ' which the serializer writes as a number or as an array of texts.
            For Each valueName As String In key.GetValueNames()
                values(valueName) = key.GetValue(valueName)
                ' A binary value goes out as a list of numbers, not as base64 text, so that the
                ' import can tell it from a string.
                If TypeOf values(valueName) Is Byte() Then values(valueName) = Array.ConvertAll(CType(values(valueName), Byte()), Function(b) CInt(b))
            Next
            resultDict("Values") = values

            ' Lire les sous-clés
            Dim subKeys As New Dictionary(Of String, Object)()
            For Each subKeyName As String In key.GetSubKeyNames()
                ' The open parent key is the base for the child, so the child opens relative to it
                ' and closes before the next sibling opens.
                subKeys(subKeyName) = ExportRegistryKey(key, subKeyName)
            Next
            resultDict("SubKeys") = subKeys
        End Using

        Return resultDict
    End Function

    ''' <summary>
    ''' Merges the file over the current branch: values and subkeys that are not in the file stay in
    ''' place.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        '====================================================================
        '  IMPORT CHEQUE EXPRESS - DONNÉES LOGICIEL UNIQUEMENT
        '  Fonctionne avec le format JSON d'export
        '====================================================================

        Dim sfilepath As String
        Dim initdir As String

        ' Répertoire initial = Documents
        initdir = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' Propriétés du dialogue d’ouverture
        With OpenFileDialog1
            .FileName = ""
            .Title = "Ouvrir"
            .Multiselect = False
            .CheckFileExists = True
            .AddExtension = True
            ' Starts in the user's Documents folder; no filter is set, so any file can be picked.
            .InitialDirectory = initdir
        End With

        ' Affichage du dialogue et récupération du fichier sélectionné
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            sfilepath = OpenFileDialog1.FileName
        Else
            Exit Sub '== Sortie si on appuie sur Annuler
        End If

        Dim basePath As String = "Software\VB and VBA Program Settings\AppNames"

        Try
            ' Lecture du fichier JSON
            Dim jsonContent As String = File.ReadAllText(sfilepath)

            ' Parsing du JSON
            ' Strings are read as they are: a date-like text stays text.
            Dim json = JObject.Load(New JsonTextReader(New StringReader(jsonContent)) With {.DateParseHandling = DateParseHandling.None})
            ' Parsing and conversion finish before the first registry write, so malformed JSON
            ' fails with the registry unchanged.
            Dim dict As Dictionary(Of String, Object) = ConvertJObjectToDictionary(json)

            ' Import dans le registre
            ImportRegistryKey(Registry.CurrentUser, basePath, dict)

            '------------------------------------------------------------------
            '   Action d'import réussi : notifications
            '------------------------------------------------------------------
            Form1.EnvoyerPHP("Import_réussi")
            MsgBox("Import effectué avec succès!" & vbCrLf & vbCrLf &
               "Veuillez relancer l'application pour prendre en compte les données importés",
               MsgBoxStyle.Information)
            ' The flag on Form1 is raised before the application is told to exit.
            Form1.RESTAURE_EXIT = True
            Application.Exit()

        Catch ex As Exception
            ' Any failure inside the Try ends here with the same message, including an unreadable
            ' file, bad JSON, a wrong shape or an out-of-range byte; anything ImportRegistryKey
            ' already wrote stays written.
            Form1.EnvoyerPHP("Erreur_import|" & ex.Message)
            MsgBox("Fichier non conforme" & vbCrLf & vbCrLf &
                   "Veuillez utiliser un fichier créé avec le bouton Exporter" & vbCrLf & vbCrLf &
                   "(pour importer un format chèque rendez vous dans l écran Options > Réglages Chèque)",
                   MsgBoxStyle.Exclamation)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the export's shape recursively: objects become Dictionary(Of String, Object),
    ''' arrays become List(Of Object), and scalars become CLR values.
    ''' </summary>
    Function ConvertJObjectToDictionary(jObject As JObject) As Dictionary(Of String, Object)
        Dim result As New Dictionary(Of String, Object)()
        For Each prop As JProperty In jObject.Properties()
            Dim name As String = prop.Name
            Dim value As JToken = prop.Value
            If TypeOf value Is JObject Then
                result(name) = ConvertJObjectToDictionary(CType(value, JObject))
            ElseIf TypeOf value Is JArray Then
                result(name) = ConvertJArrayToList(CType(value, JArray))
            Else
                ' Newtonsoft yields integers as Long, texts as String and a JSON null as Nothing;
                ' the type tests in ImportRegistryKey rely on the Long.
                result(name) = value.ToObject(Of Object)()
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Mirrors ConvertJObjectToDictionary for arrays and keeps element order, which byte data
    ''' depends on.
    ''' </summary>
    Function ConvertJArrayToList(jArray As JArray) As List(Of Object)
        Dim resultList As New List(Of Object)()
        For Each item As JToken In jArray
            If TypeOf item Is JObject Then
                resultList.Add(ConvertJObjectToDictionary(CType(item, JObject)))
            ElseIf TypeOf item Is JArray Then
                resultList.Add(ConvertJArrayToList(CType(item, JArray)))
            Else
                resultList.Add(item.ToObject(Of Object)())
            End If
        Next
        Return resultList
    End Function
    ''' <summary>
    ''' Applies one node of the tree to keyPath under baseKey, then recurses into each entry of
    ''' "SubKeys"; either entry may be absent and is then skipped.
    ''' </summary>
    Sub ImportRegistryKey(baseKey As Microsoft.Win32.RegistryKey, keyPath As String, registryData As Dictionary(Of String, Object))
        ' CreateSubKey opens the key if it exists and creates it otherwise, writable for its whole
        ' subtree.
        Using key As Microsoft.Win32.RegistryKey = baseKey.CreateSubKey(keyPath, Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)

            ' Importer les valeurs
            If registryData.ContainsKey("Values") Then
                ' A "Values" entry that is not a JSON object fails this cast and aborts the
                ' import.
                Dim values As Dictionary(Of String, Object) = CType(registryData("Values"), Dictionary(Of String, Object))
                ' Each value takes back the kind that the export wrote: a number is a DWORD (a QWORD
                ' past its range), a list of numbers is binary, a list of texts a multi-string.
                For Each kvp As KeyValuePair(Of String, Object) In values
                    Dim liste = TryCast(kvp.Value, List(Of Object))
                    ' Example: 5 arrives as Long 5, which is within Integer range, so CInt makes
                    ' SetValue store a DWORD.
                    If TypeOf kvp.Value Is Long AndAlso kvp.Value >= Integer.MinValue AndAlso kvp.Value <= Integer.MaxValue Then
                        key.SetValue(kvp.Key, CInt(kvp.Value))
                    ElseIf TypeOf kvp.Value Is Long Then
                        ' Example: 5000000000 exceeds 2147483647, so it is stored as an 8-byte
                        ' QWORD.
                        key.SetValue(kvp.Key, kvp.Value, Microsoft.Win32.RegistryValueKind.QWord)
                    ElseIf liste IsNot Nothing AndAlso liste.Count > 0 AndAlso liste.All(Function(x) TypeOf x Is Long) Then
                        ' Example: [1, 2, 255] becomes three bytes; an element such as 300 makes
                        ' CByte throw, which ends the import in the caller's Catch.
                        key.SetValue(kvp.Key, liste.Select(Function(x) CByte(x)).ToArray())
                    ElseIf liste IsNot Nothing Then
                        ' An empty list also lands here and is written as an empty multi-string;
                        ' in a mixed list each element is turned to text.
                        key.SetValue(kvp.Key, liste.Select(Function(x) CStr(x)).ToArray())
                    Else
                        ' Strings and other scalars get the kind that SetValue infers, so a string
                        ' is stored as a plain String value.
                        key.SetValue(kvp.Key, kvp.Value)
                    End If
                Next
            End If

            ' Importer les sous-clés
            If registryData.ContainsKey("SubKeys") Then
                Dim subKeys As Dictionary(Of String, Object) = CType(registryData("SubKeys"), Dictionary(Of String, Object))
                For Each kvp As KeyValuePair(Of String, Object) In subKeys
                    ' A subkey entry that is not a JSON object fails this cast and aborts the
                    ' import.
                    ImportRegistryKey(key, kvp.Key, CType(kvp.Value, Dictionary(Of String, Object)))
                Next
            End If
        End Using
    End Sub
End Class
