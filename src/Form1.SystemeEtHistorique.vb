' Reads machine details, sends error reports and keeps the cheque history for the main form. Disk
' and firmware serial numbers come from late-bound WMI queries, and two helpers fold a string into
' an eight-digit code. A report is built as a URL from the machine and user names plus a message,
' then fetched on a separate thread by AccederPage, so the form does not wait for the server. OS
' detection reads OSFullName and the SysWOW64 folder, and its result feeds both the error reports
' and the default-browser lookup. The remaining handlers insert or reset rows in the history
' database and clear a text field when its checkbox is unchecked.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Net
Imports System.Threading
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    Private Function GetDriveSerialNumber() As String
        ' Returned when no drive letter is found or WMI yields nothing; any exception returns
        ' "err" instead, so callers can tell the two cases apart.
        Dim strSerialNumber As String = "vide" 'Numéro de série' 
        Try
            Dim strDrive As String 'Lecteur' 
            Dim objWmi As Object


            Dim colItems As Object = Nothing
            Dim objItem As Object

            Dim strDeviceId As String

            ' Takes the root of the current directory, e.g. "C:\", and keeps only its first
            ' character, "C"; the application folder is the fallback when the root is empty.
            strDrive = System.IO.Directory.GetDirectoryRoot(System.IO.Directory.GetCurrentDirectory())

            If strDrive.Length > 0 Then
                strDrive = Mid$(strDrive, 1, 1)
            Else
                strDrive = Mid$(My.Application.Info.DirectoryPath, 1, 1)
            End If

            If strDrive.Length = 0 Then Return strSerialNumber

            Dim objWMIService = GetObject("winmgmts:root\cimv2")

            'Si on récupère un objet WMI' 
            objWmi = objWMIService
            ' Modif 11.2012
            strDeviceId = strDrive
            strSerialNumber = "vide"
            If Not objWmi Is Nothing Then
                'Search physical disk' 
                'Recherche le disque physique' 
                colItems = objWmi.ExecQuery("REFERENCES OF {Win32_LogicalDisk='" & strDeviceId & ":'} WHERE ResultClass = Win32_LogicalDiskToPartition")
                ' Follows the WMI association from the logical disk to its partition. Only the
                ' first reference is kept, and its Antecedent path is bound with GetObject to
                ' reach the partition object. The query above needs the letter followed by a
                ' colon, hence "C:".
                For Each objItem In colItems
                    objItem = GetObject("winmgmts:" & objItem.Antecedent)
                    Exit For
                Next

                'Search for partition'
                'Recherche des partitions' 
                If Not objItem Is Nothing Then
                    strDeviceId = objItem.DeviceId
                    ' The partition's DeviceId leads to the physical disk drive that holds it,
                    ' again keeping only the first association.
                    colItems = objWmi.ExecQuery("REFERENCES OF {Win32_DiskPartition='" & strDeviceId & "'} WHERE ResultClass=Win32_DiskDriveToDiskPartition")
                    For Each objItem In colItems
                        objItem = GetObject("winmgmts:" & objItem.Antecedent)
                        Exit For
                    Next

                    'Search for physical media' 
                    'Rechech des média physique' 
                    strDeviceId = objItem.DeviceId
                    ' The disk drive's DeviceId is matched against Win32_PhysicalMedia, whose
                    ' SerialNumber is read below; every member is late-bound, so a missing object
                    ' or property raises an exception that ends in "err".
                    colItems = objWmi.ExecQuery("REFERENCES OF {Win32_PhysicalMedia='" & strDeviceId & "'} WHERE ResultClass=Win32_DiskDrivePhysicalMedia")
                    For Each objItem In colItems
                        objItem = GetObject("winmgmts:" & objItem.Antecedent)
                        Exit For
                    Next

                    ' Trim removes leading and trailing spaces from the reported serial.
                    strSerialNumber = Trim(objItem.SerialNumber)
                End If
            End If

        Catch exception As Exception
            Return "err"
            'Error catch' 
            'Erreur' 
        End Try
        Return strSerialNumber
    End Function

    ''' <summary>
    ''' Builds a number from the character codes of up to the last ten characters, weighting each
    ''' code by a power of ten that falls from left to right, and returns the last eight digits.
    ''' Example "12": 49×10 + 50×1 = 540, which is below 10000000, so 11637425 is added, giving
    ''' "11637965". An empty input or any exception returns an empty string.
    ''' </summary>
    Private Function transform(Num As String) As String ' fonction utilisée juste pour le cryptage du CODE PRO
        Dim indice As Integer
        Dim exposant As Integer
        Dim n As Double
        Dim test As String
        n = 0
        transform = ""
        If Num = "" Then Exit Function
        Try
            ' Keeps the last ten characters: Mid from position Length-9 yields ten, e.g.
            ' "ABCDEFGHIJKL" becomes "CDEFGHIJKL".
            If Num.Length > 10 Then Num = Mid(Num, Num.Length - 9, Num.Length)
            For indice = 1 To Num.Length
                exposant = Num.Length - (indice - 1)
                n = n + Asc(Mid(Num, indice, 1)) * (10 ^ (exposant - 1))
            Next indice

            ' Lifting small sums above this floor gives at least eight digits before trimming.
            If n < 10000000 Then n = n + 11637425
            ' The # pattern prints the Double as plain digits with no exponent or group
            ' separators, so the length can be cut by position.
            test = Trim(n.ToString("########################################"))
            If test.Length > 8 Then
                ' Keeps the last eight characters; a zero at the start of that slice stays, e.g.
                ' "100000123" becomes "00000123".
                test = Mid(test, test.Length - 7, test.Length)
            End If
            transform = test
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Sums character codes in pairs, walking from the right end two positions at a time, adds each
    ''' pair's position, and weights pairs by powers of ten that grow by two per pair. Example
    ''' "1234": (52+51+4)×1 + (50+49+2)×100 = 10207; it is below 10000000, so 10881755 is added,
    ''' then 889763, giving "11781725".
    ''' </summary>
    Private Function transformDD(Num As String) As String ' fonction utilisée juste pour le cryptage du code PRO
        Dim indice As Integer
        Dim A As Integer
        Dim exposant As Integer
        Dim n As Double
        Dim test As String
        Dim K As Integer
        n = 0
        transformDD = ""
        If Num = "" Then Exit Function
        Try
            If Num.Length > 10 Then Num = Mid(Num, Num.Length - 9, Num.Length)
            exposant = 1

            ' Step -2 stops once indice drops below 2, so with an odd length the first character
            ' is never paired; length 3 pairs only characters 3 and 2.
            For indice = Num.Length To 2 Step -2
                K = Asc(Mid(Num, indice, 1)) + Asc(Mid(Num, indice - 1, 1))
                n = n + ((K + indice) * (10 ^ (exposant - 1)))
                exposant = exposant + 2
            Next

            If n < 10000000 Then n = n + 10881755
            ' Unlike transform, this second constant is added on every path, after the floor.
            n = n + 889763
            test = Trim(n.ToString("########################################"))

            If test.Length > 8 Then
                test = Mid(test, test.Length - 7, test.Length)
            End If

            transformDD = test
        Catch ex As Exception

        End Try

    End Function


    Public Sub EnvoyerPHP(message As String)
        Try
            Dim machaine As String
            machaine = System.Environment.MachineName & "\" & System.Environment.UserName
            machaine = machaine.Replace(" ", "_")
            Dim lienn = "http://www.valtatro.example/lanc/cheque/am1.php?machaine=" & machaine + "|" + message + "|" + VERSION_COURANTE
            lienn = lienn.Replace(" ", "_")
            ' Spaces become underscores and each & becomes "Etcom", so an ampersand in the message
            ' cannot open a new query parameter.
            lienn = lienn.Replace("&", "Etcom")
            Dim newThread As System.Threading.Thread
            newThread = New System.Threading.Thread(AddressOf AccederPage)
            ' AccederPage reads the URL from index 0, so a one-element Object array is the shape
            ' it expects.
            Dim parms(0) As Object
            parms(0) = lienn
            newThread.Start(parms)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the lower-cased machine or user name contains the toff literal: it shows a
    ''' message, starts the same kind of report as EnvoyerPHP, then End stops the application; on
    ''' any other machine it returns without effect.
    ''' </summary>
    Public Sub EnvoyerPHP_END()
        Dim lowerMachine As String
        Dim lowerUser As String
        Dim toff As String = "syraro"
        Try
            lowerMachine = LCase(System.Environment.MachineName)
            lowerUser = LCase(System.Environment.UserName)

            If lowerMachine.Contains(toff) Or lowerUser.Contains(toff) Then
                ' ma machine boulot ... pas de mail
                Dim str0 As String
                str0 = "erreur syst" & Chr(232) & "me 2521"

                Dim machaine As String
                machaine = System.Environment.MachineName & "\" & System.Environment.UserName
                machaine = machaine.Replace(" ", "_")
                Dim lienn As String = "https://www.valtatro.example/lanc/cheque/am1.php?machaine=" & machaine + "|" + str0 + "|" + VERSION_COURANTE

                lienn = lienn.Replace(" ", "_")
                lienn = lienn.Replace("&", "Etcom")
                MsgBox(str0)
                Dim newThread As System.Threading.Thread
                newThread = New System.Threading.Thread(AddressOf AccederPage)
                Dim parms(0) As Object
                parms(0) = lienn
                newThread.Start(parms)

                End
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the server answers with status 200; GetResponse raises WebException
    ''' for error statuses and network failures, and these become False.
    ''' </summary>
    Function AccederPage(param As Object) As Boolean
        ' The setting is process-wide, so later ServicePointManager-based requests anywhere in the
        ' application also use TLS 1.2 only.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        Dim result As Boolean = False

        ' param is late-bound and indexed like the array built by the senders.
        Dim url As String = param(0)

        Try
            Dim request As HttpWebRequest = WebRequest.Create(url)
            Dim response As HttpWebResponse = request.GetResponse()
            If response.StatusCode = HttpStatusCode.OK Then
                result = True
            End If
            response.Close()
        Catch we As WebException
            Return result
        Catch e As Exception
            Return result
        End Try
        Return result
    End Function

    Private Sub ComboLieu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboLieu.SelectedIndexChanged
    End Sub


    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' Stores the amount, payee and bank fields as one history row.
        EnregistrerHistoriqueCheque(TextChiffre.Text, ComboOrdre.Text, ComboBanque.Text)
    End Sub

    ''' <summary>
    ''' Tries three ways to open lien: the shell association through Process.Start, then a browser
    ''' executable by name, then ShellExecute with the Open verb and show flag 1; each step runs
    ''' only if the one before threw.
    ''' </summary>
    Public Sub LancerPageWeb(ByVal lien As String)
        Try
            Process.Start(lien)
        Catch ex As Exception
            Try
                Process.Start("chrome", lien)
            Catch ex3 As Exception
                ShellExecute(0, "Open", lien, "", "", 1)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Returns the full path of the program registered for http links, or an empty string when the
    ''' OS name is not recognised, a registry value is missing, the command has no quoted path, or
    ''' the file does not exist.
    ''' </summary>
    Public Function GetDefaultBrowserPath() As String
        Dim out As String = ""
        Dim reg_subKey As String
        Dim osEtBits As String
        ' The name without its bitness: "Seven-64" gives "Seven".
        osEtBits = Split(getOSPlatFormNavigateur(), "-")(0)

        If osEtBits = "Vista" Or osEtBits = "Seven" Or osEtBits = "W8" Or osEtBits = "W10" Or osEtBits = "W11" Then
            Try
                ' On Vista and later the user's choice is a ProgId, whose shell\open\command value
                ' holds the command line.
                reg_subKey = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice", "Progid", Nothing)
                If reg_subKey IsNot Nothing Then
                    out = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & reg_subKey & "\shell\open\command", "", Nothing)
                End If
                ' The path is the text inside the first pair of quotes: a command such as
                ' "C:\B\b.exe" -- "%1" splits into an empty item, then C:\B\b.exe. An unquoted or
                ' empty command has no index 1, and the exception resets out to empty.
                out = Split(out, """")(1)
                If My.Computer.FileSystem.FileExists(out) Then
                Else
                    out = ""
                End If
            Catch ex As Exception
                out = ""
            End Try
            Return (out)
        End If

        ' XP keeps the command directly under the http class in HKEY_CLASSES_ROOT.
        If osEtBits = "XP" Then
            Try
                out = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\http\shell\open\command", "", Nothing)
                out = Split(out, """")(1)
                If My.Computer.FileSystem.FileExists(out) Then
                Else
                    out = ""
                End If
            Catch ex As Exception
                out = ""
            End Try
            Return (out)
        End If
        Return ("")
    End Function
    ''' <summary>
    ''' Maps OSFullName to a short name plus bitness, e.g. "Seven-64". The tests run in order and
    ''' each match overwrites the last, so a name containing both 8 and Windows 10 ends as W10. With
    ''' no match the name part is empty, giving e.g. "-32"; an exception gives "".
    ''' </summary>
    Function getOSPlatFormNavigateur() As String
        Dim nomSysteme As String = "" 'nom du systeme
        Dim nomComplet As String

        Try
            nomComplet = My.Computer.Info.OSFullName

            ' A bare 8 anywhere in the name, such as in a year, selects W8 unless a later test
            ' matches.
            If UCase(nomComplet).Contains("8") Then
                nomSysteme = "W8"
            End If

            If UCase(nomComplet).Contains("7") Or UCase(nomComplet).Contains("SEVEN") Then
                nomSysteme = "Seven"
            End If

            If UCase(nomComplet).Contains("WINDOWS 11") Then
                nomSysteme = "W11"
            End If

            If UCase(nomComplet).Contains("WINDOWS 10") Then
                nomSysteme = "W10"
            End If

            If UCase(nomComplet).Contains("XP") Then
                nomSysteme = "XP"
            End If

            If UCase(nomComplet).Contains("VISTA") Then
                nomSysteme = "Vista"
            End If



            getOSPlatFormNavigateur = nomSysteme + "-" + nbdeBits()

        Catch ex As Exception
            getOSPlatFormNavigateur = ""
        End Try
    End Function

    ''' <summary>
    ''' Reads SerialNumber from Win32_BIOS; with several instances the last one wins, none leaves an
    ''' empty string, and any failure returns "".
    ''' </summary>
    Private Function GetBaseBoardSerialNumber() As String
        Dim strComputer = "."
        Dim objWMIService As Object
        Dim colItems As Object
        Dim objItem As Object
        Dim serialNo As Object

        serialNo = ""
        Try
            objWMIService = GetObject("winmgmts:\\" & strComputer & "\root\cimv2")
            colItems = objWMIService.ExecQuery("Select * from Win32_BIOS")

            For Each objItem In colItems
                serialNo = objItem.SerialNumber.ToString()
            Next
            Return serialNo

        Catch ex As Exception
            Return ""
        End Try

    End Function

    Private Sub ComboDest1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDest1.SelectedIndexChanged
        ' Each selection change re-runs Lancer_Apercu_enveloppe_mini.
        Lancer_Apercu_enveloppe_mini()
    End Sub

    Private Sub ComboDest1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboDest1.KeyPress
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        ' Unchecking clears the paired field; checking again leaves it empty for the user to
        ' refill. Each checkbox handler below follows the same pattern with its own field.
        If CheckBox12.Checked = False Then
            ComboDest2.Text = ""
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = False Then
            ComboDest3.Text = ""
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = False Then
            ComboDest4.Text = ""
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = False Then
            ComboDest5.Text = ""
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = False Then
            ComboBox1.Text = ""
        End If
    End Sub

    Private Sub CheckBox10a_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10a.CheckedChanged
        If CheckBox10a.Checked = False Then
            ComboBox2a.Text = ""
        End If
    End Sub

    Private Sub CheckBox10b_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10b.CheckedChanged
        If CheckBox10b.Checked = False Then
            ComboBox2b.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' CheckBox18 through CheckBox24 pair with TextBox8 through TextBox14 in order.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = False Then
            TextBox8.Text = ""
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = False Then
            TextBox9.Text = ""
        End If
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = False Then
            TextBox10.Text = ""
        End If


    End Sub
    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = False Then
            TextBox11.Text = ""
        End If
    End Sub

    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = False Then
            TextBox12.Text = ""
        End If
    End Sub

    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = False Then
            TextBox13.Text = ""
        End If
    End Sub


    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = False Then
            TextBox14.Text = ""
        End If
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        Try
            ' Impression_masse opens through its default form instance; a failure is sent as a
            ' report with the error text and getOSPlatForm result rather than shown to the user.
            Impression_masse.ShowDialog()
        Catch ex As Exception
            EnvoyerPHP("Impression masse :" & ex.Message & "|" & getOSPlatForm())
        End Try
    End Sub

    Private Sub HistoriqueDesChèquesImprimésToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistoriqueDesChèquesImprimésToolStripMenuItem.Click
        Try
            ' Same reporting path as the mass-printing handler, for the history window.
            historique.ShowDialog()
        Catch ex As Exception
            EnvoyerPHP("voir historique :" & ex.Message & "|" & getOSPlatForm())
        End Try
    End Sub

    ''' <summary>
    ''' Appends one printed cheque to the Historique table through CNXSTRING. An insert error is
    ''' shown in a message, and the connection is closed either way.
    ''' </summary>
    Public Sub EnregistrerHistoriqueCheque(ByVal strMontant As String, ByVal strBeneficiaire As String, ByVal strBanque As String)
        ' -- CONNECTION a la BDD --
        Dim Connect As New System.Data.OleDb.OleDbConnection(CNXSTRING)
        Dim Command As New System.Data.OleDb.OleDbCommand
        ' Bank names containing "adaptable" are stored as an empty account.
        If strBanque.Contains("adaptable") Then
            strBanque = ""
        End If
        Dim maDate As Date
        ' A date typed in TextDate is used when IsDate accepts it, otherwise today's date.
        If IsDate(TextDate.Text) = True Then
            maDate = CDate(TextDate.Text)
        Else
            maDate = Today
        End If

        Try

            Connect.Open()

            Command.Connection = Connect
            Command.CommandType = CommandType.Text
            ' OleDb binds ? placeholders by position, so the AddWithValue calls must stay in
            ' column order; their names play no part in matching.
            Command.CommandText = "INSERT INTO Historique (Montant,DateC,Destinataire,Compte) VALUES (?, ?, ?, ?)"
            ' If(x, "") turns a Nothing argument into an empty string.
            Command.Parameters.AddWithValue("@Montant", If(strMontant, ""))
            ' The date is stored as text, formatted by CStr using the current culture.
            Command.Parameters.AddWithValue("@DateC", CStr(maDate))
            Command.Parameters.AddWithValue("@Destinataire", If(strBeneficiaire, ""))
            Command.Parameters.AddWithValue("@Compte", If(strBanque, ""))
            Command.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox("Le chèque n'a pas pu être enregistré dans l'historique : " & ex.Message, MsgBoxStyle.Exclamation)

        End Try

        Connect.Close()
    End Sub

    Private Sub SupprimerLhistoriqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupprimerLhistoriqueToolStripMenuItem.Click

        Dim response As DialogResult
        ' The default button is No, so pressing Enter keeps the history.
        response = MessageBox.Show("Etes-vous sûr de vouloir effacer l'historique des chèques émis ?", "EFFACER L'HISTORIQUE DES CHÈQUES", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If response = DialogResult.Yes Then

            Dim userDir As String
            userDir = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            ' Clearing is done by copying historique.mdb from the application folder over the
            ' per-user copy under LocalApplicationData; the True argument overwrites the existing
            ' file.
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\historique.mdb", userDir & "\Cheque-Express\Data\historique.mdb", True)
        End If

        End Sub

    ''' <summary>
    ''' Same order rule as getOSPlatFormNavigateur, with "XX" when no name matches and "erreur" on
    ''' failure. Example: "W8-32".
    ''' </summary>
    Public Function getOSPlatForm() As String

        ' These defaults stay when no test matches, e.g. "XX-64"; tests run in order and later
        ' matches overwrite earlier ones.
        Dim nomSysteme = "XX" 'architecture windowsXP-7-8
        Dim bits = "xx" 'processor architecture

        Try
            Dim nomComplet As String

            nomComplet = My.Computer.Info.OSFullName

            If UCase(nomComplet).Contains("XP") Then
                nomSysteme = "XP"
            End If

            If UCase(nomComplet).Contains("VISTA") Then
                nomSysteme = "Vista"
            End If

            If UCase(nomComplet).Contains("7") Or UCase(nomComplet).Contains("SEVEN") Then
                nomSysteme = "Seven"
            End If

            ' Requires the words "WINDOWS 8", so a stray 8 elsewhere in the name does not match
            ' here.
            If UCase(nomComplet).Contains("WINDOWS 8") Then
                nomSysteme = "W8" ' Windows Embedded 8
            End If

            If UCase(nomComplet).Contains("WINDOWS 10") Then
                nomSysteme = "W10"
            End If

            bits = nbdeBits()

            getOSPlatForm = nomSysteme + "-" + bits

        Catch ex As Exception
            getOSPlatForm = "erreur"
        End Try

    End Function

    ''' <summary>
    ''' Reports "64" when a SysWOW64 folder sits beside the system folder, e.g. System32 under
    ''' C:\Windows leads to C:\Windows\SysWOW64; otherwise "32", and "inconnu" on failure. The test
    ''' reflects the installed Windows, not the bitness of this process.
    ''' </summary>
    Private Function nbdeBits() As String
        Try
            Dim directorySystem As String
            directorySystem = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)
            Dim directoryParent As String
            directoryParent = System.IO.Directory.GetParent(directorySystem).ToString
            If My.Computer.FileSystem.DirectoryExists(directoryParent & "\SysWOW64") Then
                ' processeur 64 bits
                nbdeBits = "64"
            Else
                ' processeur 32 bits
                nbdeBits = "32"
            End If

        Catch ex As Exception
            nbdeBits = "inconnu"
        End Try
    End Function

    Private Sub Button24_Click(sender As Object, e As EventArgs)
        ' Shows the two cheque letter offsets in one message box.
        MsgBox("DECX_LETTRE_CHEQUE=" & DECX_LETTRE_CHEQUE & vbCrLf & "DECY_LETTRE_CHEQUE=" & DECY_LETTRE_CHEQUE)
    End Sub

    Private Sub Form1_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
    End Sub

    ''' <summary>
    ''' Holds two strings side by side; the attribute only silences the CA1812 analysis warning
    ''' about a type that is never instantiated.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1812:AvoidUninstantiatedInternalClasses")> _
    Public Structure ChaineSomme
        Dim ChaineSomme1 As String
        Dim ChaineSomme2 As String
    End Structure

    Private Sub ExporterImporterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExporterImporterToolStripMenuItem.Click
        ' Opens Export_Import modally through its default instance.
        Export_Import.ShowDialog()
    End Sub
End Class
