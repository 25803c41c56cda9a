Imports CHEQUE_EXPRESS

Public Class HistoriqueTests
    ''' <summary>
    ''' Opens Historique > Historique des chèques imprimés and returns the grid's rows (amount, date,
    ''' payee, bank), read from the open window before its Fermer button closes it.
    ''' </summary>
    Private Function LireHistorique(f As Form1) As List(Of String())
        ' lignes stays Nothing unless a tick actually found the window, so the NotNull check below
        ' fails the test when the history window never appeared, instead of passing an empty list
        ' on.
        Dim lignes As List(Of String()) = Nothing
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick, Sub()
                                       ' Ticks that come before the history window is shown return
                                       ' at once and leave the timer running for the next try 200
                                       ' ms later.
                                       Dim h = Application.OpenForms.OfType(Of historique).FirstOrDefault()
                                       If h Is Nothing OrElse Not h.Visible Then Return
                                       minuterie.Stop()
                                       ' Each row becomes an array of its cell values in column
                                       ' order, which is the shape the assertions compare against.
                                       lignes = h.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()).ToList()
                                       h.Button1.PerformClick()
                                   End Sub
        ' The timer starts before the click because, if the menu item shows the window modally,
        ' PerformClick returns only once Button1 has closed it, and the ticks run inside that
        ' modal loop.
        minuterie.Start()
        f.HistoriqueDesChèquesImprimésToolStripMenuItem.PerformClick()
        minuterie.Dispose()
        Assert.NotNull(lignes)
        Return lignes
    End Function

    ''' <summary>Answers the next message box titled titre with reponse.</summary>
    Private Sub Repondre(titre As String, reponse As DialogResult)
        Dim minuterie As New Timer With {.Interval = 200}
        AddHandler minuterie.Tick, Sub()
                                       ' The box is matched on its exact caption, so titre must
                                       ' equal the box's title character for character.
                                       Dim m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = titre)
                                       If m Is Nothing Then Return
                                       minuterie.Stop()
                                       ' Setting DialogResult on a modal form closes it and hands
                                       ' that value back to the code that opened it.
                                       m.DialogResult = reponse
                                   End Sub
        ' The timer keeps ticking until a matching box shows up, so Repondre has to be called
        ' before the click that opens the box.
        minuterie.Start()
    End Sub

    Private Sub Enregistrer(f As Form1, montant As String, ordre As String, banque As Integer, jour As Date)
        f.TextChiffre.Text = montant
        f.ComboOrdre.Text = ordre
        f.ComboBanque.SelectedIndex = banque
        ' CStr formats the date with the current culture, the same way the assertions build their
        ' expected text, so the comparison holds on any locale.
        f.TextDate.Text = CStr(jour)
        f.Button23.PerformClick()
    End Sub

    <Fact>
    Public Sub Enregistrer_DeuxCheques_VisiblesDansHistorique_BanqueAdaptableVide()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Assert.Empty(LireHistorique(f))
        Enregistrer(f, "125,50", "Jean Dupont", 3, New Date(2025, 3, 15))
        Enregistrer(f, "40", "Marie Durand", 11, New Date(2025, 4, 2))
        Dim lignes = LireHistorique(f)
        Assert.Equal(2, lignes.Count)
        ' Rows keep the order in which they were saved; bank index 3 shows as LCL and index 11
        ' shows an empty bank name.
        Assert.Equal({"125,50", CStr(New Date(2025, 3, 15)), "Jean Dupont", "LCL"}, lignes(0))
        Assert.Equal({"40", CStr(New Date(2025, 4, 2)), "Marie Durand", ""}, lignes(1))
        FermerTout()
    End Sub

    <Fact>
    Public Sub EffacerHistorique_NonGarde_OuiVide()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Enregistrer(f, "10", "Paul Martin", 0, Today)
        ' The first answer, No, keeps the one saved cheque; the second answer, Yes, empties the
        ' history.
        Repondre("EFFACER L'HISTORIQUE DES CHÈQUES", DialogResult.No)
        f.SupprimerLhistoriqueToolStripMenuItem.PerformClick()
        Assert.Single(LireHistorique(f))
        Repondre("EFFACER L'HISTORIQUE DES CHÈQUES", DialogResult.Yes)
        f.SupprimerLhistoriqueToolStripMenuItem.PerformClick()
        Assert.Empty(LireHistorique(f))
        FermerTout()
    End Sub
End Class
