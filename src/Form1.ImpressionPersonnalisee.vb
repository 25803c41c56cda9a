' Prints and previews a user-defined page of up to ten text fields and two pictures, and saves the
' current tab's fields to a text file. Button21 and Button22 go through Apercu_Personnalise or
' Imprimer_Personnalise, which check the licence state, set a custom paper size from the two
' NumericUpDown controls and hand PrintPersonnalise to the preview dialog or the printer. Its
' PrintPage handler then draws each ticked field at a position read from the registry. Positions
' are stored in millimetres, shifted by the shared DECX, DECY and DECX_Laser offsets, and
' converted to hundredths of an inch minus the printer's physical margins.
Imports System.IO
Imports System.Drawing.Printing
Imports System
Imports System.Data.OleDb


#Disable Warning BC42016 ' Conversion de 'Double' en 'Single'.

Partial Public Class Form1
    Inherits System.Windows.Forms.Form





    ''' <summary>
    ''' Before opening the settings, the text of TextBox15 is checked for two command words. The
    ''' same box also holds the tenth print field and is saved in .per files.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        ' Deletes Assembly.ini under the user's roaming AppData "System" folder, then End stops
        ' the whole application, so the settings dialog below is not reached.
        If TextBox15.Text = "Réinitialisation" Then
            TextBox15.Text = ""
            Dim dirpath As String
            dirpath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\System"
            Kill(dirpath & "\Assembly.ini")
            End
        End If
        ' Shows True or False from CheckDigitalLicense, then goes on to open the settings as
        ' usual.
        If TextBox15.Text = "Test" Then
            TextBox15.Text = ""
            MsgBox(CheckDigitalLicense())
        End If

        ' Index 3 is the fourth tab of the reglages form.
        reglages.TabControl1.SelectTab(3)
        reglages.ShowDialog()
    End Sub

    Private Sub NumericUpDown1_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown1.LostFocus
    End Sub
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
    End Sub
    Private Sub NumericUpDown2_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown2.LostFocus
    End Sub
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
    End Sub

    ''' <summary>
    ''' Returns True only when the number stored in digitalv.mui equals a value derived from the
    ''' registry entry ListView/Process/FLC. On Windows, the "system" folder here is the same folder
    ''' as "System" in Button20_Click, because paths there ignore case.
    ''' </summary>
    Function CheckDigitalLicense() As Boolean
        Dim retour_licence As Boolean = False
        Dim sdir, sfile As String
        ' FreeFile supplies an unused file number, so this open does not clash with other files
        ' opened through the VB file functions.
        Dim k As Short = FreeFile()
        sdir = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\system"
        sfile = sdir & "\digitalv.mui"

        Dim XX As String = ""
        ' Random mode with a record length of 50 reads the first record as the stored string. If
        ' the file is empty, XX stays "" and Val gives 0.
        FileOpen(k, sfile, OpenMode.Random, , , 50)
        If Not EOF(k) Then FileGet(k, XX, 1)
        FileClose(k)

        Dim dd As Double
        ' CDbl, unlike Val, raises an error if the stored setting is not numeric. A missing
        ' setting falls back to "0".
        Dim timestmp As Double = CDbl(GetSetting("ListView", "Process", "FLC", "0"))
        dd = Val(CStr(99999999 + Math.Abs(Int(Math.Cos(timestmp) * 1000000000)) + 4038003976))
        ' Both sides are compared as numbers through Val, so leading spaces or trailing text in
        ' the stored record do not matter.
        If Val(XX) = Int(dd / 545) + Int(19 * dd / 899) + 27 Then retour_licence = True

        CheckDigitalLicense = retour_licence
    End Function

    ''' <summary>
    ''' Draws the whole custom page in one call: ten optional text fields (CheckBox16–25 paired with
    ''' TextBox6–15), then two optional pictures. Every coordinate is a registry value in
    ''' millimetres plus offsets, turned into hundredths of an inch, the unit of the printer
    ''' Graphics.
    ''' </summary>
    Private Sub PrintPersonnalise_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintPersonnalise.PrintPage

        Dim LargeurFeuille As Short = NumericUpDown2.Value

        ' When centring is on, the sheet is centred within 210 mm. Example: a 160 mm wide sheet
        ' gives (210 − 160) / 2 = 25 mm added to every x below.
        If LASERCENTRAL_IMPR_PERSOS = False Then
            DECX_Laser = 0
            DECY_Laser = 0
        Else
            DECX_Laser = (210 - LargeurFeuille) / 2
            DECY_Laser = 0
        End If

        ' GetDeviceCaps needs the native device context. The Graphics must not be drawn on until
        ' ReleaseHdc below, so the handle is released before any DrawString.
        Dim hdc As IntPtr = e.Graphics.GetHdc
        dpiX = GetDeviceCaps(hdc, LOGPIXELSX)
        dpiY = GetDeviceCaps(hdc, LOGPIXELSY)

        ' marges physiques ----
        marge_physique_gauche = GetDeviceCaps(hdc, PHYSICALOFFSETX) / dpiX * 100
        marge_physique_haute = GetDeviceCaps(hdc, PHYSICALOFFSETY) / dpiY * 100

        ' The offsets are subtracted from every position because the printer Graphics origin sits
        ' at the printable area, not the paper edge. This way the stored millimetres count from
        ' the paper edge.
        e.Graphics.ReleaseHdc(hdc)

        ' 32 / 2.54 ≈ 12.6 hundredths of an inch, which is 3.2 mm. It lifts every text field but
        ' not the pictures.
        Dim dec_haut_txt As Single = 32 / 2.54

        ' Val reads the stored millimetres and gives 0 for non-numeric text. The default 10 mm
        ' becomes 10 / 2.54 × 10 ≈ 39.4 hundredths of an inch in DrawString.
        Dim x1 As Single = Val(GetSetting("AppNames", "RegPers", "c1x", "10")) + DECX + DECX_Laser
        Dim y1 As Single = Val(GetSetting("AppNames", "RegPers", "c1y", "15")) + DECY
        If CheckBox16.Checked = True Then
            e.Graphics.DrawString(TextBox6.Text, FONTCHOISIE, Brushes.Black, x1 / 2.54 * 10 - marge_physique_gauche, y1 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x2 As Single = Val(GetSetting("AppNames", "RegPers", "c2x", "80")) + DECX + DECX_Laser
        Dim y2 As Single = Val(GetSetting("AppNames", "RegPers", "c2y", "15")) + DECY
        If CheckBox17.Checked = True Then
            e.Graphics.DrawString(TextBox7.Text, FONTCHOISIE, Brushes.Black, x2 / 2.54 * 10 - marge_physique_gauche, y2 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x3 As Single = Val(GetSetting("AppNames", "RegPers", "c3x", "10")) + DECX + DECX_Laser
        Dim y3 As Single = Val(GetSetting("AppNames", "RegPers", "c3y", "30")) + DECY
        If CheckBox18.Checked = True Then
            e.Graphics.DrawString(TextBox8.Text, FONTCHOISIE, Brushes.Black, x3 / 2.54 * 10 - marge_physique_gauche, y3 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x4 As Single = Val(GetSetting("AppNames", "RegPers", "c4x", "80")) + DECX + DECX_Laser
        Dim y4 As Single = Val(GetSetting("AppNames", "RegPers", "c4y", "30")) + DECY
        If CheckBox19.Checked = True Then
            e.Graphics.DrawString(TextBox9.Text, FONTCHOISIE, Brushes.Black, x4 / 2.54 * 10 - marge_physique_gauche, y4 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x5 As Single = Val(GetSetting("AppNames", "RegPers", "c5x", "10")) + DECX + DECX_Laser
        Dim y5 As Single = Val(GetSetting("AppNames", "RegPers", "c5y", "45")) + DECY
        If CheckBox20.Checked = True Then
            e.Graphics.DrawString(TextBox10.Text, FONTCHOISIE, Brushes.Black, x5 / 2.54 * 10 - marge_physique_gauche, y5 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x6 As Single = Val(GetSetting("AppNames", "RegPers", "c6x", "80")) + DECX + DECX_Laser
        Dim y6 As Single = Val(GetSetting("AppNames", "RegPers", "c6y", "45")) + DECY
        If CheckBox21.Checked = True Then
            e.Graphics.DrawString(TextBox11.Text, FONTCHOISIE, Brushes.Black, x6 / 2.54 * 10 - marge_physique_gauche, y6 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x7 As Single = Val(GetSetting("AppNames", "RegPers", "c7x", "10")) + DECX + DECX_Laser
        Dim y7 As Single = Val(GetSetting("AppNames", "RegPers", "c7y", "60")) + DECY
        If CheckBox22.Checked = True Then
            e.Graphics.DrawString(TextBox12.Text, FONTCHOISIE, Brushes.Black, x7 / 2.54 * 10 - marge_physique_gauche, y7 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x8 As Single = Val(GetSetting("AppNames", "RegPers", "c8x", "80")) + DECX + DECX_Laser
        Dim y8 As Single = Val(GetSetting("AppNames", "RegPers", "c8y", "60")) + DECY
        If CheckBox23.Checked = True Then
            e.Graphics.DrawString(TextBox13.Text, FONTCHOISIE, Brushes.Black, x8 / 2.54 * 10 - marge_physique_gauche, y8 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x9 As Single = Val(GetSetting("AppNames", "RegPers", "c9x", "10")) + DECX + DECX_Laser
        Dim y9 As Single = Val(GetSetting("AppNames", "RegPers", "c9y", "75")) + DECY
        If CheckBox24.Checked = True Then
            e.Graphics.DrawString(TextBox14.Text, FONTCHOISIE, Brushes.Black, x9 / 2.54 * 10 - marge_physique_gauche, y9 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        Dim x10 As Single = Val(GetSetting("AppNames", "RegPers", "c10x", "80")) + DECX + DECX_Laser
        Dim y10 As Single = Val(GetSetting("AppNames", "RegPers", "c10y", "75")) + DECY
        If CheckBox25.Checked = True Then
            ' The tenth field prints TextBox15, the same box Button20_Click reads as a command.
            e.Graphics.DrawString(TextBox15.Text, FONTCHOISIE, Brushes.Black, x10 / 2.54 * 10 - marge_physique_gauche, y10 / 2.54 * 10 - marge_physique_haute - dec_haut_txt)
        End If

        ' The picture is 60 hundredths of an inch high (about 15 mm), with its width kept in
        ' proportion, and both are multiplied by the stored scale. Example: a 400×200 image gives
        ' 120×60, and a scale of 1.5 gives 180×90.
        If CheckBox26.Checked = True Then
            Dim xpic As Single = Val(GetSetting("AppNames", "RegPers", "log1", "125")) + DECX + DECX_Laser
            Dim ypic As Single = Val(GetSetting("AppNames", "RegPers", "loh1", "6")) + DECY
            ' memoryImage is a shared field, so after this handler runs it holds whichever picture
            ' was drawn last.
            memoryImage = PictureBox6.Image
            ' Updates the on-screen PictureBox6b as a side effect of printing. GetThumbnailImage
            ' throws if PictureBox6 has no image, like the Width access below.
            PictureBox6b.Image = memoryImage.GetThumbnailImage(206, 135, Nothing, Nothing)  ' Create Thumbnail, (w,h there for weird image ratio had to approximate
            Dim xpicpourpage As Single = xpic / 2.54 * 10 - marge_physique_gauche
            Dim ypicpourpage As Single = ypic / 2.54 * 10 - marge_physique_haute
            Dim picWidth As Single
            Dim picHeight As Single = 60
            picWidth = picHeight * (PictureBox6.Image.Width / PictureBox6.Image.Height)
            ' CSng follows the current culture's decimal separator, while Val, used for the
            ' positions, only accepts a period.
            Dim val_ech As Single = CSng(GetSetting("AppNames", "RegPers", "loech1", "1"))
            picHeight = picHeight * val_ech
            picWidth = picWidth * val_ech

            e.Graphics.DrawImage(memoryImage, xpicpourpage, ypicpourpage, picWidth, picHeight)
        End If

        ' The second picture works like the first, with PictureBox7 and the keys log2, loh2 and
        ' loech2.
        If CheckBox27.Checked = True Then
            Dim xpic As Single = Val(GetSetting("AppNames", "RegPers", "log2", "125")) + DECX + DECX_Laser
            Dim ypic As Single = Val(GetSetting("AppNames", "RegPers", "loh2", "75")) + DECY
            memoryImage = PictureBox7.Image
            PictureBox7b.Image = memoryImage.GetThumbnailImage(206, 135, Nothing, Nothing)  ' Create Thumbnail, (w,h there for weird image ratio had to approximate
            Dim xpicpourpage As Single = xpic / 2.54 * 10 - marge_physique_gauche
            Dim ypicpourpage As Single = ypic / 2.54 * 10 - marge_physique_haute
            Dim picWidth As Single
            Dim picHeight As Single = 60
            picWidth = picHeight * (PictureBox7.Image.Width / PictureBox7.Image.Height)
            Dim val_ech As Single = CSng(GetSetting("AppNames", "RegPers", "loech2", "1"))
            picHeight = picHeight * val_ech
            picWidth = picWidth * val_ech

            e.Graphics.DrawImage(memoryImage, xpicpourpage, ypicpourpage, picWidth, picHeight)
        End If

        ' The whole layout fits on a single page, so printing ends after this call.
        e.HasMorePages = False

    End Sub

    ''' <summary>
    ''' Prints straight to the printer. STATUTLICENCE 2 shows the CommanderPro dialog instead, and a
    ''' False from secondniveau(14) stops silently.
    ''' </summary>
    Private Sub Imprimer_Personnalise()
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If
        If secondniveau(14) = False Then Exit Sub

        Preparer_Impression(PrintPersonnalise, CBNbCopies3.Value)
        ' A new PaperSize built without arguments is of the Custom kind, which is required before
        ' Height and Width can be set. It also replaces any size Preparer_Impression left on the
        ' document.
        PrintPersonnalise.DefaultPageSettings.PaperSize = New Printing.PaperSize()
        ' Height and width come from NumericUpDown1 and NumericUpDown2 in millimetres. Storing
        ' them in Short truncates any decimals.
        Dim hauteur As Short = NumericUpDown1.Value
        Dim largeur As Short = NumericUpDown2.Value
        ' Millimetres divided by 0.254 give the size in hundredths of an inch, as for the field
        ' positions. Example: 100 mm gives 394.
        PrintPersonnalise.DefaultPageSettings.PaperSize.Height = hauteur / 2.54 * 10
        PrintPersonnalise.DefaultPageSettings.PaperSize.Width = largeur / 2.54 * 10

        PrintPersonnalise.Print()
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        Imprimer_Personnalise()
    End Sub

    Private Sub CBNbCopies3_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Same guards and paper setup as Imprimer_Personnalise, but the preview dialog calls PrintPage
    ''' to render the page on screen.
    ''' </summary>
    Private Sub Apercu_Personnalise()
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If
        If secondniveau(14) = False Then Exit Sub

        ' The paper size must be set before ShowDialog, because the preview lays out the page from
        ' DefaultPageSettings when it renders.
        Preparer_Impression(PrintPersonnalise, CBNbCopies3.Value)
        PrintPersonnalise.DefaultPageSettings.PaperSize = New Printing.PaperSize()
        PrintPreviewDialog1.Document = PrintPersonnalise

        Dim hauteur As Short = NumericUpDown1.Value
        Dim largeur As Short = NumericUpDown2.Value
        PrintPersonnalise.DefaultPageSettings.PaperSize.Height = hauteur / 2.54 * 10
        PrintPersonnalise.DefaultPageSettings.PaperSize.Width = largeur / 2.54 * 10

        PrintPreviewDialog1.ShowIcon = False
        PrintPreviewDialog1.Top = 0
        PrintPreviewDialog1.Left = 0
        ' The window is sized in pixels from the sheet millimetres. Example: a 100 mm high, 200 mm
        ' wide sheet gives a 560 × 1000 window.
        PrintPreviewDialog1.Height = hauteur * 5.6
        PrintPreviewDialog1.Width = largeur * 5
        ' A zoom of 1.0 shows the page at full size rather than fitting it to the window.
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        Apercu_Personnalise()

    End Sub

    ''' <summary>
    ''' Saves the fields of the selected tab as plain text, one value per line, with booleans
    ''' written as True/False. The line order is the only structure the file has, so reordering any
    ''' WriteLine changes the format. File.CreateText overwrites an existing file.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        If TabControl1.SelectedTab.Name = "TabPage1" Then
            SaveFileDialog1.Filter = "Chèque (*.chq)|*.chq"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.Title = "Enregistrer le chèque sous"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim FileName = SaveFileDialog1.FileName
                Try
                    Dim FileHandle As StreamWriter = File.CreateText(FileName)
                    ' SelectedIndex is written as a number and is −1 when no bank is selected.
                    FileHandle.WriteLine(ComboBanque.SelectedIndex)
                    FileHandle.WriteLine(TextChiffre.Text)
                    FileHandle.WriteLine(ComboOrdre.Text)
                    FileHandle.WriteLine(ComboLieu.Text)
                    FileHandle.WriteLine(TextDate.Text)
                    FileHandle.WriteLine(CheckBox1.Checked)
                    FileHandle.Close()
                Catch ex As Exception
                    MsgBox("Erreur lors de l'enregistrement : " & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
        End If

        If TabControl1.SelectedTab.Name = "TabPage2" Then
            SaveFileDialog1.Filter = "Dos de chèque (*.dos)|*.dos"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.Title = "Enregistrer le dos de chèque sous"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim FileName = SaveFileDialog1.FileName
                Try
                    Dim FileHandle As StreamWriter = File.CreateText(FileName)
                    FileHandle.WriteLine(LBNumCompte.Text)
                    FileHandle.WriteLine(CBNumCompte.Text)
                    FileHandle.WriteLine(LBNomTitulaire.Text)
                    FileHandle.WriteLine(CBNomTitulaire.Text)
                    FileHandle.WriteLine(LBDate.Text)
                    FileHandle.WriteLine(TBDate.Text)
                    FileHandle.WriteLine(LBCommentaire1.Text)
                    FileHandle.WriteLine(TBComment1.Text)
                    FileHandle.WriteLine(LBCommentaire2.Text)
                    FileHandle.WriteLine(TBComment2.Text)
                    FileHandle.WriteLine(CheckBox2.Checked)
                    FileHandle.WriteLine(CheckBox3.Checked)
                    FileHandle.WriteLine(CheckBox4.Checked)
                    FileHandle.WriteLine(CheckBox5.Checked)
                    FileHandle.WriteLine(CheckBox6.Checked)
                    FileHandle.WriteLine(CheckBox7.Checked)
                    FileHandle.Close()
                Catch ex As Exception
                    MsgBox("Erreur lors de l'enregistrement : " & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
        End If

        If TabControl1.SelectedTab.Name = "TabPage3" Then
            SaveFileDialog1.Filter = "Enveloppe (*.env)|*.env"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.Title = "Enregistrer l'enveloppe sous"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim FileName = SaveFileDialog1.FileName
                Try
                    Dim FileHandle As StreamWriter = File.CreateText(FileName)
                    ' Only ComboBox3 is saved by index. The other combos are saved by their
                    ' displayed text.
                    FileHandle.WriteLine(ComboBox1.Text)
                    FileHandle.WriteLine(ComboBox2.Text)
                    FileHandle.WriteLine(ComboBox2a.Text)
                    FileHandle.WriteLine(ComboBox2b.Text)
                    FileHandle.WriteLine(ComboDest1.Text)
                    FileHandle.WriteLine(ComboDest2.Text)
                    FileHandle.WriteLine(ComboDest3.Text)
                    FileHandle.WriteLine(ComboDest4.Text)
                    FileHandle.WriteLine(ComboDest5.Text)
                    FileHandle.WriteLine(ComboBox3.SelectedIndex)
                    FileHandle.WriteLine(CheckBox8.Checked)
                    FileHandle.WriteLine(CheckBox9.Checked)
                    FileHandle.WriteLine(CheckBox10.Checked)
                    FileHandle.WriteLine(CheckBox10a.Checked)
                    FileHandle.WriteLine(CheckBox10b.Checked)
                    FileHandle.WriteLine(CheckBox11.Checked)
                    FileHandle.WriteLine(CheckBox12.Checked)
                    FileHandle.WriteLine(CheckBox13.Checked)
                    FileHandle.WriteLine(CheckBox14.Checked)
                    FileHandle.WriteLine(CheckBox15.Checked)
                    FileHandle.Close()
                Catch ex As Exception
                    MsgBox("Erreur lors de l'enregistrement : " & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
        End If

        ' The custom page saves the five recipient combos shared with the envelope tab, the ten
        ' field texts, their twelve tick boxes and the sheet height then width.
        If TabControl1.SelectedTab.Name = "TabPage4" Then
            SaveFileDialog1.Filter = "Doc perso (*.per)|*.per"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.Title = "Enregistrer le document personnalisé"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim FileName = SaveFileDialog1.FileName
                Try
                    Dim FileHandle As StreamWriter = File.CreateText(FileName)
                    FileHandle.WriteLine(ComboDest1.Text)
                    FileHandle.WriteLine(ComboDest2.Text)
                    FileHandle.WriteLine(ComboDest3.Text)
                    FileHandle.WriteLine(ComboDest4.Text)
                    FileHandle.WriteLine(ComboDest5.Text)
                    FileHandle.WriteLine(TextBox6.Text)
                    FileHandle.WriteLine(TextBox7.Text)
                    FileHandle.WriteLine(TextBox8.Text)
                    FileHandle.WriteLine(TextBox9.Text)
                    FileHandle.WriteLine(TextBox10.Text)
                    FileHandle.WriteLine(TextBox11.Text)
                    FileHandle.WriteLine(TextBox12.Text)
                    FileHandle.WriteLine(TextBox13.Text)
                    FileHandle.WriteLine(TextBox14.Text)
                    FileHandle.WriteLine(TextBox15.Text)
                    FileHandle.WriteLine(CheckBox16.Checked)
                    FileHandle.WriteLine(CheckBox17.Checked)
                    FileHandle.WriteLine(CheckBox18.Checked)
                    FileHandle.WriteLine(CheckBox19.Checked)
                    FileHandle.WriteLine(CheckBox20.Checked)
                    FileHandle.WriteLine(CheckBox21.Checked)
                    FileHandle.WriteLine(CheckBox22.Checked)
                    FileHandle.WriteLine(CheckBox23.Checked)
                    FileHandle.WriteLine(CheckBox24.Checked)
                    FileHandle.WriteLine(CheckBox25.Checked)
                    FileHandle.WriteLine(CheckBox26.Checked)
                    FileHandle.WriteLine(CheckBox27.Checked)
                    FileHandle.WriteLine(NumericUpDown1.Value)
                    FileHandle.WriteLine(NumericUpDown2.Value)
                    FileHandle.Close()
                Catch ex As Exception
                    MsgBox("Erreur lors de l'enregistrement : " & ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
        End If
    End Sub


End Class
