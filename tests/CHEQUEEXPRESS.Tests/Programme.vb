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

    ''' <summary>
    ''' The next window that opens (message box, dialog) gets this answer once it is open.
    ''' </summary>
    Public Sub Repondre(reponse As Action(Of Form))
        Dim ouvertes = Application.OpenForms.Cast(Of Form).ToList()
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick, Sub()
                                       Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) Not ouvertes.Contains(x) AndAlso x.Visible)
                                       If d Is Nothing Then Exit Sub
                                       minuterie.Stop()
                                       reponse(d)
                                   End Sub
        minuterie.Start()
    End Sub

    ''' <summary>The next file dialog gets this file name and its Open/Save button.</summary>
    Public Sub ChoisirFichier(chemin As String)
        Repondre(Sub(d)
                     Dim nom = Tous(d).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                     nom.Text = chemin
                     CType(d.AcceptButton, Button).PerformClick()
                 End Sub)
    End Sub

    ''' <summary>
    ''' Closes each message box that is open, as its OK button does; an Application.Idle handler.
    ''' </summary>
    Public Sub Fermer_Messages(sender As Object, e As EventArgs)
        For Each m In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            MessagesFermes += 1
            m.DialogResult = DialogResult.OK
        Next
    End Sub

    ''' <summary>How many message boxes Fermer_Messages has closed.</summary>
    Public MessagesFermes As Integer

    Public Function Tous(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Tous(x)))
    End Function
End Module
