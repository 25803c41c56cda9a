Imports System.IO

''' <summary>
''' The printer of these tests: CUPS with its CUPS-PDF queue as the default printer (.ci/run sets
''' it up). Each job lands as a PDF in the PDF folder of the user's home in the system's user
''' database (CUPS-PDF does not see the HOME of the test run).
''' </summary>
Public Module Imprimante

    Public Function DossierPdf() As String
        Dim uid As String = File.ReadAllText("/proc/self/status").Split({vbLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("Uid:")).Split({vbTab}, StringSplitOptions.RemoveEmptyEntries)(1)
        Dim ligne = File.ReadAllLines("/etc/passwd").First(Function(l) l.Split(":"c)(2) = uid)
        Return Path.Combine(ligne.Split(":"c)(5), "PDF")
    End Function

    ''' <summary>
    ''' Runs the action, waits until the expected number of new PDFs has landed (at most 60 s),
    ''' and returns the text of each one (pdftotext -layout), oldest first.
    ''' </summary>
    Public Function Imprimer(action As Action, Optional attendus As Integer = 1) As List(Of String)
        Dim dossier = DossierPdf()
        Dim avant As New HashSet(Of String)(If(Directory.Exists(dossier), Directory.GetFiles(dossier, "*.pdf"), {}))
        action()
        Dim limite = DateTime.Now.AddSeconds(60)
        Dim nouveaux As New List(Of String)
        Do
            Threading.Thread.Sleep(500)
            Application.DoEvents()
            If Directory.Exists(dossier) Then
                nouveaux = Directory.GetFiles(dossier, "*.pdf").Where(Function(p) Not avant.Contains(p)).OrderBy(Function(p) File.GetLastWriteTime(p)).ToList()
            End If
        Loop Until nouveaux.Count >= attendus OrElse DateTime.Now > limite
        Threading.Thread.Sleep(1000)
        Return nouveaux.Select(Function(p) TexteDuPdf(p)).ToList()
    End Function

    Public Function TexteDuPdf(chemin As String) As String
        Dim psi As New ProcessStartInfo("pdftotext", "-layout """ & chemin & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(psi)
            Dim texte = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return texte
        End Using
    End Function
End Module
