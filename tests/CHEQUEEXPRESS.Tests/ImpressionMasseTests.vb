Imports System.IO
Imports CHEQUE_EXPRESS

Public Class ImpressionMasseTests

    Private Shared Function Lots() As String
        ' NouvelUtilisateur deletes this folder together with the rest of Cheque-Express, so no
        ' batch left over from an earlier test can be found here.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Cheque-Express", "LotsDeCheques")
    End Function

    ''' <summary>The grid's rows as the batch file writes them.</summary>
    Private Shared Function Lignes(m As Impression_masse) As List(Of String)
        ' Without the IsNewRow filter, the grid's blank entry row would add a line of empty cells,
        ' ";;;" for four columns, to every comparison.
        Return m.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(";", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToList()
    End Function

    ''' <summary>The rows of the program's history window.</summary>
    Private Shared Function Historique() As Integer
        Dim h As New historique()
        h.Show()
        ' DoEvents lets the window's load handlers run and fill the grid before its rows are
        ' counted.
        Application.DoEvents()
        ' Find searches nested controls too, and Single fails unless exactly one grid has that
        ' name; the caller only compares a count before and after, so any constant extra row
        ' cancels out.
        Dim n = h.Controls.Find("DataGridView1", True).Cast(Of DataGridView).Single().Rows.Count
        h.Close()
        Return n
    End Function

    <Fact>
    Public Sub LotExemple_AjoutEnregistrementEtReouverture()
        NouvelUtilisateur()
        Demarrer()
        Dim m As New Impression_masse()
        m.Show()
        ' Exemple.txt is read after NouvelUtilisateur has removed the whole Cheque-Express folder,
        ' so its three rows cannot come from an earlier run.
        m.ChargerLot(Path.Combine(Lots(), "Exemple.txt"))
        Assert.Equal(3, Lignes(m).Count)
        m.DataGridView1.Rows.Add("42,10", "Paul Durand", "Nantes", "2 janvier 2027")
        Dim attendues = Lignes(m)
        m.EnregistrerLot(Path.Combine(Lots(), "Essai.txt"))
        ' The grid is cleared before reloading, so the rows compared afterwards can only have come
        ' from Essai.txt.
        m.DataGridView1.Rows.Clear()
        m.ChargerLot(Path.Combine(Lots(), "Essai.txt"))
        Assert.Equal(attendues, Lignes(m))
        FermerTout()
    End Sub

    <Fact>
    Public Sub MontantVide_LotRefuseAvecMessage()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.TextChiffre.Text = ""
        Dim m As New Impression_masse()
        m.Show()
        m.DataGridView1.Rows.Add("10", "Jean Dupont", "Paris", "15 décembre 2026")
        m.DataGridView1.Rows.Add("", "Marie Martin", "Lyon", "15 décembre 2026")
        Dim message As String = Nothing
        Dim minuterie As New Timer With {.Interval = 300}
        AddHandler minuterie.Tick, Sub()
                                       ' The box is found by the name of its type and closed from
                                       ' the timer, because the Imprimer click does not return
                                       ' while the box is open.
                                       Dim boite = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.GetType().Name = "MessageBoxForm")
                                       If boite IsNot Nothing Then
                                           minuterie.Stop()
                                           message = boite.Text
                                           boite.Close()
                                       End If
                                   End Sub
        minuterie.Start()
        m.Imprimer.PerformClick()
        minuterie.Stop()
        ' The box's title must be the program name, and the main window's amount field must still
        ' be empty, not holding the 10 from the first row.
        Assert.Equal(f.NOMPROGRAMME, message)
        Assert.Equal("", f.TextChiffre.Text)
        FermerTout()
    End Sub

    <Fact>
    Public Sub LotDeDeux_DeuxChequesImprimesEtEnregistres()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Dim m As New Impression_masse()
        m.Show()
        m.DataGridView1.Rows.Add("125", "Jean Dupont", "Paris", "15 décembre 2026")
        m.DataGridView1.Rows.Add("1250,50", "Marie Martin", "Lyon", "15 décembre 2026")
        Dim avant = Historique()
        ' Imprimer waits for two new PDFs and sorts them by write time, so pages(0) belongs to the
        ' first row: 125 prints as "cent vingt-cinq euros" and 1250,50 as the words checked for
        ' pages(1).
        Dim pages = Imprimer(Sub() m.Imprimer.PerformClick(), 2)
        Assert.Equal(2, pages.Count)
        Assert.Contains("Jean Dupont", pages(0))
        Assert.Contains("cent vingt-cinq euros", pages(0))
        Assert.Contains("Marie Martin", pages(1))
        Assert.Contains("mille deux cent cinquante euros et cinquante centimes", pages(1))
        ' Each cheque printed in the batch adds one row to the history.
        Assert.Equal(avant + 2, Historique())
        FermerTout()
    End Sub
End Class
