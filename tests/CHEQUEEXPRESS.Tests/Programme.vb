Imports System.IO
Imports CHEQUE_EXPRESS

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's own windows in this process, as Sub Main does, for a user whose data is
''' as a first start leaves it.
''' </summary>
Public Module Programme

    ''' <summary>The default instance that the program's forms reach as Form1.</summary>
    Public ReadOnly Property Principal As Form1
        Get
            Return CHEQUE_EXPRESS.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Gives back the state of a user who has never started the program: no settings, no licence
    ''' files, no copied data. The next start is the first try of the trial.
    ''' </summary>
    Public Sub NouvelUtilisateur()
        FermerTout()
        For Each app In {"AppNames", "ListView"}
            Try
                DeleteSetting(app)
            Catch ex As Exception
            End Try
        Next
        Dim systeme = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "System")
        If Directory.Exists(systeme) Then Directory.Delete(systeme, True)
        Dim donnees = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Cheque-Express")
        If Directory.Exists(donnees) Then Directory.Delete(donnees, True)
    End Sub

    ''' <summary>Starts the main window (Form1_Load runs) and returns it.</summary>
    Public Function Demarrer() As Form1
        FermerTout()
        Dim f = Principal
        Dim erreur As Exception = Nothing
        Dim capture As Threading.ThreadExceptionEventHandler = Sub(s, e) erreur = e.Exception
        AddHandler Application.ThreadException, capture
        Try
            f.Show()
            Application.DoEvents()
        Finally
            RemoveHandler Application.ThreadException, capture
        End Try
        If erreur IsNot Nothing Then Throw New Exception("Form1_Load", erreur)
        Return f
    End Function

    ''' <summary>Closes the main window as the user does, so that its closing handlers run.</summary>
    Public Sub FermerTout()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Module
