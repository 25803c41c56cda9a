' Fills the settings window from values read with GetSetting under the AppNames application and
' from shared fields on Form1. It also lets the user restore cheque defaults, switch bank, pick a
' font or close. Load centers the window on Form1, selects the stored bank and reads that bank's
' cheque positions through LireReglageBanque. It then reads preferences, print quality, offsets
' and the printer list, and finally calls the three readers for the back of the cheque, envelopes
' and custom documents. Changing the bank index saves it at once and reloads the same fifteen
' cheque positions, so the combo and the numeric boxes stay in step. FORMREGLAGELOAD is a shared
' flag raised around some programmatic control changes during loading.
Imports System.Drawing.Printing

Partial Public Class reglages
    Inherits Form

    ' paramètres (informations + fichiers)
    '------------------------------------------------ LOAD ------------------------------------------------
    Private Sub reglages_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Centers horizontally on Form1, since the expression equals Form1.Left + (Form1.Width -
        ' Me.Width) / 2. For example, Form1 at Left 100 and Width 800 with this form 400 wide
        ' gives (800 + 200 - 400) / 2 = 300. The next line does the same vertically.
        Me.Left = (Form1.Width + 2 * Form1.Left - Me.Width) / 2
        Me.Top = (Form1.Height + 2 * Form1.Top - Me.Height) / 2
        Dim banque As Short
        ' The bank index is kept in section nsect, key BQ, with default 2. A non-numeric stored
        ' value makes CShort throw here, outside any Try.
        banque = CShort(GetSetting("AppNames", "nsect", "BQ", "2"))
        ' When the index actually changes, setting SelectedIndex raises
        ' ComboBanque_SelectedIndexChanged, which re-saves BQ, shows that bank's picture and loads
        ' its positions; the block below then loads them again. An index beyond the item count
        ' throws.
        ComboBanque.SelectedIndex = banque

        ' The offset boxes are enabled from the checkbox as it stands before the stored LetCheq
        ' value is applied further down.
        NumericUpDecalV.Enabled = CheckBoxImpressionLettreCheque.Checked
        NumericUpDecalH.Enabled = CheckBoxImpressionLettreCheque.Checked

        'paramètres chèques
        Try

            ' Each value comes from LireReglageBanque for the current bank. The first value that
            ' cannot be converted, or that falls outside a NumericUpDown's Minimum to Maximum
            ' range, throws. That skips every later assignment in this block, including the
            ' letter-cheque settings, and shows a single message.
            SommeLet1Gauche.Value = LireReglageBanque(banque, "SL1G")
            SommeLet1Haut.Value = LireReglageBanque(banque, "SL1H")
            SommeLet1Longueur.Value = LireReglageBanque(banque, "SL1L")
            SommeLet2Gauche.Value = LireReglageBanque(banque, "SL2G")
            SommeLet2Haut.Value = LireReglageBanque(banque, "SL2H")
            SommeChiffresGauche.Value = LireReglageBanque(banque, "SCG")
            SommeChiffresHaut.Value = LireReglageBanque(banque, "SCH")

            DestinataireGauche.Value = LireReglageBanque(banque, "DG")
            DestinataireHaut.Value = LireReglageBanque(banque, "DH")
            LieuGauche.Value = LireReglageBanque(banque, "LG")
            LieuHaut.Value = LireReglageBanque(banque, "LH")
            DateGauche.Value = LireReglageBanque(banque, "DAG")
            DateHaut.Value = LireReglageBanque(banque, "DAH")

            SignatureGauche.Value = LireReglageBanque(banque, "SG")
            SignatureHaut.Value = LireReglageBanque(banque, "SH")

            ' The signature scale is stored once in section gen rather than per bank, so it is
            ' shared by all banks.
            SignatureEch.Value = CDec(GetSetting("AppNames", "gen", "siech", "1"))

            If GetSetting("AppNames", "gen", "LetCheq", "0") = "1" Then
                ' FORMREGLAGELOAD is raised while the box is checked from stored data, so code
                ' reading this shared flag can tell that change from a user click. It is raised
                ' only on the checking path, not when unchecking.
                FORMREGLAGELOAD = True
                CheckBoxImpressionLettreCheque.Checked = True
                FORMREGLAGELOAD = False
            Else
                CheckBoxImpressionLettreCheque.Checked = False
            End If
            ' The vertical and horizontal letter-cheque offsets default to 216 and 35, the same
            ' numbers Button1_Click puts back.
            NumericUpDecalV.Value = CDec(GetSetting("AppNames", "gen", "LetCheq-V", "216"))
            NumericUpDecalH.Value = CDec(GetSetting("AppNames", "gen", "LetCheq-H", "35"))
        Catch ex As Exception
            MessageBox.Show("Valeur incorrecte", Form1.NOMPROGRAMME)
        End Try

        'préférence
        Try
            ' These are the limiting characters, the currency symbol, and the singular and plural
            ' names of the currency unit and its cents. GetSetting returns the given default
            ' string when a key is absent.
            TextcarLim.Text = GetSetting("AppNames", "gen", "cl", "***")
            TextSymboleMonaie.Text = GetSetting("AppNames", "gen", "sm", "€")
            TextMonnaieSing.Text = GetSetting("AppNames", "gen", "mos", "euro")
            TextCentimeSing.Text = GetSetting("AppNames", "gen", "ces", "centime")
            TextMonnaiePluriel.Text = GetSetting("AppNames", "gen", "mop", "euros")
            TextCentimePluriel.Text = GetSetting("AppNames", "gen", "cep", "centimes")
        Catch ex As Exception
            MessageBox.Show("Valeur incorrecte", Form1.NOMPROGRAMME)
        End Try

        'impression
        Try
            FORMREGLAGELOAD = True
            ' The combo index is the stored value plus 4, so the default -4 selects the first item
            ' and -1 the fourth. CDbl then CInt accepts any text CDbl can read as a number. A
            ' result outside the list throws and shows the resolution message.
            ComboPrintResolution.SelectedIndex = CInt(CDbl(GetSetting("AppNames", "nsect", "QI", "-4")) + 4)
            FORMREGLAGELOAD = False
        Catch ex As Exception
            MessageBox.Show("Valeur de résolution incorrecte", Form1.NOMPROGRAMME)
        End Try
        '-------
        TextBox1.Font = Form1.FONTCHOISIE
        ' These two reads sit outside any Try block, so a conversion or range error leaves Load
        ' instead of showing a message.
        NumericUpDown27.Value = CDec(GetSetting("AppNames", "gen", "decx", "0"))
        NumericUpDown28.Value = CDec(GetSetting("AppNames", "gen", "decy", "0"))

        'impression
        If cboPrinter.Items.Count = 0 Then
            ' The list is filled only while it is empty, so loading again on the same instance
            ' does not add each printer twice. InstalledPrinters yields the names of the printers
            ' installed on the machine.
            For Each PrinterName As String In PrinterSettings.InstalledPrinters
                cboPrinter.Items.Add(PrinterName)
            Next

            If cboPrinter.Items.Count > 0 Then
                For i = 0 To cboPrinter.Items.Count - 1
                    ' Selects the entry equal to Form1.IMPRIMANTE. With no match nothing is
                    ' selected, and if a name appeared twice the last match would win.
                    If cboPrinter.Items.Item(i) = Form1.IMPRIMANTE Then cboPrinter.SelectedIndex = i
                Next
            End If
        End If

        ' The three laser checkboxes mirror shared booleans on Form1, raising FORMREGLAGELOAD only
        ' around checking, as with the letter-cheque box.
        If Form1.LASERCENTRAL = True Then
            FORMREGLAGELOAD = True
            CheckLaser.Checked = True
            FORMREGLAGELOAD = False
        Else
            CheckLaser.Checked = False
        End If
        If Form1.LASERCENTRAL_ENVELOPPES = True Then
            FORMREGLAGELOAD = True
            CheckLaserEnveloppes.Checked = True
            FORMREGLAGELOAD = False
        Else
            CheckLaserEnveloppes.Checked = False
        End If
        If Form1.LASERCENTRAL_IMPR_PERSOS = True Then
            FORMREGLAGELOAD = True
            CheckLaserImprPersos.Checked = True
            FORMREGLAGELOAD = False
        Else
            CheckLaserImprPersos.Checked = False
        End If
        ' The other tabs are filled last, each in its own Try, so a bad value on one tab does not
        ' stop the others from loading.
        LireReglagesDos()
        LireReglagesEnveloppe()
        LireReglagesPerso()
    End Sub

    ''' <summary>
    ''' Back of the cheque tab: positions and orientation from section ReglDos, or their defaults.
    ''' </summary>
    Private Sub LireReglagesDos()
        'dossier
        Try
            ' Defaults put every field in a left column at 35, with heights stepping by 10 from 20
            ' to 60. The signature defaults to 136 across at height 20.
            NumeroCompteGauche.Value = CDec(GetSetting("AppNames", "ReglDos", "ncg", "35"))
            NumeroCompteHaut.Value = CDec(GetSetting("AppNames", "ReglDos", "nch", "20"))
            TitulaireGauche.Value = CDec(GetSetting("AppNames", "ReglDos", "tg", "35"))
            TitulaireHaut.Value = CDec(GetSetting("AppNames", "ReglDos", "th", "30"))
            DateDosGauche.Value = CDec(GetSetting("AppNames", "ReglDos", "dag", "35"))
            DateDosHaut.Value = CDec(GetSetting("AppNames", "ReglDos", "dah", "40"))
            Comment1Gauche.Value = CDec(GetSetting("AppNames", "ReglDos", "c1g", "35"))
            Comment1Haut.Value = CDec(GetSetting("AppNames", "ReglDos", "c1h", "50"))
            Comment2Gauche.Value = CDec(GetSetting("AppNames", "ReglDos", "c2g", "35"))
            Comment2Haut.Value = CDec(GetSetting("AppNames", "ReglDos", "c2h", "60"))
            SignatureDosGauche.Value = CDec(GetSetting("AppNames", "ReglDos", "sig", "136"))
            SignatureDosHaut.Value = CDec(GetSetting("AppNames", "ReglDos", "sih", "20"))

            ' Only a stored "1" selects RadioButton2; any other value, including an absent key,
            ' selects RadioButton1.
            If GetSetting("AppNames", "ReglDos", "impVERT", "") = "1" Then
                RadioButton2.Checked = True
            Else
                RadioButton1.Checked = True
            End If
        Catch ex As Exception
            MessageBox.Show("Valeur incorrecte", Form1.NOMPROGRAMME)
        End Try
    End Sub

    ''' <summary>
    ''' Envelope tab: positions and logo from section genenv, or their defaults; the orientation
    ''' comes from Form1.
    ''' </summary>
    Private Sub LireReglagesEnveloppe()
        'enveloppes
        Try
            ' Sender and recipient each have a left, top and spacing value (defaults 28, 10, 5 and
            ' 100, 50, 9), followed by the logo's left, height and scale.
            Exp1g.Value = CDec(GetSetting("AppNames", "genenv", "eg1", "28"))
            Exp1h.Value = CDec(GetSetting("AppNames", "genenv", "eh1", "10"))
            ExpEsp.Value = CDec(GetSetting("AppNames", "genenv", "eesp", "5"))
            Dest1g.Value = CDec(GetSetting("AppNames", "genenv", "dg1", "100"))
            Dest1h.Value = CDec(GetSetting("AppNames", "genenv", "dh1", "50"))
            DestEsp.Value = CDec(GetSetting("AppNames", "genenv", "desp", "9"))
            Logog.Value = CDec(GetSetting("AppNames", "genenv", "log", "8"))
            LogoHeight.Value = CDec(GetSetting("AppNames", "genenv", "loh", "8"))
            logoEch.Value = CDec(GetSetting("AppNames", "genenv", "loech", "1"))

            ' Orientation comes from the string field Form1.IMPRESSION_ENVELOPPE_VERTICALE, not
            ' from stored settings, and only "1" means vertical.
            If Form1.IMPRESSION_ENVELOPPE_VERTICALE = "1" Then
                EnvVert.Checked = True
            Else
                EnvHoriz.Checked = True
            End If
        Catch ex As Exception
            MessageBox.Show("Valeur incorrecte", Form1.NOMPROGRAMME)
        End Try
    End Sub

    ''' <summary>
    ''' Custom document tab: field and logo positions from section RegPers, or their defaults.
    ''' </summary>
    Private Sub LireReglagesPerso()
        Try
            ' NumericUpDown1 to NumericUpDown20 hold x/y pairs for ten fields, c1 to c10. Defaults
            ' form two columns at x 10 and 80 with rows at y 15, 30, 45, 60 and 75, so c3 defaults
            ' to (10, 30).
            NumericUpDown1.Value = CDec(GetSetting("AppNames", "RegPers", "c1x", "10"))
            NumericUpDown2.Value = CDec(GetSetting("AppNames", "RegPers", "c1y", "15"))
            NumericUpDown3.Value = CDec(GetSetting("AppNames", "RegPers", "c2x", "80"))
            NumericUpDown4.Value = CDec(GetSetting("AppNames", "RegPers", "c2y", "15"))
            NumericUpDown5.Value = CDec(GetSetting("AppNames", "RegPers", "c3x", "10"))
            NumericUpDown6.Value = CDec(GetSetting("AppNames", "RegPers", "c3y", "30"))
            NumericUpDown7.Value = CDec(GetSetting("AppNames", "RegPers", "c4x", "80"))
            NumericUpDown8.Value = CDec(GetSetting("AppNames", "RegPers", "c4y", "30"))
            NumericUpDown9.Value = CDec(GetSetting("AppNames", "RegPers", "c5x", "10"))
            NumericUpDown10.Value = CDec(GetSetting("AppNames", "RegPers", "c5y", "45"))
            NumericUpDown11.Value = CDec(GetSetting("AppNames", "RegPers", "c6x", "80"))
            NumericUpDown12.Value = CDec(GetSetting("AppNames", "RegPers", "c6y", "45"))
            NumericUpDown13.Value = CDec(GetSetting("AppNames", "RegPers", "c7x", "10"))
            NumericUpDown14.Value = CDec(GetSetting("AppNames", "RegPers", "c7y", "60"))
            NumericUpDown15.Value = CDec(GetSetting("AppNames", "RegPers", "c8x", "80"))
            NumericUpDown16.Value = CDec(GetSetting("AppNames", "RegPers", "c8y", "60"))
            NumericUpDown17.Value = CDec(GetSetting("AppNames", "RegPers", "c9x", "10"))
            NumericUpDown18.Value = CDec(GetSetting("AppNames", "RegPers", "c9y", "75"))
            NumericUpDown19.Value = CDec(GetSetting("AppNames", "RegPers", "c10x", "80"))
            NumericUpDown20.Value = CDec(GetSetting("AppNames", "RegPers", "c10y", "75"))

            ' NumericUpDown21 to NumericUpDown26 hold two logos under keys loech, loh and log with
            ' suffix 1 or 2. These are the stems the envelope logo uses for logoEch, LogoHeight
            ' and Logog.
            NumericUpDown21.Value = CDec(GetSetting("AppNames", "RegPers", "loech1", "1"))
            NumericUpDown22.Value = CDec(GetSetting("AppNames", "RegPers", "loh1", "6"))
            NumericUpDown23.Value = CDec(GetSetting("AppNames", "RegPers", "log1", "125"))
            NumericUpDown24.Value = CDec(GetSetting("AppNames", "RegPers", "loech2", "1"))
            NumericUpDown25.Value = CDec(GetSetting("AppNames", "RegPers", "loh2", "75"))
            NumericUpDown26.Value = CDec(GetSetting("AppNames", "RegPers", "log2", "125"))
        Catch ex As Exception
            MessageBox.Show("Valeur incorrecte", Form1.NOMPROGRAMME)
        End Try
    End Sub
    '------------------------------------ DEFAUT ----------------------------------------

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Asks first; answering No leaves every value untouched.
        Dim choix As DialogResult = MessageBox.Show("Voulez-vous rétablir les valeurs par défaut ?", Form1.NOMPROGRAMME, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If choix = DialogResult.No Then
            Exit Sub
        End If
        Dim banque As String
        ' The per-bank section name is nsect followed by the combo index, so bank 3 uses section
        ' nsect3. This is separate from the plain nsect section that stores BQ.
        banque = ComboBanque.SelectedIndex.ToString
        Try
            ' DeleteSetting throws when the section is absent, so the empty Catch lets a reset of
            ' a never-saved bank continue.
            DeleteSetting("AppNames", "nsect" & banque)
        Catch ex As Exception
        End Try
        ' With the section removed, positions are reloaded through LireReglageBanque, so the boxes
        ' show whatever it yields for missing keys.
        SommeLet1Gauche.Value = LireReglageBanque(CShort(banque), "SL1G")
        SommeLet1Haut.Value = LireReglageBanque(CShort(banque), "SL1H")
        SommeLet1Longueur.Value = LireReglageBanque(CShort(banque), "SL1L")
        SommeLet2Gauche.Value = LireReglageBanque(CShort(banque), "SL2G")
        SommeLet2Haut.Value = LireReglageBanque(CShort(banque), "SL2H")
        SommeChiffresGauche.Value = LireReglageBanque(CShort(banque), "SCG")
        SommeChiffresHaut.Value = LireReglageBanque(CShort(banque), "SCH")

        DestinataireGauche.Value = LireReglageBanque(CShort(banque), "DG")
        DestinataireHaut.Value = LireReglageBanque(CShort(banque), "DH")
        LieuGauche.Value = LireReglageBanque(CShort(banque), "LG")
        LieuHaut.Value = LireReglageBanque(CShort(banque), "LH")
        DateGauche.Value = LireReglageBanque(CShort(banque), "DAG")
        DateHaut.Value = LireReglageBanque(CShort(banque), "DAH")

        SignatureGauche.Value = LireReglageBanque(CShort(banque), "SG")
        SignatureHaut.Value = LireReglageBanque(CShort(banque), "SH")

        Try
            ' Removing siech makes the following GetSetting return its default of 1.
            DeleteSetting("AppNames", "gen", "siech")
        Catch ex As Exception
        End Try
        SignatureEch.Value = CDec(GetSetting("AppNames", "gen", "siech", "1"))

        ' The letter-cheque flag is saved at once, while the two offsets are only reset in the
        ' shared Form1 fields and in the boxes.
        SaveSetting("AppNames", "gen", "LetCheq", "0")
        Form1.DECX_LETTRE_CHEQUE = 0
        Form1.DECY_LETTRE_CHEQUE = 0
        CheckBoxImpressionLettreCheque.Checked = False
        NumericUpDecalV.Value = 216
        NumericUpDecalH.Value = 35
    End Sub

    Private Sub ComboBanque_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBanque.SelectedIndexChanged
        ' An index of -1, meaning nothing is selected, matches no Case below and leaves every bank
        ' picture hidden.
        Dim bq As Short = CShort(ComboBanque.SelectedIndex)
        ' All thirteen bank pictures are hidden, then only the one for this index is shown. The
        ' mapping is not in numeric order: index 0 shows PictureBox9 and index 9 shows
        ' PictureBox19.
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox12.Visible = False
        PictureBox13.Visible = False
        PictureBox14.Visible = False
        PictureBox16.Visible = False
        PictureBox15.Visible = False
        PictureBox17.Visible = False
        PictureBox18.Visible = False
        PictureBox19.Visible = False
        PictureBox21.Visible = False
        Select Case bq
            Case 0
                PictureBox9.Visible = True
            Case 1
                PictureBox8.Visible = True
            Case 2
                PictureBox10.Visible = True
            Case 3
                PictureBox11.Visible = True
            Case 4
                PictureBox12.Visible = True
            Case 5
                PictureBox13.Visible = True
            Case 6
                PictureBox14.Visible = True
            Case 7
                PictureBox16.Visible = True
            Case 8
                PictureBox15.Visible = True
            Case 9
                PictureBox19.Visible = True
            Case 10
                PictureBox21.Visible = True
            Case 11
                PictureBox17.Visible = True
            Case 12
                PictureBox18.Visible = True
        End Select
        ' The bank choice is stored on every change, including the one Load triggers.
        SaveSetting("AppNames", "nsect", "BQ", ComboBanque.SelectedIndex.ToString)

        ' These are the same fifteen reads as in Load, but a failure here is swallowed silently.
        ' The later boxes then keep the previous bank's values.
        Try
            SommeLet1Gauche.Value = LireReglageBanque(bq, "SL1G")
            SommeLet1Haut.Value = LireReglageBanque(bq, "SL1H")
            SommeLet1Longueur.Value = LireReglageBanque(bq, "SL1L")
            SommeLet2Gauche.Value = LireReglageBanque(bq, "SL2G")
            SommeLet2Haut.Value = LireReglageBanque(bq, "SL2H")
            SommeChiffresGauche.Value = LireReglageBanque(bq, "SCG")
            SommeChiffresHaut.Value = LireReglageBanque(bq, "SCH")

            DestinataireGauche.Value = LireReglageBanque(bq, "DG")
            DestinataireHaut.Value = LireReglageBanque(bq, "DH")
            LieuGauche.Value = LireReglageBanque(bq, "LG")
            LieuHaut.Value = LireReglageBanque(bq, "LH")
            DateGauche.Value = LireReglageBanque(bq, "DAG")
            DateHaut.Value = LireReglageBanque(bq, "DAH")

            SignatureGauche.Value = LireReglageBanque(bq, "SG")
            SignatureHaut.Value = LireReglageBanque(bq, "SH")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The font is saved when the window closes (reglages_FormClosed).
        Dim dialogue As New FontDialog
        ' The dialog opens on the current font. Cancel leaves both the shared font and the preview
        ' unchanged.
        dialogue.Font = Form1.FONTCHOISIE
        If dialogue.ShowDialog() = DialogResult.OK Then
            Form1.FONTCHOISIE = dialogue.Font
            TextBox1.Font = dialogue.Font
        End If
        ' The dialog is disposed whether or not the user confirmed.
        dialogue.Dispose()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

    End Sub

    Private Sub TextcarLim_AcceptsTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextcarLim.AcceptsTabChanged

    End Sub

    Private Sub TextcarLim_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextcarLim.LostFocus

    End Sub

    Private Sub TextcarLim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextcarLim.MouseLeave

    End Sub

    Private Sub TextcarLim_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextcarLim.TextChanged

    End Sub

    Private Sub TextSymboleMonaie_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSymboleMonaie.TextChanged

    End Sub

    Private Sub TextMonnaieSing_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextMonnaieSing.TextChanged

    End Sub

    Private Sub TextCentimeSing_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextCentimeSing.TextChanged

    End Sub

    Private Sub TextMonnaiePluriel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextMonnaiePluriel.TextChanged

    End Sub

    Private Sub TextCentimePluriel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextCentimePluriel.TextChanged

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing raises FormClosed, the event named in Button3_Click's comment as the point where
        ' the font is saved.
        Me.Close()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Closes the form the same way Button2 does.
        Me.Close()
    End Sub

    Private Sub NumeroCompteGauche_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumeroCompteGauche.ValueChanged

    End Sub

    Private Sub SommeLet1Gauche_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SommeLet1Gauche.ValueChanged

    End Sub

End Class
