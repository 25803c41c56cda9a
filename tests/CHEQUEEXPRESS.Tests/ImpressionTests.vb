Imports System.Drawing.Printing
Imports CHEQUE_EXPRESS

''' <summary>
''' The cheque front, its back, the envelope and the custom document, printed on the CUPS-PDF
''' printer and read back, or drawn through a preview controller.
''' </summary>
Public Class ImpressionTests

    ''' <summary>A signature of 200 x 100 pixels, blue on white.</summary>
    Private Shared Function Signature() As Bitmap
        ' The bitmap is 200 wide and 100 high, so whether its blue box comes out taller or wider
        ' on a page shows whether the signature was drawn turned.
        Dim bmp As New Bitmap(200, 100)
        Using g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            g.FillRectangle(Brushes.Blue, 0, 0, 200, 100)
        End Using
        Return bmp
    End Function

    ''' <summary>The page that the document draws, through a preview controller.</summary>
    Private Shared Function Page(document As PrintDocument) As Bitmap
        ' With a PreviewPrintController, Print renders the pages to images instead of sending them
        ' to a printer, so pixels can be checked without CUPS.
        Dim apercu As New PreviewPrintController
        document.PrintController = apercu
        document.Print()
        ' Only the first page is returned; new Bitmap turns the preview image into pixels that
        ' GetPixel can read.
        Return New Bitmap(apercu.GetPreviewPageInfo()(0).Image)
    End Function

    ''' <summary>The box around the blue pixels of the page (empty when there are none).</summary>
    Private Shared Function Bleu(page As Bitmap) As Rectangle
        ' The box starts as Rectangle.Empty and the first match replaces it outright, because a
        ' union with the empty rectangle at (0,0) would stretch the box back to the page's corner.
        Dim boite = Rectangle.Empty
        For x = 0 To page.Width - 1
            For y = 0 To page.Height - 1
                Dim c = page.GetPixel(x, y)
                ' Strong blue with little red or green counts; for example (0, 0, 255) matches,
                ' while black text or grey does not.
                If c.B > 150 AndAlso c.R < 100 AndAlso c.G < 100 Then
                    ' For example, blue pixels at (10,5) and (12,8) give a box with X 10, Y 5,
                    ' width 3 and height 4.
                    boite = If(boite.IsEmpty, New Rectangle(x, y, 1, 1), Rectangle.Union(boite, New Rectangle(x, y, 1, 1)))
                End If
            Next
        Next
        Return boite
    End Function

    <Fact>
    Public Sub Cheque_ImprimeMontantOrdreLieuDate_EtRetientOrdreEtLieu()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.ComboBanque.SelectedIndex = 2
        f.TextChiffre.Text = "1250,50"
        ' The words that the cheque tab shows for the amount.
        f.TextBoxSommeChiffre.Text = "mille deux cent cinquante euros et cinquante centimes"
        f.ComboOrdre.Text = "Jean Dupont"
        f.ComboLieu.Text = "Lyon"

        ' Button4 prints the cheque front; Single fails unless exactly one PDF arrived.
        Dim texte = Imprimer(Sub() f.Button4.PerformClick()).Single()

        Assert.Contains("mille deux cent cinquante euros et cinquante centimes", texte)
        ' Payee on the left, amount in figures on the right, on the same height (DH 33, SCH 34 mm).
        Assert.Matches("Jean Dupont +\*\*\*1250,50 €\*\*\*", texte)
        Assert.Contains("Lyon", texte)
        Assert.Contains(f.TextDate.Text, texte)
        ' Str(1) gives " 1" with a leading space, the key under which printing records the last
        ' payee and the last place.
        Assert.Equal("Jean Dupont", GetSetting("AppNames", "nor", Str(1), ""))
        Assert.Equal("Lyon", GetSetting("AppNames", "nli", Str(1), ""))
        Assert.Contains("Jean Dupont", f.ComboOrdre.Items.Cast(Of String))

        ' Words longer than the first line (88 mm) go on to the second.
        f.TextBoxSommeChiffre.Text = "neuf cent quatre-vingt-dix-neuf mille neuf cent quatre-vingt-dix-neuf euros et quatre-vingt-dix-neuf centimes"
        ' The text is split on line feeds with empty lines dropped, so the line holding the start
        ' of the amount is immediately followed by the line holding its rest.
        Dim lignes = Imprimer(Sub() f.Button4.PerformClick()).Single().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim premiere = Array.FindIndex(lignes, Function(l) l.Contains("neuf cent quatre-vingt-dix-neuf mille"))
        Assert.True(premiere >= 0)
        ' The wrap must come before "centimes": the first line lacks it and the next line carries
        ' it.
        Assert.DoesNotContain("centimes", lignes(premiere))
        Assert.Contains("centimes", lignes(premiere + 1))
        FermerTout()
    End Sub

    <Fact>
    Public Sub Cheque_TourneQuandVertical_SignatureSeulementCochee_ApercuMiniSuitLeCheque()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.PictureBox1.Image = Signature()
        f.CheckBox1.Checked = True
        ' For a new user the mini preview first shows the back in portrait; Button3 then puts the
        ' cheque front document in it.
        f.Lancer_Apercu_mini()
        Assert.Same(f.PrintDocumentDosdeChequePortrait, f.PrintPreviewControl1.Document)
        f.Button3.PerformClick()
        Assert.Same(f.PrintDocumentPaysage, f.PrintPreviewControl1.Document)

        ' A new user prints vertically: the page and the signature are turned.
        Dim vertical = Page(f.PrintDocumentPaysage)
        Assert.True(vertical.Height > vertical.Width)
        Dim boite = Bleu(vertical)
        ' The 200 x 100 signature gives a box taller than wide only when it has been turned with
        ' the page.
        Assert.True(boite.Height > boite.Width)

        ' With vertical printing switched off, the page and the signature must both come out wider
        ' than tall.
        f.IMPRESSIONVERTICALE = 0
        f.Button3.PerformClick()
        Dim horizontale = Page(f.PrintDocumentPaysage)
        Assert.True(horizontale.Width > horizontale.Height)
        boite = Bleu(horizontale)
        Assert.True(boite.Width > boite.Height)

        f.CheckBox1.Checked = False
        ' With the box unticked, no blue pixel at all is drawn.
        Assert.True(Bleu(Page(f.PrintDocumentPaysage)).IsEmpty)
        FermerTout()
    End Sub

    <Fact>
    Public Sub Enveloppe_DeuxOrientations_LignesCocheesSeulement()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.TabControl1.SelectedTab = f.TabPage3
        f.LARGEUR_ENVELOPPE = 220 : f.HAUTEUR_ENVELOPPE = 110
        f.CheckBox8.Checked = False
        f.ComboBox1.Text = "Paul Martin" : f.CheckBox9.Checked = True
        f.ComboBox2.Text = "2 rue Neuve" : f.CheckBox10.Checked = False
        f.ComboDest1.Text = "Marie Durand" : f.CheckBox11.Checked = True
        f.ComboDest2.Text = "9 avenue Foch" : f.CheckBox12.Checked = True
        f.ComboDest3.Text = "75016 Paris" : f.CheckBox13.Checked = False

        ' The same fields are checked in both orientations; 1 puts the portrait envelope document
        ' in the mini preview and 0 the landscape one.
        For Each verticale As Short In {1, 0}
            f.IMPRESSION_ENVELOPPE_VERTICALE = verticale
            f.Lancer_Apercu_enveloppe_mini()
            Assert.Same(If(verticale = 1, f.PrintEnveloppePortrait, f.PrintEnveloppePaysage), f.PrintPreviewControl2.Document)
            Dim texte = Imprimer(Sub() f.Button15.PerformClick()).Single()
            Assert.Contains("Paul Martin", texte)
            Assert.Contains("Marie Durand", texte)
            Assert.Contains("9 avenue Foch", texte)
            ' The unticked lines, the sender's address and the recipient's town, must not print.
            Assert.DoesNotContain("2 rue Neuve", texte)
            Assert.DoesNotContain("75016 Paris", texte)
        Next
        FermerTout()
    End Sub

    ''' <summary>
    ''' The back (its default, turned page) and the custom document print the ticked fields only.
    ''' </summary>
    <Fact>
    Public Sub DosEtPersonnalise_ChampsCochesSeulement()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.TabControl1.SelectedTab = f.TabPage2
        f.CBNumCompte.Text = "FR7612345" : f.CheckBox2.Checked = True
        f.CBNomTitulaire.Text = "Paul Martin" : f.CheckBox3.Checked = False
        ' Only the ticked account number prints on the back; the unticked holder name does not.
        Dim dos = Imprimer(Sub() f.Button10.PerformClick()).Single()
        Assert.Contains("FR7612345", dos)
        Assert.DoesNotContain("Paul Martin", dos)

        f.TabControl1.SelectedTab = f.TabPage4
        f.TextBox6.Text = "Facture 42" : f.CheckBox16.Checked = True
        f.TextBox8.Text = "Total 99" : f.CheckBox18.Checked = False
        Dim perso = Imprimer(Sub() f.Button22.PerformClick()).Single()
        Assert.Contains("Facture 42", perso)
        Assert.DoesNotContain("Total 99", perso)
        FermerTout()
    End Sub

    <Fact>
    Public Sub Cheque_EssaiTermine_RefuseEtOuvreCommanderPro()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.ComboOrdre.Text = "Jean Dupont"
        ' 2 is the licence status this test treats as the end of the trial.
        f.STATUTLICENCE = 2
        Dim ouverte = False
        ' The timer closes each CommanderPro window it finds; the flag records that one opened
        ' while Imprimer_Cheque ran.
        Dim minuterie As New Timer With {.Interval = 300}
        AddHandler minuterie.Tick, Sub()
                                       For Each fenetre In Application.OpenForms.OfType(Of CommanderPro).ToList()
                                           ouverte = True
                                           fenetre.Close()
                                       Next
                                   End Sub
        minuterie.Start()
        Dim imprime = f.Imprimer_Cheque()
        minuterie.Stop()

        Assert.False(imprime)
        Assert.True(ouverte)
        ' A refused print records no payee in the settings.
        Assert.Equal("", GetSetting("AppNames", "nor", Str(1), ""))
        FermerTout()
    End Sub

    ''' <summary>
    ''' Typing in a field whose text refreshes a mini preview: the field keeps the focus from key to
    ''' key, and nothing half-typed joins its list.
    ''' </summary>
    <Fact>
    Public Sub ApercuMini_LaSaisieGardeLeChamp()
        NouvelUtilisateur()
        Dim f = Demarrer()
        ' One field is typed into on each of three tabs: cheque, back and envelope.
        For Each champ In {Tuple.Create(Of TabPage, Control)(f.TabPage1, f.ComboOrdre), Tuple.Create(Of TabPage, Control)(f.TabPage2, f.LBNumCompte),
                           Tuple.Create(Of TabPage, Control)(f.TabPage3, f.ComboDest1)}
            f.TabControl1.SelectedTab = champ.Item1
            Application.DoEvents()
            champ.Item2.Focus() : champ.Item2.Text = ""
            ' Characters are added one at a time with DoEvents in between, so every refresh of the
            ' mini preview runs before focus is checked; the message names the field and the text
            ' typed so far.
            For Each c In "12 rue"
                champ.Item2.Text &= c
                Application.DoEvents()
                Assert.True(champ.Item2.Focused, champ.Item2.Name & " : " & champ.Item2.Text)
            Next
        Next
        ' Typing must add no half-typed entry to the recipient's list.
        Assert.Empty(f.ComboDest1.Items)
        FermerTout()
    End Sub

    ''' <summary>
    ''' After the preview window of the cheque, of the envelope and of the back (both orientations),
    ''' each shown with its page, the mini previews refresh with no error box.
    ''' </summary>
    <Fact>
    Public Sub ApercuPuisApercuMini_PagesSansErreur()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Dim fenetres As New List(Of String)
        Dim minuterie As New Timer With {.Interval = 300}
        AddHandler minuterie.Tick, Sub()
                                       ' Every visible window other than the main one is recorded,
                                       ' a preview as "page " plus whether it shows a page, any
                                       ' other window by its title, and then closed so the next
                                       ' step can go on.
                                       For Each d In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso x IsNot f).ToList()
                                           Dim apercu = TryCast(d, PrintPreviewDialog)
                                           fenetres.Add(If(apercu Is Nothing, d.Text, "page " & Blanc(apercu.PrintPreviewControl)))
                                           d.Close()
                                       Next
                                   End Sub
        minuterie.Start()
        For Each etape In {Sub() f.Aperçu.PerformClick(), Sub() f.Button3.PerformClick(), Sub() f.TabControl1.SelectedTab = f.TabPage3, Sub() f.Button13.PerformClick(),
                           Sub() f.Button11.PerformClick(), Sub() f.TabControl1.SelectedTab = f.TabPage2, Sub() f.Button9.PerformClick(),
                           Sub() SaveSetting("AppNames", "ReglDos", "impVERT", "0"), Sub() f.Button9.PerformClick(), Sub() f.Lancer_Apercu_mini()}
            ' After each step, one second of pumped messages lets the timer tick and any preview
            ' draw its page.
            etape()
            Dim attente = Diagnostics.Stopwatch.StartNew()
            While attente.ElapsedMilliseconds < 1000
                Application.DoEvents()
            End While
        Next
        minuterie.Stop()
        ' The ten steps must yield exactly four windows, each a preview showing a page; an error
        ' box would add its title and fail the comparison.
        Assert.Equal({"page True", "page True", "page True", "page True"}, fenetres)
        FermerTout()
    End Sub

    ''' <summary>Whether the preview control shows a page: white pixels on its grey.</summary>
    Private Shared Function Blanc(apercu As PrintPreviewControl) As Boolean
        Using bmp As New Bitmap(apercu.Width, apercu.Height)
            apercu.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
            ' Every fourth pixel in both directions is sampled; a 400 x 300 control gives 100 x 75
            ' = 7500 checks, enough to hit any page wider than four pixels.
            For x = 0 To bmp.Width - 1 Step 4
                For y = 0 To bmp.Height - 1 Step 4
                    ' ARGB values are compared because a Color read from a pixel does not equal
                    ' the named Color.White under =, even when it has the same value.
                    If bmp.GetPixel(x, y).ToArgb() = Color.White.ToArgb() Then Return True
                Next
            Next
        End Using
        Return False
    End Function
End Class
