Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the list entry whose value it is from the settings keys prefixe &amp; Str(i) (1 to
    ''' 100) that Form1_Load reads back. Only the first key holding it goes, as Items.Remove takes
    ''' only the first item.
    ''' </summary>
    Public Sub supprimer_reg(ByVal valeur As String, ByVal application As String, ByVal section As String, ByVal prefixe As String)
        Dim i As Integer
        For i = 1 To 100
            If GetSetting(application, section, prefixe & Str(i), "") = valeur Then
                DeleteSetting(application, section, prefixe & Str(i))
                Exit For
            End If
        Next
    End Sub

#Region "Chèque"

    ''' <summary>
    ''' A logo chosen by the user shows in its picture box and is kept under section/cle, as
    ''' Form1_Load reads it. A file that is no image leaves the box as it was.
    ''' </summary>
    Private Sub ChargerLogo(ByVal boite As PictureBox, ByVal section As String, ByVal cle As String)
        Dim chemin As String = ChoisirImage()
        If chemin = "" Then Exit Sub
        Try
            boite.Image = Image.FromFile(chemin)
            SaveSetting("AppNames", section, cle, chemin)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows OpenFileDialog1 for an image and returns the file chosen, or "" when cancelled.
    ''' </summary>
    Private Function ChoisirImage() As String
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.gif;*.png|Tous les fichiers|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Return OpenFileDialog1.FileName
        End If
        Return ""
    End Function

    ''' <summary>
    ''' The signature of the front and of the back is one image, kept under ima/ima, so both
    ''' buttons show it in both picture boxes. A file that is no image leaves them as they were.
    ''' </summary>
    Private Sub Charger_Click(sender As Object, e As EventArgs) Handles Charger.Click, Button8.Click
        Dim cheminImage As String = ChoisirImage()
        If cheminImage = "" Then Exit Sub
        Try
            PictureBox1.Image = Image.FromFile(cheminImage)
            PictureBox4.Image = Image.FromFile(cheminImage)
            SaveSetting("AppNames", "ima", "ima", cheminImage)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        SaveSetting("AppNames", "ima", "impima", If(CheckBox1.Checked, "1", "0"))
    End Sub

    ''' <summary>
    ''' Both buttons raise it when the choice moves, the one unticked first; the state read is
    ''' RadioButtonVert's, already final.
    ''' </summary>
    Private Sub RadioButtonVert_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonVert.CheckedChanged, RadioButtonHoriz.CheckedChanged
        IMPRESSIONVERTICALE = If(RadioButtonVert.Checked, 1, 0)
        PictureBoxVert.Visible = RadioButtonVert.Checked
        PictureBoxHoriz.Visible = Not RadioButtonVert.Checked
        SaveSetting("AppNames", "gen", "impv", CStr(IMPRESSIONVERTICALE))
    End Sub

    ''' <summary>
    ''' Lets through digits, editing keys and one decimal comma; a point is taken as the comma. At
    ''' most two decimals (the cents that the words say).
    ''' </summary>
    Private Sub TextChiffre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextChiffre.KeyPress
        If e.KeyChar = "."c Then e.KeyChar = ","c
        If Char.IsControl(e.KeyChar) Then Exit Sub
        ' The digits after the comma once the key has taken the place of the selection.
        Dim virgule As Integer = TextChiffre.Text.IndexOf(",")
        Dim decimales As Integer = TextChiffre.TextLength - TextChiffre.SelectionLength - virgule - 1
        If Char.IsDigit(e.KeyChar) And (virgule < 0 Or TextChiffre.SelectionStart <= virgule Or decimales < 2) Then Exit Sub
        If e.KeyChar = ","c And virgule < 0 And TextChiffre.TextLength - TextChiffre.SelectionStart - TextChiffre.SelectionLength <= 2 Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The amount in words, units then cents, with the currency names of the settings: singular
    ''' for one, plural above. 1250,50 gives "mille deux cent cinquante euros et cinquante
    ''' centimes"; no cents, no cents part; an empty or zero amount leaves the box empty. After
    ''' million(s) and milliard(s) the currency takes "de" ("un million d'euros").
    ''' </summary>
    Public Sub TextChiffre_TextChanged(sender As Object, e As EventArgs) Handles TextChiffre.TextChanged
        Dim montant As Double = Math.Round(Val(Replace(TextChiffre.Text, ",", ".")), 2)
        Dim unites As Long = CLng(Int(montant))
        Dim centimes As Long = CLng((montant - unites) * 100)
        Dim somme As String = ""
        If unites > 0 Then
            Dim monnaie As String = If(unites = 1, MONNAIESING, MONNAIEPLUR)
            somme = NumberToFrenchWords(unites) & If(unites Mod 1000000 <> 0, " ", If("aeiouyéè".Contains(LCase(Mid(monnaie, 1, 1))), " d'", " de ")) & monnaie
        End If
        If centimes > 0 Then
            If somme <> "" Then somme &= " et "
            somme &= NumberToFrenchWords(centimes) & " " & If(centimes = 1, CENTIMESING, CENTIMEPLUR)
        End If
        TextBoxSommeChiffre.Text = somme
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        reglages.TabControl1.SelectTab(0) : reglages.ShowDialog()
    End Sub
#End Region

#Region "Listes du dos de chèque et de l'enveloppe"

    ''' <summary>
    ''' Where Form1_Load finds each list: settings section, key prefix of its entries, number of
    ''' slots it reads and key of its last text.
    ''' </summary>
    Private Function ReglageDeListe(ByVal liste As Object) As String()
        If liste Is CBNumCompte Then Return {"dosc", "nc", "30", "ncLast"}
        If liste Is CBNomTitulaire Then Return {"dosc", "nomc", "30", "nomcLast"}
        If liste Is ComboBox1 Then Return {"PersoEnv", "exp1", "30", "e1Last"}
        If liste Is ComboBox2 Then Return {"PersoEnv", "exp2", "30", "e2Last"}
        If liste Is ComboBox2a Then Return {"PersoEnv", "exp3", "30", "e3Last"}
        If liste Is ComboBox2b Then Return {"PersoEnv", "exp4", "30", "e4Last"}
        If liste Is ComboDest1 Then Return {"PersoEnv", "dest1", "100", "d1Last"}
        If liste Is ComboDest2 Then Return {"PersoEnv", "dest2", "100", "d2Last"}
        If liste Is ComboDest3 Then Return {"PersoEnv", "dest3", "100", "d3Last"}
        If liste Is ComboDest4 Then Return {"PersoEnv", "dest4", "100", "d4Last"}
        Return {"PersoEnv", "dest5", "100", "d5Last"}
    End Function

    ''' <summary>
    ''' Delete removes the selected entry from the list and from the settings, after the same
    ''' question as ComboBox1_KeyDown.
    ''' </summary>
    Private Sub Liste_KeyDown(sender As Object, e As KeyEventArgs) Handles CBNumCompte.KeyDown, CBNomTitulaire.KeyDown, ComboBox2.KeyDown, ComboBox2a.KeyDown, ComboBox2b.KeyDown, ComboDest1.KeyDown, ComboDest2.KeyDown, ComboDest3.KeyDown, ComboDest4.KeyDown, ComboDest5.KeyDown
        If e.KeyCode = Keys.Delete Then
            Dim liste As ComboBox = CType(sender, ComboBox)
            Dim ligne As String = CType(liste.SelectedItem, String)
            If ligne <> vbNullString Then
                If ligne = liste.SelectedText Or liste.SelectionLength = 0 Then
                    Dim reponse As DialogResult = MessageBox.Show("Voulez-vous supprimer de la liste la ligne : " & ligne, NOMPROGRAMME, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    If reponse = DialogResult.No Then Exit Sub
                    supprimer_reg(ligne, "AppNames", ReglageDeListe(liste)(0), ReglageDeListe(liste)(1))
                    liste.Items.Remove(ligne)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The text left in the list is kept as its last text; a new one also joins the list and the
    ''' settings under the first free key of the slots Form1_Load reads. When all are taken it
    ''' stays out of the list.
    ''' </summary>
    Private Sub Liste_LostFocus(sender As Object, e As EventArgs) Handles CBNumCompte.LostFocus, CBNomTitulaire.LostFocus, ComboBox1.LostFocus, ComboBox2.LostFocus, ComboBox2a.LostFocus, ComboBox2b.LostFocus, ComboDest1.LostFocus, ComboDest2.LostFocus, ComboDest3.LostFocus, ComboDest4.LostFocus, ComboDest5.LostFocus
        Dim liste As ComboBox = CType(sender, ComboBox)
        Dim reglage() As String = ReglageDeListe(liste)
        SaveSetting("AppNames", reglage(0), reglage(3), liste.Text)
        Ajouter_Liste(liste, reglage(0), reglage(1), CInt(reglage(2)))
    End Sub

    ''' <summary>
    ''' A new text of the list joins its items and the settings under the first free key of the
    ''' section (prefixe & Str(i), 1 to nombre: the slots Form1_Load reads).
    ''' </summary>
    Private Sub Ajouter_Liste(ByVal liste As ComboBox, ByVal section As String, ByVal prefixe As String, ByVal nombre As Integer)
        If liste.Text = "" Or liste.Items.Contains(liste.Text) Then Exit Sub
        For i As Integer = 1 To nombre
            If GetSetting("AppNames", section, prefixe & Str(i), "") = "" Then
                SaveSetting("AppNames", section, prefixe & Str(i), liste.Text)
                liste.Items.Add(liste.Text)
                Exit Sub
            End If
        Next
    End Sub
#End Region

#Region "Dos de chèque"

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        reglages.TabControl1.SelectTab(1) : reglages.ShowDialog()
    End Sub

    Private Sub CBNumCompte_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBNumCompte.SelectedIndexChanged, LBNumCompte.TextChanged
        Lancer_Apercu_mini()
    End Sub

    Private Sub LBNumCompte_LostFocus(sender As Object, e As EventArgs) Handles LBNumCompte.LostFocus
        SaveSetting("AppNames", "dosc", "lbnc", LBNumCompte.Text)
    End Sub
#End Region

#Region "Enveloppe"

    ''' <summary>
    ''' ComboDest1's choice refreshes it through ComboDest1_SelectedIndexChanged.
    ''' </summary>
    Private Sub Enveloppe_Changed(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox1.TextChanged, ComboBox2.SelectedIndexChanged, ComboBox2.TextChanged, ComboBox2a.SelectedIndexChanged, ComboBox2a.TextChanged, ComboBox2b.SelectedIndexChanged, ComboBox2b.TextChanged, ComboDest1.TextChanged, ComboDest2.SelectedIndexChanged, ComboDest2.TextChanged, ComboDest3.SelectedIndexChanged, ComboDest3.TextChanged, ComboDest4.SelectedIndexChanged, ComboDest4.TextChanged, ComboDest5.SelectedIndexChanged, ComboDest5.TextChanged
        Lancer_Apercu_enveloppe_mini()
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = False Then
            ComboBox2.Text = ""
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = False Then
            ComboDest1.Text = ""
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        SaveSetting("AppNames", "PersoEnv", "cblog", If(CheckBox8.Checked, "1", "0"))
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ChargerLogo(PictureBox5, "PersoEnv", "piclogo")
    End Sub

    ''' <summary>
    ''' The items read "DL (220 x 110 mm)": the width follows the bracket, the height the " x ".
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim format As String = CStr(ComboBox3.SelectedItem)
        LARGEUR_ENVELOPPE = Val(Split(format, "(")(1))
        HAUTEUR_ENVELOPPE = Val(Split(format, " x ")(1))
        SaveSetting("AppNames", "PersoEnv", "for", CStr(ComboBox3.SelectedIndex))
        Lancer_Apercu_enveloppe_mini()
    End Sub
#End Region

#Region "Impression personnalisée"

    ''' <summary>
    ''' TextBox6 to TextBox15 are the fields c1 to c10 of section pers.
    ''' </summary>
    Private Function ChampsPersonnalises() As TextBox()
        Return {TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15}
    End Function

    Private Sub TextBoxPers_LostFocus(sender As Object, e As EventArgs) Handles TextBox6.LostFocus, TextBox7.LostFocus, TextBox8.LostFocus, TextBox9.LostFocus, TextBox10.LostFocus, TextBox11.LostFocus, TextBox12.LostFocus, TextBox13.LostFocus, TextBox14.LostFocus, TextBox15.LostFocus
        Dim champ As Integer = Array.IndexOf(ChampsPersonnalises(), sender) + 1
        SaveSetting("AppNames", "pers", "c" & champ, CType(sender, TextBox).Text)
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = False Then
            TextBox6.Text = ""
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = False Then
            TextBox7.Text = ""
        End If
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.Checked = False Then
            TextBox15.Text = ""
        End If
    End Sub

    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        SaveSetting("AppNames", "pers", "log1", If(CheckBox26.Checked, "1", "0"))
    End Sub

    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        SaveSetting("AppNames", "pers", "log2", If(CheckBox27.Checked, "1", "0"))
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ChargerLogo(PictureBox6, "pers", "piclogo1")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ChargerLogo(PictureBox7, "pers", "piclogo2")
    End Sub
#End Region

#Region "Fenêtre et menus"

    ''' <summary>
    ''' Keeps for the next start what Form1_Load reads back (the last texts, the back's labels and
    ''' ticks, the custom document's size and fields), except when an import is restarting the
    ''' program (RESTAURE_EXIT): the settings it has just written stay as they are.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If RESTAURE_EXIT = True Then Exit Sub
        SaveSetting("AppNames", "nor", "Last", ComboOrdre.Text)
        SaveSetting("AppNames", "nli", "Last", ComboLieu.Text)
        SaveSetting("AppNames", "dosc", "ncLast", CBNumCompte.Text)
        SaveSetting("AppNames", "dosc", "nomcLast", CBNomTitulaire.Text)
        SaveSetting("AppNames", "PersoEnv", "e1Last", ComboBox1.Text)
        SaveSetting("AppNames", "PersoEnv", "e2Last", ComboBox2.Text)
        SaveSetting("AppNames", "PersoEnv", "e3Last", ComboBox2a.Text)
        SaveSetting("AppNames", "PersoEnv", "e4Last", ComboBox2b.Text)
        SaveSetting("AppNames", "PersoEnv", "d1Last", ComboDest1.Text)
        SaveSetting("AppNames", "PersoEnv", "d2Last", ComboDest2.Text)
        SaveSetting("AppNames", "PersoEnv", "d3Last", ComboDest3.Text)
        SaveSetting("AppNames", "PersoEnv", "d4Last", ComboDest4.Text)
        SaveSetting("AppNames", "PersoEnv", "d5Last", ComboDest5.Text)
        SaveSetting("AppNames", "dosc", "lbnomc", LBNomTitulaire.Text)
        SaveSetting("AppNames", "dosc", "lbdat", LBDate.Text)
        SaveSetting("AppNames", "dosc", "lbc1", LBCommentaire1.Text)
        SaveSetting("AppNames", "dosc", "lbc2", LBCommentaire2.Text)
        Dim cles() As String = {"cbnumc", "cbnomc", "cbdat", "cbc1", "cbc2", "cbsing"}
        Dim coches() As CheckBox = {CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7}
        For i As Integer = 0 To 5
            SaveSetting("AppNames", "dosc", cles(i), If(coches(i).Checked, "1", "0"))
        Next
        SaveSetting("AppNames", "pers", "haut", CStr(NumericUpDown1.Value))
        SaveSetting("AppNames", "pers", "lar", CStr(NumericUpDown2.Value))
        Dim champs() As TextBox = ChampsPersonnalises()
        For i As Integer = 0 To 9
            SaveSetting("AppNames", "pers", "c" & (i + 1), champs(i).Text)
        Next
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is TabPage1 Then Button3_Click(sender, e)
        If TabControl1.SelectedTab Is TabPage2 Then Lancer_Apercu_mini()
        If TabControl1.SelectedTab Is TabPage3 Then Lancer_Apercu_enveloppe_mini()
    End Sub

    Private Sub RéglageChèqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RéglageChèqueToolStripMenuItem.Click
        reglages.TabControl1.SelectTab(0) : reglages.ShowDialog()
    End Sub

    Private Sub RèglagesDosDeChèquesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RèglagesDosDeChèquesToolStripMenuItem.Click
        reglages.TabControl1.SelectTab(1) : reglages.ShowDialog()
    End Sub

    Private Sub RèglagesEnveloppesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RèglagesEnveloppesToolStripMenuItem.Click
        reglages.TabControl1.SelectTab(2) : reglages.ShowDialog()
    End Sub

    Private Sub RéglagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RéglagesToolStripMenuItem.Click
        reglages.TabControl1.SelectTab(4) : reglages.ShowDialog()
    End Sub

    Private Sub ImpressionEnMasseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImpressionEnMasseToolStripMenuItem.Click
        PictureBox23_Click(sender, e)
    End Sub

    Private Sub ContacterLauteurToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContacterLauteurToolStripMenuItem.Click
        LancerPageWeb("http://www.valtatro.example/contact")
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        LancerPageWeb("http://www.valtatro.example/")
    End Sub
#End Region
End Class
