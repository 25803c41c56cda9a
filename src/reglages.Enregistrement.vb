' Copies every value from the settings window back to the main window and saves it with
' SaveSetting when the window closes, unless Form1.RESTAURE_EXIT is set. Values are saved under
' the "AppNames" application in several sections. "nsect" holds the printer, print quality and
' bank choice. "nsect" followed by the bank index holds that bank's cheque positions. "gen" holds
' shared options, and "ReglDos", "genenv" and "RegPers" hold the other layouts. Some values go to
' both Form1 and storage, while others are only saved. The bank index is read once and then used
' both to pick the per-bank section and to set Form1's bank combo.
Partial Public Class reglages
    Inherits System.Windows.Forms.Form

    Private Sub reglages_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' With RESTAURE_EXIT set, the handler returns before any write, so both the stored
        ' settings and Form1's fields keep their current values.
        If Form1.RESTAURE_EXIT Then Exit Sub
        
        Form1.IMPRIMANTE = cboPrinter.Text
        SaveSetting("AppNames", "nsect", "IM", cboPrinter.Text)

        ' The combo index maps to a quality code by subtracting 4: index 0 gives -4, 1 gives -3
        ' and 2 gives -2. Any other index, such as -1 with nothing selected (giving -5) or 3
        ' (giving -1), falls outside -4..-2 and is reset to -4.
        Form1.QUALITE_IMPRESSION = Me.ComboPrintResolution.SelectedIndex - 4
        If Form1.QUALITE_IMPRESSION < -4 Or Form1.QUALITE_IMPRESSION > -2 Then
            Form1.QUALITE_IMPRESSION = -4
        End If
        SaveSetting("AppNames", "nsect", "QI", Form1.QUALITE_IMPRESSION.ToString)

        Dim banque As String = Me.ComboBanque.SelectedIndex.ToString
        SaveSetting("AppNames", "nsect", "BQ", banque)

        'configuration de la fonte sauvé ici car  ouverture et fermeture 'setting' reéxcutent ce code là
        Try
            Dim s As String
            ' The font is turned into an invariant string through its TypeConverter. Any exception
            ' is swallowed, so a failed conversion leaves the previously stored font string in
            ' place.
            Dim converter As System.ComponentModel.TypeConverter = _
            System.ComponentModel.TypeDescriptor.GetConverter(Form1.FONTCHOISIE.GetType)
            If converter.CanConvertTo(GetType(System.String)) Then
                s = converter.ConvertToInvariantString(Form1.FONTCHOISIE)
                SaveSetting("AppNames", "font", "nom", s)
            End If
        Catch ex As Exception


        End Try

        SaveSetting("AppNames", "gen", "cl", TextcarLim.Text)
        Form1.CARLIMITATION = TextcarLim.Text

        SaveSetting("AppNames", "gen", "sm", TextSymboleMonaie.Text)
        Form1.SYMBOLEMONNAIE = TextSymboleMonaie.Text
        Form1.LabelDevise.Text = Form1.SYMBOLEMONNAIE
        SaveSetting("AppNames", "gen", "mos", TextMonnaieSing.Text)
        Form1.MONNAIESING = TextMonnaieSing.Text
        SaveSetting("AppNames", "gen", "ces", TextCentimeSing.Text)
        Form1.CENTIMESING = TextCentimeSing.Text
        SaveSetting("AppNames", "gen", "mop", TextMonnaiePluriel.Text)
        Form1.MONNAIEPLUR = TextMonnaiePluriel.Text
        SaveSetting("AppNames", "gen", "cep", TextCentimePluriel.Text)
        Form1.CENTIMEPLUR = TextCentimePluriel.Text
        ' The amount in words on the main window takes the new currency names.
        Form1.TextChiffre_TextChanged(Me, EventArgs.Empty)

        ' These two offsets live in "gen", so they apply whatever bank is chosen, unlike the
        ' positions saved per bank below.
        Form1.DECX = NumericUpDown27.Value
        Form1.DECY = NumericUpDown28.Value
        SaveSetting("AppNames", "gen", "decx", NumericUpDown27.Value.ToString)
        SaveSetting("AppNames", "gen", "decy", NumericUpDown28.Value.ToString)

        ' The signature scale is also shared across banks. The positions below are stored per bank
        ' under the "nsect" & banque section.
        SaveSetting("AppNames", "gen", "siech", SignatureEch.Value.ToString)
        ' The section name carries the bank index. For example, bank index 2 writes these keys
        ' under "nsect2", so each bank keeps its own cheque layout.
        SaveSetting("AppNames", "nsect" & banque, "SL1G", SommeLet1Gauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SL1H", SommeLet1Haut.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SL1L", SommeLet1Longueur.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SL2G", SommeLet2Gauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SL2H", SommeLet2Haut.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SCG", SommeChiffresGauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SCH", SommeChiffresHaut.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "DG", DestinataireGauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "DH", DestinataireHaut.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "LG", LieuGauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "LH", LieuHaut.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "DAG", DateGauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "DAH", DateHaut.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SG", SignatureGauche.Value.ToString)
        SaveSetting("AppNames", "nsect" & banque, "SH", SignatureHaut.Value.ToString)
        ' Form1's bank combo is set to the bank whose positions were just saved, keeping the main
        ' window in step with storage.
        Form1.ComboBanque.SelectedIndex = CInt(banque)

        ' When the letter is printed with the cheque, the offsets take effect on Form1 and
        ' vertical printing is forced off. "impv" is saved as "0", and Form1 shows the horizontal
        ' picture with its horizontal radio button checked.
        If CheckBoxImpressionLettreCheque.Checked Then
            SaveSetting("AppNames", "gen", "LetCheq", "1")
            Form1.DECX_LETTRE_CHEQUE = NumericUpDecalH.Value
            Form1.DECY_LETTRE_CHEQUE = NumericUpDecalV.Value
            SaveSetting("AppNames", "gen", "impv", "0")
            Form1.IMPRESSIONVERTICALE = 0


            Form1.PictureBoxVert.Visible = False
            Form1.PictureBoxHoriz.Visible = True
            Form1.RadioButtonHoriz.Checked = True
        Else
            SaveSetting("AppNames", "gen", "LetCheq", "0")
            Form1.DECX_LETTRE_CHEQUE = 0
            Form1.DECY_LETTRE_CHEQUE = 0
        End If
        SaveSetting("AppNames", "gen", "LetCheq-V", NumericUpDecalV.Value.ToString)
        SaveSetting("AppNames", "gen", "LetCheq-H", NumericUpDecalH.Value.ToString)


        ' These positions are only saved, not copied into Form1, so the main window sees them only
        ' when it next reads the "ReglDos" section.
        SaveSetting("AppNames", "ReglDos", "ncg", NumeroCompteGauche.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "nch", NumeroCompteHaut.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "tg", TitulaireGauche.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "th", TitulaireHaut.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "dag", DateDosGauche.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "dah", DateDosHaut.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "c1g", Comment1Gauche.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "c1h", Comment1Haut.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "c2g", Comment2Gauche.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "c2h", Comment2Haut.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "sig", SignatureDosGauche.Value.ToString)
        SaveSetting("AppNames", "ReglDos", "sih", SignatureDosHaut.Value.ToString)
        ' The orientation is stored as text: "0" when RadioButton1 is checked and "1" in every
        ' other case.
        If RadioButton1.Checked Then
            SaveSetting("AppNames", "ReglDos", "impVERT", "0")
        Else
            SaveSetting("AppNames", "ReglDos", "impVERT", "1")
        End If

        ' The envelope sender, recipient and logo settings are only saved. The envelope
        ' orientation below is also set on Form1, as the string "0" or "1".
        SaveSetting("AppNames", "genenv", "eg1", Exp1g.Value.ToString)
        SaveSetting("AppNames", "genenv", "eh1", Exp1h.Value.ToString)
        SaveSetting("AppNames", "genenv", "eesp", ExpEsp.Value.ToString)
        SaveSetting("AppNames", "genenv", "dg1", Dest1g.Value.ToString)
        SaveSetting("AppNames", "genenv", "dh1", Dest1h.Value.ToString)
        SaveSetting("AppNames", "genenv", "desp", DestEsp.Value.ToString)
        SaveSetting("AppNames", "genenv", "log", Logog.Value.ToString)
        SaveSetting("AppNames", "genenv", "loh", LogoHeight.Value.ToString)
        SaveSetting("AppNames", "genenv", "loech", logoEch.Value.ToString)

        If EnvHoriz.Checked Then
            Form1.IMPRESSION_ENVELOPPE_VERTICALE = "0"
            SaveSetting("AppNames", "genenv", "impEnvVERT", "0")

        Else
            Form1.IMPRESSION_ENVELOPPE_VERTICALE = "1"
            SaveSetting("AppNames", "genenv", "impEnvVERT", "1")
        End If

        ' "RegPers" stores ten points c1..c10, each as an x/y pair from consecutive controls.
        ' NumericUpDown1/2 give c1 and NumericUpDown19/20 give c10. Two logo triples of scale,
        ' height and left position follow, taken from NumericUpDown21–26.
        SaveSetting("AppNames", "RegPers", "c1x", NumericUpDown1.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c1y", NumericUpDown2.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c2x", NumericUpDown3.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c2y", NumericUpDown4.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c3x", NumericUpDown5.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c3y", NumericUpDown6.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c4x", NumericUpDown7.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c4y", NumericUpDown8.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c5x", NumericUpDown9.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c5y", NumericUpDown10.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c6x", NumericUpDown11.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c6y", NumericUpDown12.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c7x", NumericUpDown13.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c7y", NumericUpDown14.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c8x", NumericUpDown15.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c8y", NumericUpDown16.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c9x", NumericUpDown17.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c9y", NumericUpDown18.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c10x", NumericUpDown19.Value.ToString)
        SaveSetting("AppNames", "RegPers", "c10y", NumericUpDown20.Value.ToString)
        SaveSetting("AppNames", "RegPers", "loech1", NumericUpDown21.Value.ToString)
        SaveSetting("AppNames", "RegPers", "loh1", NumericUpDown22.Value.ToString)
        SaveSetting("AppNames", "RegPers", "log1", NumericUpDown23.Value.ToString)
        SaveSetting("AppNames", "RegPers", "loech2", NumericUpDown24.Value.ToString)
        SaveSetting("AppNames", "RegPers", "loh2", NumericUpDown25.Value.ToString)
        SaveSetting("AppNames", "RegPers", "log2", NumericUpDown26.Value.ToString)


        ' Each of the three laser options is saved as "1" or "0" and set on Form1 as the matching
        ' Boolean, so storage and the main window agree at once.
        If CheckLaser.Checked = True Then
            Form1.LASERCENTRAL = True
            SaveSetting("AppNames", "gen", "laser_centraB", "1")
        Else
            Form1.LASERCENTRAL = False
            SaveSetting("AppNames", "gen", "laser_centraB", "0")
        End If
        If CheckLaserEnveloppes.Checked = True Then
            Form1.LASERCENTRAL_ENVELOPPES = True
            SaveSetting("AppNames", "gen", "laser_centra_envB", "1")
        Else
            Form1.LASERCENTRAL_ENVELOPPES = False
            SaveSetting("AppNames", "gen", "laser_centra_envB", "0")
        End If
        If CheckLaserImprPersos.Checked = True Then
            Form1.LASERCENTRAL_IMPR_PERSOS = True
            SaveSetting("AppNames", "gen", "laser_centra_persB", "1")
        Else
            Form1.LASERCENTRAL_IMPR_PERSOS = False
            SaveSetting("AppNames", "gen", "laser_centra_persB", "0")
        End If
    End Sub
End Class
