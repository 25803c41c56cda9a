Imports System.IO
Imports CHEQUE_EXPRESS

''' <summary>
''' The settings window (reglages) as a user drives it: shown from the default instance the
''' program opens, its message boxes and dialogs answered from a timer.
''' </summary>
Public Class ReglagesTests

    ''' <summary>The settings window (default instance) shown on the tab onglet.</summary>
    Private Shared Function Ouvrir(Optional onglet As Integer = 0) As reglages
        ' While the default instance is open, it is the same object; once it is disposed, My.Forms
        ' creates a new one, so an Ouvrir after a closing starts from a fresh window.
        Dim r = CHEQUE_EXPRESS.My.MyProject.Forms.reglages
        r.Show()
        ' DoEvents after the tab change lets the page's handlers run before the test reads or sets
        ' its controls.
        r.TabControl1.SelectedIndex = onglet
        Application.DoEvents()
        Return r
    End Function

    ''' <summary>
    ''' Runs action; each modal window it opens (message box, dialog) goes once to reponse, from a
    ''' timer, and is closed if it is still open after that. Returns how many opened.
    ''' </summary>
    Private Shared Function Repondre(reponse As Action(Of Form), action As Action) As Integer
        Dim vus As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   ' The first tick that sees a modal window passes it to reponse;
                                   ' if the window is still open on a later tick, it is closed.
                                   ' This only works while action is blocked inside that window's
                                   ' modal loop.
                                   If vus.Add(d) Then reponse(d) Else d.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when action throws, so no window opened by
            ' a later test is answered.
            t.Dispose()
        End Try
        ' This counts distinct modal windows; it is 0 when action returned without opening any.
        Return vus.Count
    End Function

    Private Shared Function Controles(c As Control) As IEnumerable(Of Control)
        ' Depth first: each control comes before its own children.
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(Controles(k)))
    End Function

    Private Shared Sub Cliquer(d As Form, texte As String)
        ' First throws when no button has exactly this text, which fails the test.
        Controles(d).OfType(Of Button).First(Function(b) b.Text = texte).PerformClick()
    End Sub

    ''' <summary>In a file dialog: types the path as the file name and clicks Save or Open.</summary>
    Private Shared Sub Choisir(d As Form, chemin As String)
        ' Only a plain ComboBox with the editable DropDown style counts, which leaves out derived
        ' combo types inside the dialog.
        Controles(d).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = chemin
        Cliquer(d, If(d.Text = "Open", "Open", "Save"))
    End Sub

    Private Shared ReadOnly Oui As Action(Of Form) = Sub(d) Cliquer(d, "Yes")
    Private Shared ReadOnly Ok As Action(Of Form) = Sub(d) Cliquer(d, "OK")

    <Fact>
    Public Sub Reglages_RetrouvesApresFermetureEtNouveauDemarrage_PositionsParBanque()
        NouvelUtilisateur()
        Demarrer()
        Dim r = Ouvrir()
        r.ComboBanque.SelectedIndex = 3
        r.SommeLet1Gauche.Value = 50
        r.NumeroCompteGauche.Value = 40
        r.Exp1g.Value = 30
        r.NumericUpDown1.Value = 12
        r.TextMonnaieSing.Text = "dollar"
        r.NumericUpDown27.Value = 2
        r.Close()
        FermerTout()
        Demarrer()
        r = Ouvrir()
        Assert.Equal(3, r.ComboBanque.SelectedIndex)
        ' Positions are stored per bank: bank 3 reads back 50, while bank 2 keeps its own 31.
        Assert.Equal(50S, r.LireReglageBanque(3, "SL1G"))
        Assert.Equal(31S, r.LireReglageBanque(2, "SL1G"))
        ' After a restart, the reopened window shows bank 3 again with every value that was set.
        Assert.Equal({50D, 40D, 30D, 12D, 2D}, {r.SommeLet1Gauche.Value, r.NumeroCompteGauche.Value, r.Exp1g.Value, r.NumericUpDown1.Value, r.NumericUpDown27.Value})
        Assert.Equal("dollar", r.TextMonnaieSing.Text)
        FermerTout()
    End Sub

    <Fact>
    Public Sub DefautDesOngletsDosEnveloppePerso_ApresLaQuestion()
        NouvelUtilisateur()
        Demarrer()
        Dim r = Ouvrir()
        r.NumeroCompteGauche.Value = 70
        r.RadioButton2.Checked = True
        r.Exp1g.Value = 99
        r.EnvHoriz.Checked = True
        r.NumericUpDown1.Value = 99
        r.Close()
        r = Ouvrir(1)
        ' Answering No shows exactly one box and leaves the back's position at 70.
        Assert.Equal(1, Repondre(Sub(d) Cliquer(d, "No"), Sub() r.Button7.PerformClick()))
        Assert.Equal(70D, r.NumeroCompteGauche.Value)
        Repondre(Oui, Sub() r.Button7.PerformClick())
        ' Answering Yes restores the back's defaults: 35 and RadioButton1.
        Assert.Equal(35D, r.NumeroCompteGauche.Value)
        Assert.True(r.RadioButton1.Checked)
        r.TabControl1.SelectedIndex = 2
        Repondre(Oui, Sub() r.Button9.PerformClick())
        ' The envelope's reset gives 28 and turns vertical printing back on.
        Assert.Equal(28D, r.Exp1g.Value)
        Assert.True(r.EnvVert.Checked)
        r.TabControl1.SelectedIndex = 3
        Repondre(Oui, Sub() r.Button11.PerformClick())
        Assert.Equal(10D, r.NumericUpDown1.Value)
        FermerTout()
    End Sub

    <Fact>
    Public Sub DefautDeChaqueGroupeDuGeneral_EtDuGeneralEntier()
        NouvelUtilisateur()
        Demarrer()
        Dim r = Ouvrir(4)
        ' All five groups are moved off their defaults at once, so each reset button can be
        ' checked against the others.
        Dim deranger = Sub()
                           r.cboPrinter.SelectedIndex = -1
                           r.ComboPrintResolution.SelectedIndex = 2
                           Principal.FONTCHOISIE = New Font("arial", 20)
                           r.TextBox1.Font = Principal.FONTCHOISIE
                           r.TextSymboleMonaie.Text = "$"
                           r.TextcarLim.Text = "#"
                           r.TextMonnaieSing.Text = "dollar"
                           r.TextCentimePluriel.Text = "cents"
                           r.NumericUpDown27.Value = 5
                           r.NumericUpDown28.Value = -5
                       End Sub
        ' A new PrintDocument's printer name is the default printer, which the printer group's
        ' reset must select again.
        Dim imprimante = New Printing.PrintDocument().PrinterSettings.PrinterName
        Dim groupes As New Dictionary(Of Button, Func(Of Boolean)) From {
            {r.Button12, Function() r.cboPrinter.Text = imprimante AndAlso r.ComboPrintResolution.SelectedIndex = 0},
            {r.Button13, Function() Principal.FONTCHOISIE.Equals(New Font("arial", 11)) AndAlso r.TextBox1.Font.Equals(Principal.FONTCHOISIE)},
            {r.Button14, Function() r.TextSymboleMonaie.Text & r.TextcarLim.Text = "€***"},
            {r.Button15, Function() String.Join(" ", r.TextMonnaieSing.Text, r.TextCentimeSing.Text, r.TextMonnaiePluriel.Text, r.TextCentimePluriel.Text) = "euro centime euros centimes"},
            {r.Button16, Function() r.NumericUpDown27.Value = 0 AndAlso r.NumericUpDown28.Value = 0}}
        deranger()
        For Each g In groupes
            ' Later groups are still false after earlier buttons have been clicked, so a button
            ' that reset more than its own group would fail here.
            Assert.False(g.Value.Invoke(), g.Key.Name)
            g.Key.PerformClick()
            Assert.True(g.Value.Invoke(), g.Key.Name)
        Next
        deranger()
        ' Button4 restores every group in one click.
        r.Button4.PerformClick()
        Assert.True(groupes.Values.All(Function(g) g.Invoke()))
        FermerTout()
    End Sub

    <Fact>
    Public Sub BoutonsOkFerment_ExportImportSOuvre()
        NouvelUtilisateur()
        Demarrer()
        Dim ouverte As Form = Nothing
        Repondre(Sub(d)
                     ouverte = d
                     d.Close()
                 End Sub, Sub() Ouvrir(4).Button17.PerformClick())
        Assert.IsType(Of Export_Import)(ouverte)
        For Each b In {(4, "Button5"), (2, "Button8"), (3, "Button10")}
            Dim r = Ouvrir(b.Item1)
            r.Controls.Find(b.Item2, True).OfType(Of Button).Single().PerformClick()
            ' Each OK button closes and disposes the window, so the next Ouvrir gets a new default
            ' instance.
            Assert.True(r.IsDisposed, b.Item2)
        Next
        FermerTout()
    End Sub

    ''' <summary>
    ''' The window as the main window opens it again and again: each entry shows its own page, and
    ''' the currency words chosen there reach the amount in words at its closing.
    ''' </summary>
    <Fact>
    Public Sub Entrees_MontrentLeurPage_LaMonnaieSuitDansLesMots()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.TextChiffre.Text = "2000000"
        ' Each menu entry is paired with the one tab index it must show; repeated entries check
        ' that an earlier opening does not carry over.
        Dim entrees = {(f.RèglagesDosDeChèquesToolStripMenuItem, "1"), (f.RéglagesToolStripMenuItem, "4"), (f.RéglageChèqueToolStripMenuItem, "0"),
                       (f.RèglagesEnveloppesToolStripMenuItem, "2"), (f.RéglagesToolStripMenuItem, "4"), (f.RèglagesDosDeChèquesToolStripMenuItem, "1")}
        For Each entree In entrees
            Dim montrees As String = Nothing
            Repondre(Sub(d)
                         Dim r = CType(d, reglages)
                         ' Only the page on view has Visible set, so the list comes out as a
                         ' single index such as "4".
                         montrees = String.Join(",", r.TabControl1.TabPages.Cast(Of TabPage).Where(Function(p) p.Visible).Select(Function(p) r.TabControl1.TabPages.IndexOf(p)))
                         r.TextMonnaiePluriel.Text = "dollars"
                         r.Close()
                     End Sub, Sub() entree.Item1.PerformClick())
            Assert.Equal(entree.Item2, montrees)
        Next
        ' For 2000000, the plural "dollars" set in the window reaches the amount in words as "deux
        ' millions de dollars" once the window closes.
        Assert.Equal("deux millions de dollars", f.TextBoxSommeChiffre.Text)
        FermerTout()
    End Sub

    <Fact>
    Public Sub PoliceChoisie_EstCelleDuChequeApresNouveauDemarrage()
        NouvelUtilisateur()
        Demarrer()
        Dim r = Ouvrir(4)
        Dim choisie As String = Nothing
        Repondre(Sub(d)
                     Dim listes = Controles(d).OfType(Of ListBox).ToList()
                     ' The size list is the one holding "14"; the font list is the other one
                     ' without "Bold", which rules out the style list. The chosen font is the
                     ' first name that differs from the current one.
                     Dim tailles = listes.First(Function(l) l.Items.Cast(Of Object).Any(Function(o) o.ToString = "14"))
                     Dim polices = listes.First(Function(l) l IsNot tailles AndAlso Not l.Items.Cast(Of Object).Any(Function(o) o.ToString = "Bold"))
                     choisie = polices.Items.Cast(Of Object).Select(Function(o) o.ToString).First(Function(n) n <> polices.Text)
                     polices.SelectedIndex = polices.FindStringExact(choisie)
                     tailles.SelectedIndex = tailles.FindStringExact("14")
                     Cliquer(d, "OK")
                 End Sub, Sub() r.Button3.PerformClick())
        Assert.Equal({choisie, "14"}, {r.TextBox1.Font.Name, r.TextBox1.Font.SizeInPoints.ToString})
        r.Close()
        FermerTout()
        Demarrer()
        ' After a restart, the main window's chosen font keeps the picked name and size 14.
        Assert.Equal({choisie, "14"}, {Principal.FONTCHOISIE.Name, Principal.FONTCHOISIE.SizeInPoints.ToString})
        FermerTout()
    End Sub

    <Fact>
    Public Sub MiseEnPageBanque_ExporteeImporteeSurUneAutreBanque_AutreFormeRefusee()
        NouvelUtilisateur()
        Demarrer()
        Dim fichier = Path.Combine(Path.GetTempPath(), "reglages-" & Guid.NewGuid.ToString & ".txt")
        Dim r = Ouvrir()
        r.ComboBanque.SelectedIndex = 3
        r.SommeLet1Gauche.Value = 50
        ' The export opens exactly one modal window, the save dialog.
        Assert.Equal(1, Repondre(Sub(d) Choisir(d, fichier), Sub() r.Button19.PerformClick()))
        Dim lignes = File.ReadAllLines(fichier)
        ' The file holds fifteen keys in a fixed order, one key=value per line.
        Assert.Equal({"SL1G", "SL1H", "SL1L", "SL2G", "SL2H", "SCG", "SCH", "DG", "DH", "LG", "LH", "DAG", "DAH", "SG", "SH"}, lignes.Select(Function(l) l.Split("="c)(0)))
        Assert.Contains("SL1G=50", lignes)
        r.ComboBanque.SelectedIndex = 5
        ' The same file imported while bank 5 is selected copies bank 3's positions to bank 5.
        Repondre(Sub(d) Choisir(d, fichier), Sub() r.Button20.PerformClick())
        r.Close()
        r = Ouvrir()
        For Each l In lignes
            Assert.Equal(CShort(l.Split("="c)(1)), r.LireReglageBanque(5, l.Split("="c)(0)))
        Next

        ' Another shape: a key missing, an unknown key, a value that is not a number, a key twice,
        ' a value the control cannot take. Each is refused and changes nothing.
        Dim autres = lignes.Select(Function(l) l.Split("="c)(0) & "=60").ToList()
        ' Every value is 60: SH missing, an unknown XX key, SH not a number, SG twice with SH
        ' missing, and SH at 99999.
        Dim mauvais = {autres.Take(14), autres.Concat({"XX=1"}), autres.Take(14).Concat({"SH=six"}),
                       autres.Take(14).Concat({"SG=60"}), autres.Take(14).Concat({"SH=99999"})}
        For Each m In mauvais
            File.WriteAllLines(fichier, m)
            Assert.False(r.ImporterReglageBanque(fichier))
        Next
        ' The file still holds the SH=99999 shape, so the button path opens two windows: the open
        ' dialog and a box titled with the program name, answered OK.
        Assert.Equal(2, Repondre(Sub(d) If d.Text = Principal.NOMPROGRAMME Then Ok(d) Else Choisir(d, fichier),
                                 Sub() r.Button20.PerformClick()))
        r.ExporterReglageBanque(fichier)
        ' Exporting again gives the first file line for line, so none of the refused imports
        ' changed a value.
        Assert.Equal(lignes, File.ReadAllLines(fichier))
        ' A position with a decimal, as typed, comes back as the export wrote it.
        r.DestinataireGauche.Value = 60.5D
        r.ExporterReglageBanque(fichier)
        r.DestinataireGauche.Value = 8
        Assert.True(r.ImporterReglageBanque(fichier))
        Assert.Equal(60.5D, r.DestinataireGauche.Value)
        File.Delete(fichier)
        FermerTout()
    End Sub

    <Fact>
    Public Sub CasesLettreChequeEtLaser_MessageQuandLUtilisateurCoche()
        NouvelUtilisateur()
        Demarrer()
        Dim r = Ouvrir()
        ' Ticking the box opens one message and enables both offset fields.
        Assert.Equal(1, Repondre(Ok, Sub() r.CheckBoxImpressionLettreCheque.Checked = True))
        Assert.True(r.NumericUpDecalV.Enabled AndAlso r.NumericUpDecalH.Enabled)
        ' Unticking opens no message and disables both fields.
        Assert.Equal(0, Repondre(Ok, Sub() r.CheckBoxImpressionLettreCheque.Checked = False))
        Assert.False(r.NumericUpDecalV.Enabled OrElse r.NumericUpDecalH.Enabled)
        ' Ticking all four boxes opens four messages, one for each box.
        Assert.Equal(4, Repondre(Ok, Sub()
                                         r.CheckBoxImpressionLettreCheque.Checked = True
                                         r.CheckLaser.Checked = True
                                         r.CheckLaserEnveloppes.Checked = True
                                         r.CheckLaserImprPersos.Checked = True
                                     End Sub))
        r.Close()
        ' Reopening restores all four boxes ticked without showing any message.
        Assert.Equal(0, Repondre(Ok, Sub() r = Ouvrir()))
        Assert.True(r.NumericUpDecalV.Enabled AndAlso r.CheckLaser.Checked AndAlso r.CheckLaserEnveloppes.Checked AndAlso r.CheckLaserImprPersos.Checked)
        FermerTout()
    End Sub
End Class
