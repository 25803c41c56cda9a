Imports System.IO
Imports System.Reflection

''' <summary>
''' The main window's fields, lists, images, choices and menus, as a user fills them, and what
''' the next start gives back.
''' </summary>
Public Class FenetrePrincipaleTests

    <Fact>
    Public Sub Montant_SeulsChiffresEtUneVirgule_EnLettres()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' Traced key by key: "1" and "2" are kept and "a" is refused. The dot must come back as a
        ' comma, because Taper appends the KeyChar left by the handler. Then "5" is kept, the
        ' second comma is refused and "0" is kept, giving "12,50".
        Taper(f.TextChiffre, "12a.5,0")
        Assert.Equal("12,50", f.TextChiffre.Text)
        Assert.Equal("douze euros et cinquante centimes", f.TextBoxSommeChiffre.Text)
        ' Setting Text directly skips the key filter, yet the words still change. So they are
        ' computed from the field's text, not from key presses.
        f.TextChiffre.Text = "1250,50"
        Assert.Equal("mille deux cent cinquante euros et cinquante centimes", f.TextBoxSommeChiffre.Text)
        f.TextChiffre.Text = "1"
        Assert.Equal("un euro", f.TextBoxSommeChiffre.Text)
        f.TextChiffre.Text = "0"
        ' A zero amount gives no words at all, not "zéro euro".
        Assert.Equal("", f.TextBoxSommeChiffre.Text)
        FermerTout()
    End Sub

    ''' <summary>
    ''' The rules stated in Decompose's comments, and the hyphens of the compound numbers.
    ''' </summary>
    <Fact>
    Public Sub NombreEnLettres_Regles()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' Pairs show each rule. "cents" and "quatre-vingts" take an s only when nothing follows
        ' (200 vs 201, 80 vs 81). "et" joins the tens to un and onze (21, 71), and other compounds
        ' use hyphens (32, 77). "mille" takes no "un" in front.
        Assert.Equal("deux cents", f.NumberToFrenchWords(200))
        Assert.Equal("deux cent un", f.NumberToFrenchWords(201))
        Assert.Equal("quatre-vingts", f.NumberToFrenchWords(80))
        Assert.Equal("quatre-vingt-un", f.NumberToFrenchWords(81))
        Assert.Equal("vingt et un", f.NumberToFrenchWords(21))
        Assert.Equal("trente-deux", f.NumberToFrenchWords(32))
        Assert.Equal("soixante et onze", f.NumberToFrenchWords(71))
        Assert.Equal("soixante-dix-sept", f.NumberToFrenchWords(77))
        Assert.Equal("mille", f.NumberToFrenchWords(1000))
        Assert.Equal("deux mille quatre-vingt-dix-neuf", f.NumberToFrenchWords(2099))
        FermerTout()
    End Sub

    ''' <summary>
    ''' Amounts typed key by key: two decimals at most, no s on "cent" and "vingt" before "mille",
    ''' "de" after million(s) and milliard(s).
    ''' </summary>
    <Fact>
    Public Sub Montant_TableDesMontantsEnLettres()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' Each row holds the text typed, the text the field keeps and the expected words. "10,999"
        ' loses its third decimal. ",8" is read as 80 centimes. "quatre-vingt" loses its s before
        ' "mille" but keeps it before "centimes". "de" becomes "d'" before "euros", but only when
        ' million or milliard ends the amount.
        Dim table = {({"10,999", "10,99"}, "dix euros et quatre-vingt-dix-neuf centimes"),
                     ({"200000", "200000"}, "deux cent mille euros"),
                     ({"80000,8", "80000,8"}, "quatre-vingt mille euros et quatre-vingts centimes"),
                     ({"1000000", "1000000"}, "un million d'euros"),
                     ({"200000000", "200000000"}, "deux cents millions d'euros"),
                     ({"3000000000", "3000000000"}, "trois milliards d'euros"),
                     ({"1200001", "1200001"}, "un million deux cent mille un euros")}
        For Each ligne In table
            Taper(f.TextChiffre, ligne.Item1(0))
            Assert.Equal(ligne.Item1(1), f.TextChiffre.Text)
            Assert.Equal(ligne.Item2, f.TextBoxSommeChiffre.Text)
        Next
        FermerTout()
    End Sub

    <Fact>
    Public Sub Listes_SaisieRevientAuDemarrageSuivant_SupprLaRetire()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Dim saisies = {"FR76 3000 1007", "Jean Dupont", "SARL Exemple", "M. Martin"}
        ' The lists are fetched again from whichever form is passed in, because after the restart
        ' f is a new window.
        Dim listes = Function(x As CHEQUE_EXPRESS.Form1) {x.CBNumCompte, x.CBNomTitulaire, x.ComboBox1, x.ComboDest1}
        For i = 0 To 3
            Saisir(f, listes(f)(i), saisies(i))
            ' The same entry is typed twice. The list must still hold one item, so duplicates are
            ' not added.
            Saisir(f, listes(f)(i), saisies(i))
            Assert.Equal(1, listes(f)(i).Items.Count)
        Next
        FermerTout()

        f = Demarrer()
        For i = 0 To 3
            Dim liste = listes(f)(i)
            ' After the restart each list holds exactly the saved entry and shows it as its text.
            Assert.Equal({saisies(i)}, liste.Items.Cast(Of String).ToArray())
            Assert.Equal(saisies(i), liste.Text)
            liste.SelectedIndex = 0
            ' The lambda answers Yes to the confirmation the Delete key brings up, so the item is
            ' really removed.
            Repondre(Sub(d) d.DialogResult = DialogResult.Yes)
            ' The KeyDown event is raised through reflection, as a Delete key press would raise
            ' it.
            Declencher(liste, "OnKeyDown", New KeyEventArgs(Keys.Delete))
            Assert.Equal(0, liste.Items.Count)
        Next
        ' Removing the item also clears the stored first entry of each list from the settings.
        Assert.Equal("", GetSetting("AppNames", "dosc", "nc 1", ""))
        Assert.Equal("", GetSetting("AppNames", "dosc", "nomc 1", ""))
        Assert.Equal("", GetSetting("AppNames", "PersoEnv", "exp1 1", ""))
        Assert.Equal("", GetSetting("AppNames", "PersoEnv", "dest1 1", ""))
        FermerTout()
    End Sub

    ''' <summary>
    ''' A new user fills each tab, loads a signature and the logos, picks the orientation and the
    ''' envelope format, closes and starts again.
    ''' </summary>
    <Fact>
    Public Sub Choix_ReviennentAuDemarrageSuivant()
        NouvelUtilisateur()
        ' The image is 40 pixels wide. That width later proves each picture box holds this file
        ' and not a default image.
        Dim image = Path.Combine(Path.GetTempPath(), "signature-" & Guid.NewGuid().ToString() & ".png")
        Using bmp As New Bitmap(40, 20)
            bmp.Save(image, Imaging.ImageFormat.Png)
        End Using
        Dim f = Demarrer()
        f.RadioButtonHoriz.Checked = True
        f.ComboBox3.SelectedIndex = 2
        ' This is checked before any restart, so selecting the format alone sets the envelope
        ' size.
        Assert.Equal({229S, 162S}, {f.LARGEUR_ENVELOPPE, f.HAUTEUR_ENVELOPPE})
        f.CheckBox1.Checked = True
        f.CheckBox8.Checked = False
        f.CheckBox26.Checked = False
        f.CheckBox27.Checked = False
        ' Saisir gives each field focus and then takes it away. Any saving done on leaving a field
        ' runs, just as it does for a user.
        Saisir(f, f.LBNumCompte, "Compte n° :")
        Saisir(f, f.TextBox6, "Champ un")
        Saisir(f, f.TextBox15, "Champ dix")
        f.ComboOrdre.Text = "Garage Durand"
        f.ComboBox2b.Text = "75001 Paris"
        ' A fresh file choice comes before every load, because each button or click asks for its
        ' own file.
        ChoisirFichier(image) : Cliquer(f, f.Charger)
        ChoisirFichier(image) : Declencher(f.PictureBox5, "OnClick", EventArgs.Empty)
        ChoisirFichier(image) : Cliquer(f, f.Button12)
        ChoisirFichier(image) : Cliquer(f, f.Button18)
        FermerTout()

        f = Demarrer()
        Assert.True(f.RadioButtonHoriz.Checked)
        ' Choosing the horizontal button leaves the vertical-print flag at 0 after the restart.
        Assert.Equal(0S, f.IMPRESSIONVERTICALE)
        Assert.Equal(2, f.ComboBox3.SelectedIndex)
        Assert.Equal({229S, 162S}, {f.LARGEUR_ENVELOPPE, f.HAUTEUR_ENVELOPPE})
        Assert.Equal({True, False, False, False}, {f.CheckBox1.Checked, f.CheckBox8.Checked, f.CheckBox26.Checked, f.CheckBox27.Checked})
        Assert.Equal({"Compte n° :", "Champ un", "Champ dix", "Garage Durand", "75001 Paris"}, {f.LBNumCompte.Text, f.TextBox6.Text, f.TextBox15.Text, f.ComboOrdre.Text, f.ComboBox2b.Text})
        ' A width of 40 in every box means the test image itself was reloaded on start.
        For Each p In {f.PictureBox1, f.PictureBox4, f.PictureBox5, f.PictureBox6, f.PictureBox7}
            Assert.Equal(40, p.Image.Width)
        Next
        FermerTout()
    End Sub

    ''' <summary>
    ''' The back's labels and ticks and the custom document's size and fields are kept by the
    ''' closing alone, a field cleared by unticking its box included.
    ''' </summary>
    <Fact>
    Public Sub Fermeture_GardeDosEtDocumentPersonnalise()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' TextBox7 is filled and its box is then unticked. After the restart the field must be
        ' empty, so the clearing is what was saved.
        Saisir(f, f.TextBox7, "Champ deux")
        f.CheckBox17.Checked = False
        f.CheckBox3.Checked = False
        f.CheckBox7.Checked = True
        ' The labels and the sizes are set without focus changes, so only the closing can have
        ' saved them.
        f.LBNomTitulaire.Text = "Nom :"
        f.LBCommentaire2.Text = "Note :"
        f.NumericUpDown1.Value = 120
        f.NumericUpDown2.Value = 180
        FermerTout()

        f = Demarrer()
        ' CheckBox2 and CheckBox4 are untouched and keep their start state. Only CheckBox3 and
        ' CheckBox7 differ because of this test.
        Assert.Equal({True, False, True, False, False, True}, {f.CheckBox2.Checked, f.CheckBox3.Checked, f.CheckBox4.Checked, f.CheckBox5.Checked, f.CheckBox6.Checked, f.CheckBox7.Checked})
        Assert.Equal({"Nom :", "Date :", "Note :", ""}, {f.LBNomTitulaire.Text, f.LBDate.Text, f.LBCommentaire2.Text, f.TextBox7.Text})
        ' NumericUpDown.Value is a Decimal, hence the D suffix.
        Assert.Equal({120D, 180D}, {f.NumericUpDown1.Value, f.NumericUpDown2.Value})
        FermerTout()
    End Sub

    <Fact>
    Public Sub FermetureApresImport_NeSauveRien()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.ComboOrdre.Text = "Garage Durand"
        f.ComboDest5.Text = "France"
        ' The flag is set by hand, as an import would set it. The closing must then leave these
        ' values unwritten, so they read back as the empty default.
        f.RESTAURE_EXIT = True
        FermerTout()
        Assert.Equal("", GetSetting("AppNames", "nor", "Last", ""))
        Assert.Equal("", GetSetting("AppNames", "PersoEnv", "d5Last", ""))
    End Sub

    <Fact>
    Public Sub Menus_OuvrentCeQuIlsNomment()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' Each case pairs an action with the expected form type name, plus the selected tab when
        ' the form is reglages. A menu item and a button that lead to the same tab expect the same
        ' text.
        Dim cas As New List(Of Tuple(Of Action, String))
        cas.Add(Tuple.Create(Of Action, String)(AddressOf f.RéglageChèqueToolStripMenuItem.PerformClick, "reglages 0"))
        cas.Add(Tuple.Create(Of Action, String)(Sub() Cliquer(f, f.Button1), "reglages 0"))
        cas.Add(Tuple.Create(Of Action, String)(AddressOf f.RèglagesDosDeChèquesToolStripMenuItem.PerformClick, "reglages 1"))
        cas.Add(Tuple.Create(Of Action, String)(Sub() Cliquer(f, f.Button7), "reglages 1"))
        cas.Add(Tuple.Create(Of Action, String)(AddressOf f.RèglagesEnveloppesToolStripMenuItem.PerformClick, "reglages 2"))
        cas.Add(Tuple.Create(Of Action, String)(AddressOf f.RéglagesToolStripMenuItem.PerformClick, "reglages 4"))
        cas.Add(Tuple.Create(Of Action, String)(AddressOf f.ImpressionEnMasseToolStripMenuItem.PerformClick, "Impression_masse"))
        For Each c In cas
            Dim ouvert As String = ""
            ' The lambda records which form opened, then closes it so the action can return.
            Repondre(Sub(d)
                         ouvert = d.GetType().Name & If(TypeOf d Is CHEQUE_EXPRESS.reglages, " " & CType(d, CHEQUE_EXPRESS.reglages).TabControl1.SelectedIndex, "")
                         d.Close()
                     End Sub)
            c.Item1.Invoke()
            Assert.Equal(c.Item2, ouvert)
        Next
        FermerTout()
    End Sub

    ''' <summary>
    ''' The links reach the desktop's opener (here an xdg-open that writes down its argument) and
    ''' the window stays open.
    ''' </summary>
    <Fact>
    Public Sub Liens_OuvrentLaPageEtLaFenetreReste()
        NouvelUtilisateur()
        ' A script named xdg-open is written into a fresh folder. It appends its first argument to
        ' the log file, so each opened page can be read back.
        Dim dossier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim journal = Path.Combine(dossier, "liens.txt")
        Directory.CreateDirectory(dossier)
        File.WriteAllText(Path.Combine(dossier, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & journal & "'" & vbLf)
        ' The script needs execute permission, or the search through PATH would not run it.
        Diagnostics.Process.Start("chmod", "+x " & Path.Combine(dossier, "xdg-open")).WaitForExit()
        Dim chemin = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first in PATH so this script is found before any other xdg-open. The
        ' Finally block restores PATH even if an assertion fails.
        Environment.SetEnvironmentVariable("PATH", dossier & ":" & chemin)
        Try
            Dim f = Demarrer()
            f.ContacterLauteurToolStripMenuItem.PerformClick()
            f.ToolStripMenuItem2.PerformClick()
            ' The third link goes through a CommanderPro dialog. Its Button1 opens the page before
            ' the dialog is closed.
            Repondre(Sub(d)
                         CType(d, CHEQUE_EXPRESS.CommanderPro).Button1.PerformClick()
                         d.Close()
                     End Sub)
            f.VersionComplèteToolStripMenuItem.PerformClick()
            Dim attente = Diagnostics.Stopwatch.StartNew()
            ' The opener runs as separate processes, so the log is polled every 100 ms, for 10 s
            ' at most, until it has three lines.
            While (Not File.Exists(journal) OrElse File.ReadAllLines(journal).Length < 3) AndAlso attente.ElapsedMilliseconds < 10000
                Threading.Thread.Sleep(100)
            End While
            ' The lines are sorted because the processes may finish in any order.
            Assert.Equal({"http://www.valtatro.example/", "http://www.valtatro.example/commander", "http://www.valtatro.example/contact"}, File.ReadAllLines(journal).OrderBy(Function(l) l).ToArray())
            Assert.True(f.Visible)
        Finally
            Environment.SetEnvironmentVariable("PATH", chemin)
            FermerTout()
        End Try
    End Sub

    <Fact>
    Public Sub Enregistrer_SauveLOngletAffiche()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Dim dossier = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(dossier)
        f.ComboBox1.Text = "SARL Exemple"
        f.ComboDest1.Text = "M. Martin"
        ' Each tuple gives a tab, a file name and the expected first line. The save menu writes
        ' what the selected tab holds, so every tab must give its own content.
        For Each onglet In {Tuple.Create(f.TabPage1, "cheque.chq", "2"), Tuple.Create(f.TabPage2, "dos.dos", "Numéro de compte :"),
                            Tuple.Create(f.TabPage3, "enveloppe.env", "SARL Exemple"), Tuple.Create(f.TabPage4, "perso.per", "M. Martin")}
            f.TabControl1.SelectedTab = onglet.Item1
            ChoisirFichier(Path.Combine(dossier, onglet.Item2))
            f.EnregistrerToolStripMenuItem.PerformClick()
            Assert.Equal(onglet.Item3, File.ReadAllLines(Path.Combine(dossier, onglet.Item2))(0))
        Next
        ' A place where no file can be written: a message says so.
        MessagesFermes = 0
        AddHandler Application.Idle, AddressOf Fermer_Messages
        ' New files cannot be created under /proc, so the save fails there.
        ChoisirFichier("/proc/perso.per")
        f.EnregistrerToolStripMenuItem.PerformClick()
        RemoveHandler Application.Idle, AddressOf Fermer_Messages
        Assert.Equal(1, MessagesFermes)
        FermerTout()
    End Sub

    ''' <summary>Types the text key by key at the end of the emptied field.</summary>
    Private Sub Taper(champ As TextBox, texte As String)
        ' AppendText always adds at the end, so the text builds from left to right.
        champ.Clear()
        For Each c In texte
            Dim touche As New KeyPressEventArgs(c)
            ' The form's KeyPress handler may refuse the key by setting Handled, or swap its
            ' KeyChar. The character is appended only if the key is not refused, and the possibly
            ' changed KeyChar is what goes in.
            Declencher(champ, "OnKeyPress", touche)
            If Not touche.Handled Then champ.AppendText(touche.KeyChar)
        Next
    End Sub

    ''' <summary>Raises a control's event through its own On… method, as a key or a click does.</summary>
    Private Sub Declencher(controle As Control, methode As String, args As EventArgs)
        ' The On… methods are Protected, hence NonPublic. The lookup needs an exact parameter
        ' type: KeyEventArgs finds OnKeyDown and plain EventArgs finds OnClick.
        controle.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(controle, {args})
    End Sub

    ''' <summary>Shows the control's tab: on a hidden tab a control takes no focus and no click.</summary>
    Private Sub Montrer(f As CHEQUE_EXPRESS.Form1, controle As Control)
        ' The search climbs the parents until it reaches a TabPage, so controls nested in panels
        ' or group boxes are found as well.
        Dim onglet = controle.Parent
        While Not TypeOf onglet Is TabPage
            onglet = onglet.Parent
        End While
        f.TabControl1.SelectedTab = CType(onglet, TabPage)
        ' DoEvents lets the tab change be processed before the caller focuses or clicks.
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button on its tab, as the user does.</summary>
    Private Sub Cliquer(f As CHEQUE_EXPRESS.Form1, bouton As Button)
        Montrer(f, bouton) : bouton.PerformClick()
    End Sub

    ''' <summary>Types the text into the control on its tab, then leaves it (LostFocus).</summary>
    Private Sub Saisir(f As CHEQUE_EXPRESS.Form1, controle As Control, texte As String)
        Montrer(f, controle)
        ' DoEvents after each focus change lets the GotFocus and LostFocus handlers run. Moving
        ' focus to the TabControl is what makes the field lose its focus.
        controle.Focus() : Application.DoEvents()
        controle.Text = texte
        f.TabControl1.Focus() : Application.DoEvents()
    End Sub
End Class
