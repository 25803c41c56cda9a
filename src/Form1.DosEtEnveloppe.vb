' Prints the back of a cheque and an envelope from the form's fields. The preview and print entry
' points stop at the licence and permission gates, then use a stored setting to choose the
' landscape or portrait cheque document. They give that document a custom paper size and either
' preview or print it, which raises the matching PrintPage handler. Each handler reads stored
' positions, converts them to hundredths of an inch and subtracts the printer's physical offsets
' before drawing each ticked field. The shared fields DECX_Laser, DECY_Laser, dpiX, dpiY and the
' two margin fields are rewritten at the start of every page, so their values always belong to the
' page being drawn.
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Dos de chèque"
    ''' <summary>
    ''' Opens a preview of the cheque back. It applies the same licence and permission gates as
    ''' Imprimer_Dos, but shows the preview dialog instead of sending the page to the printer.
    ''' </summary>
    Private Sub Lancer_Apercu_Dos()
        ' This call comes before the licence check, so it still runs when a licence status of 2
        ' stops the rest of the method.
        Lancer_Apercu_mini()
        ' A licence status of 2 only shows CommanderPro modally and leaves without any preview.
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If

        ' Nothing is previewed when secondniveau(14) returns False.
        If secondniveau(14) = False Then Exit Sub
        ' Only "0" selects landscape. A missing setting returns "", so portrait is the default.
        If GetSetting("AppNames", "ReglDos", "impVERT", "") = "0" Then 'Si on choisit paysage
            With PrintDocumentDosDeChequePaysage
                Preparer_Impression(PrintDocumentDosDeChequePaysage, CBNbCopies.Value)
                ' A PaperSize built with no arguments is of the Custom kind, and Width and Height
                ' can be set only on that kind. Values are in hundredths of an inch, so 696 x 318
                ' is a 6.96 x 3.18 inch sheet.
                PrintDocumentDosDeChequePaysage.DefaultPageSettings.PaperSize = New Printing.PaperSize
                PrintPreviewDialog1.Document = PrintDocumentDosDeChequePaysage
                PrintDocumentDosDeChequePaysage.DefaultPageSettings.PaperSize.Height = 318
                PrintDocumentDosDeChequePaysage.DefaultPageSettings.PaperSize.Width = 696
                ' A zoom of 1 shows the page at 100 %.
                PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
                PrintPreviewDialog1.ShowIcon = False
                PrintPreviewDialog1.Top = 0
                PrintPreviewDialog1.Left = 0

                PrintPreviewDialog1.Height = Me.Height
                PrintPreviewDialog1.Width = Me.Width
                Montrer_Apercu(PrintPreviewDialog1.PrintPreviewControl, PrintPreviewDialog1.Document)
                PrintPreviewDialog1.ShowDialog()
            End With
        Else     'Si on choisit portrait

            With PrintDocumentDosdeChequePortrait
                Preparer_Impression(PrintDocumentDosdeChequePortrait, CBNbCopies.Value)
                PrintDocumentDosdeChequePortrait.DefaultPageSettings.PaperSize = New Printing.PaperSize
                PrintPreviewDialog1.Document = PrintDocumentDosdeChequePortrait
                PrintDocumentDosdeChequePortrait.DefaultPageSettings.PaperSize.Height = 696
                PrintDocumentDosdeChequePortrait.DefaultPageSettings.PaperSize.Width = 318
                PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
                PrintPreviewDialog1.ShowIcon = False
                PrintPreviewDialog1.Top = 0
                PrintPreviewDialog1.Left = 0
                ' Because the sheet is turned, the dialog swaps the form's width and height and
                ' adds 15 to its height.
                PrintPreviewDialog1.Height = Me.Width + 15
                PrintPreviewDialog1.Width = Me.Height
                Montrer_Apercu(PrintPreviewDialog1.PrintPreviewControl, PrintPreviewDialog1.Document)
                PrintPreviewDialog1.ShowDialog()
            End With
        End If
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Lancer_Apercu_Dos()
    End Sub
    ''' <summary>
    ''' Prints the cheque back straight to the printer. It uses the same gates and orientation
    ''' choice as the preview, but does not call Lancer_Apercu_mini.
    ''' </summary>
    Private Sub Imprimer_Dos()
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If

        If secondniveau(14) = False Then Exit Sub
        If GetSetting("AppNames", "ReglDos", "impVERT", "") = "0" Then 'Si on choisit paysage
            With PrintDocumentDosDeChequePaysage

                Preparer_Impression(PrintDocumentDosDeChequePaysage, CBNbCopies.Value)
                PrintDocumentDosDeChequePaysage.DefaultPageSettings.PaperSize = New Printing.PaperSize

                ' The printed sheet is 6.89 x 3.14 inches. It is set separately from the preview's
                ' 6.96 x 3.18, so changing one leaves the other as it is.
                PrintDocumentDosDeChequePaysage.DefaultPageSettings.PaperSize.Height = 314
                PrintDocumentDosDeChequePaysage.DefaultPageSettings.PaperSize.Width = 689

                ' Print raises PrintDocumentDosDeChequePaysage_PrintPage below.
                PrintDocumentDosDeChequePaysage.Print()
            End With
        Else     'Si on choisit portrait
            With PrintDocumentDosdeChequePortrait
                Preparer_Impression(PrintDocumentDosdeChequePortrait, CBNbCopies.Value)

                PrintDocumentDosdeChequePortrait.DefaultPageSettings.PaperSize = New Printing.PaperSize
                PrintDocumentDosdeChequePortrait.DefaultPageSettings.PaperSize.Height = 689
                PrintDocumentDosdeChequePortrait.DefaultPageSettings.PaperSize.Width = 314
                PrintDocumentDosdeChequePortrait.Print()
            End With
        End If
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Imprimer_Dos()
    End Sub
    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

    End Sub

    ''' <summary>
    ''' Draws the landscape cheque back. Each ticked checkbox places a label and its value on one
    ''' row, and CheckBox7 adds the scaled signature image.
    ''' </summary>
    Private Sub PrintDocumentDosDeChequePaysage_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentDosDeChequePaysage.PrintPage

        ' When LASERCENTRAL is set, every horizontal position moves 17 further right. The vertical
        ' shift stays 0 in both cases.
        If LASERCENTRAL = False Then
            DECX_Laser = 0
            DECY_Laser = 0
        Else
            DECX_Laser = 17
            DECY_Laser = 0

        End If

        Dim GraphicsObj As System.Drawing.Graphics
        Dim deviceContext As IntPtr
        GraphicsObj = e.Graphics
        ' Graphics methods cannot be used while the HDC is held, so ReleaseHdc must come before
        ' any drawing below.
        deviceContext = GraphicsObj.GetHdc()
        dpiX = GetDeviceCaps(deviceContext, LOGPIXELSX)
        dpiY = GetDeviceCaps(deviceContext, LOGPIXELSY)
        ' The offset is in device pixels; dividing by dpi and multiplying by 100 gives hundredths
        ' of an inch. For example, 100 px at 600 dpi gives 16.67. It is subtracted because the
        ' printer Graphics origin sits at the corner of the printable area, not of the sheet.
        marge_physique_gauche = (GetDeviceCaps(deviceContext, PHYSICALOFFSETX) / dpiX * 100.0F)
        marge_physique_haute = (GetDeviceCaps(deviceContext, PHYSICALOFFSETY) / dpiY * 100.0F)
        GraphicsObj.ReleaseHdc(deviceContext)

        Dim hauteur_du_texte As Single
        ' Every string's y is reduced by this fixed amount whatever the font. Images are not
        ' shifted by it.
        hauteur_du_texte = 12.598425

        If CheckBox2.Checked = True Then
            Dim x, y As Single
            ' Val reads only the leading number, with '.' as the decimal sign, and gives 0 for
            ' non-numeric text. The factor 10/2.54 turns millimetres into hundredths of an inch.
            ' For example, x=35, DECX=0 and DECX_Laser=17 give 52/2.54*10 ≈ 204.7, minus the left
            ' margin.
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "ncg", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "nch", "20")))
            e.Graphics.DrawString(LBNumCompte.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            ' The value is drawn on the same row as its label, 42 further right.
            x = x + 42
            e.Graphics.DrawString(CBNumCompte.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If

        If CheckBox3.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "tg", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "th", "30")))

            e.Graphics.DrawString(LBNomTitulaire.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            x = x + 42
            e.Graphics.DrawString(CBNomTitulaire.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If

        If CheckBox4.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "dag", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "dah", "40")))

            e.Graphics.DrawString(LBDate.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            x = x + 42
            e.Graphics.DrawString(TBDate.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If


        If CheckBox5.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "c1g", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "c1h", "50")))

            e.Graphics.DrawString(LBCommentaire1.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            x = x + 42
            e.Graphics.DrawString(TBComment1.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If
        If CheckBox6.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "c2g", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "c2h", "60")))

            e.Graphics.DrawString(LBCommentaire2.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            x = x + 42
            e.Graphics.DrawString(TBComment2.Text, FONTCHOISIE, Brushes.Black, CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche, CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If
        If CheckBox7.Checked = True Then
            Dim x, y As Single
            ' The signature defaults to 136 across and 20 down, to the right of the text column.
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "sig", "136")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "sih", "20")))

            Dim bm As System.Drawing.Bitmap
            bm = PictureBox4.Image
            Dim ancienne As Image = Me.PictureBox4b.Image
            ' A fixed 206 x 135 thumbnail goes into PictureBox4b, but the page is drawn from bm,
            ' the full image in PictureBox4.
            Me.PictureBox4b.Image = bm.GetThumbnailImage(206, 135, Nothing, System.IntPtr.Zero)
            ' The thumbnail replaced is released, unless the portrait back handed it to PictureBox4.
            If ancienne IsNot Nothing AndAlso ancienne IsNot PictureBox4.Image Then ancienne.Dispose()
            Dim hauteur_image, largeur_image As Single
            hauteur_image = 70
            ' In VB, / always divides in floating point, so the ratio is not truncated. For
            ' example, a 400 x 200 image gives a width of 140.
            largeur_image = hauteur_image * (PictureBox4.Image.Width / PictureBox4.Image.Height)
            ' Unlike the positions, the scale goes through CSng without Val, so it is parsed with
            ' the current culture's decimal sign. A scale of 1.5 turns 140 x 70 into 210 x 105.
            Dim echelle As Single = CSng(GetSetting("AppNames", "gen", "siech", "1"))
            hauteur_image = hauteur_image * echelle
            largeur_image = largeur_image * echelle

            Dim altitude, abscisse As Single
            ' No text height is subtracted, so the image's top-left corner sits exactly at the
            ' stored position.
            altitude = CSng((y + DECY) / 2.54 * (10)) - marge_physique_haute
            abscisse = CSng((x + DECX + DECX_Laser) / 2.54 * (10)) - marge_physique_gauche
            e.Graphics.DrawImage(bm, abscisse, altitude, largeur_image, hauteur_image)

        End If

        ' Each job is a single page.
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' Draws the portrait cheque back. It uses the landscape fields and positions, turned a quarter
    ''' turn, so stored x runs down the page and stored y runs across it.
    ''' </summary>
    Private Sub PrintDocumentDosdeChequePortrait_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentDosdeChequePortrait.PrintPage
        If LASERCENTRAL = False Then
            DECX_Laser = 0
            DECY_Laser = 0
        Else
            DECX_Laser = 0
            ' This shift applies to the y term, which becomes horizontal after the turn.
            DECY_Laser = -65
        End If

        Dim GraphicsObj As System.Drawing.Graphics
        Dim deviceContext As IntPtr
        GraphicsObj = e.Graphics
        deviceContext = GraphicsObj.GetHdc()
        dpiX = GetDeviceCaps(deviceContext, LOGPIXELSX)
        dpiY = GetDeviceCaps(deviceContext, LOGPIXELSY)
        marge_physique_gauche = (GetDeviceCaps(deviceContext, PHYSICALOFFSETX) / dpiX * 100.0F)
        marge_physique_haute = (GetDeviceCaps(deviceContext, PHYSICALOFFSETY) / dpiY * 100.0F)
        GraphicsObj.ReleaseHdc(deviceContext)

        Dim hauteur_du_texte As Single
        ' Vertical text runs top to bottom, matching the quarter turn applied to the coordinates
        ' (Dessiner turns it: libgdiplus draws no StringFormatFlags.DirectionVertical text).

        hauteur_du_texte = 12.598425
        ' y is mirrored against 80 before becoming the page's horizontal position. With nch=20 and
        ' both shifts 0, y_trans=60, so x ≈ 236.2 minus the left margin. With the -65 shift,
        ' y_trans=125.
        Dim h_totale As Single = 80
        If CheckBox2.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "ncg", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "nch", "20")))
            Dim texte As String = LBNumCompte.Text
            Dim y_trans As Single = h_totale - (y + DECY + DECY_Laser)
            ' Only DECX is added along the page here; DECX_Laser is not used in this handler.
            Dim x_trans As Single = x + DECX
            ' The lambda draws at the origin, so the position comes only from the point passed to
            ' Dessiner. Unlike the landscape handler, no text height is subtracted.
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))

            x = x + 42

            ' Lambdas capture the variable texte itself, not its value, so each one draws whatever
            ' texte holds when it runs.
            texte = CBNumCompte.Text
            y_trans = h_totale - (y + DECY + DECY_Laser)
            x_trans = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))

        End If

        If CheckBox3.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "tg", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "th", "30")))
            Dim texte As String = LBNomTitulaire.Text
            Dim y_trans As Single = h_totale - (y + DECY + DECY_Laser)
            Dim x_trans As Single = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
            x = x + 42
            texte = CBNomTitulaire.Text
            y_trans = h_totale - (y + DECY + DECY_Laser)
            x_trans = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
        End If

        If CheckBox4.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "dag", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "dah", "40")))
            Dim texte As String = LBDate.Text
            Dim y_trans As Single = h_totale - (y + DECY + DECY_Laser)
            Dim x_trans As Single = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
            x = x + 42
            texte = TBDate.Text
            y_trans = h_totale - (y + DECY + DECY_Laser)
            x_trans = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
        End If


        If CheckBox5.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "c1g", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "c1h", "50")))
            Dim texte As String = LBCommentaire1.Text
            Dim y_trans As Single = h_totale - (y + DECY + DECY_Laser)
            Dim x_trans As Single = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
            x = x + 42
            texte = TBComment1.Text
            y_trans = h_totale - (y + DECY + DECY_Laser)
            x_trans = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
        End If
        If CheckBox6.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "c2g", "35")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "c2h", "60")))
            Dim texte As String = LBCommentaire2.Text
            Dim y_trans As Single = h_totale - (y + DECY + DECY_Laser)
            Dim x_trans As Single = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
            x = x + 42
            texte = TBComment2.Text
            y_trans = h_totale - (y + DECY + DECY_Laser)
            x_trans = x + DECX
            Dessiner(e.Graphics, New PointF(CSng((y_trans) / 2.54 * (10)) - marge_physique_gauche, CSng((x_trans) / 2.54 * (10)) - marge_physique_haute), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
        End If

        If CheckBox7.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "ReglDos", "sig", "136")))
            y = CSng(Val(GetSetting("AppNames", "ReglDos", "sih", "20")))
            Dim y_trans As Single = h_totale - (y + DECY + DECY_Laser)
            Dim x_trans As Single = x + DECX


            Dim bm As System.Drawing.Bitmap
            bm = PictureBox4.Image
            ' A full-size copy of the image goes into PictureBox4b, not the 206 x 135 thumbnail
            ' the landscape handler makes.
            Me.PictureBox4b.Image = bm.GetThumbnailImage(PictureBox4.Image.Width, PictureBox4.Image.Height, Nothing, System.IntPtr.Zero)

            Dim hauteur_image, largeur_image As Single
            hauteur_image = 70
            largeur_image = hauteur_image * (PictureBox4.Image.Width / PictureBox4.Image.Height)
            Dim echelle As Single = CSng(GetSetting("AppNames", "gen", "siech", "1"))

            hauteur_image = hauteur_image * echelle
            largeur_image = largeur_image * echelle

            ' DrawImage maps the image's upper-left, upper-right and lower-left corners to these
            ' three points. The top edge runs down the page by largeur_image and the left edge
            ' runs left by hauteur_image, which turns the image a quarter turn clockwise.
            Dim points(2) As Point
            points(0) = New Point(CInt((y_trans) / 2.54 * (10) - marge_physique_gauche), CInt((x_trans) / 2.54 * (10) - marge_physique_haute))
            points(1) = New Point(CInt((y_trans) / 2.54 * (10) - marge_physique_gauche), CInt((x_trans) / 2.54 * (10) - marge_physique_haute + largeur_image))
            points(2) = New Point(CInt((y_trans) / 2.54 * (10) - marge_physique_gauche - hauteur_image), CInt((x_trans) / 2.54 * (10) - marge_physique_haute))
            e.Graphics.DrawImage(bm, points)
            ' PictureBox4 and PictureBox4b now hold the same Image object, and later prints read
            ' bm from this copy. The landscape handler's dispose check depends on this sharing.
            PictureBox4.Image = PictureBox4b.Image


        End If

        e.HasMorePages = False
    End Sub


    Private Sub CBNbCopies_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBNbCopies.ValueChanged

    End Sub

    Private Sub CBNumCompte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNumCompte.TextChanged

    End Sub

    Private Sub CBNumCompte_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNumCompte.TextUpdate

    End Sub

    Private Sub CBNomTitulaire_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNomTitulaire.SelectedIndexChanged

    End Sub
    Private Sub CBNomTitulaire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNomTitulaire.TextChanged

    End Sub

    Private Sub CBNomTitulaire_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNomTitulaire.TextUpdate

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' The tab is chosen before ShowDialog, because ShowDialog blocks until the settings window
        ' closes.
        reglages.TabControl1.SelectTab(2) : reglages.ShowDialog()
    End Sub
#End Region


    ''' <summary>
    ''' Draws the envelope: up to four sender lines, up to five recipient lines and an optional
    ''' logo. Each position is read from the "genenv" settings.
    ''' </summary>
    Private Sub PrintEnveloppePaysage_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintEnveloppePaysage.PrintPage

        If LASERCENTRAL_ENVELOPPES = False Then
            DECX_Laser = 0
            DECY_Laser = 0
        Else
            ' Centres the envelope within a width of 210. CShort rounds halves to even, so a width
            ' of 165 gives 22.5, which becomes 22.
            DECX_Laser = CShort((210 - LARGEUR_ENVELOPPE) / 2)
            DECY_Laser = 0

        End If

        Dim GraphicsObj As System.Drawing.Graphics
        Dim deviceContext As IntPtr
        GraphicsObj = e.Graphics
        deviceContext = GraphicsObj.GetHdc()
        dpiX = GetDeviceCaps(deviceContext, LOGPIXELSX)
        dpiY = GetDeviceCaps(deviceContext, LOGPIXELSY)
        marge_physique_gauche = (GetDeviceCaps(deviceContext, PHYSICALOFFSETX) / dpiX * 100.0F)
        marge_physique_haute = (GetDeviceCaps(deviceContext, PHYSICALOFFSETY) / dpiY * 100.0F)
        GraphicsObj.ReleaseHdc(deviceContext)

        Dim hauteur_du_texte As Single
        hauteur_du_texte = 12.598425

        Dim x_envoyeur, y_envoyeur, espy_env As Single
        ' DECX and DECX_Laser are added once here, so the draw calls below do not add them again.
        x_envoyeur = CSng(Val(GetSetting("AppNames", "genenv", "eg1", "28"))) + DECX + DECX_Laser
        y_envoyeur = CSng(Val(GetSetting("AppNames", "genenv", "eh1", "10"))) + DECY
        espy_env = CSng((Val(GetSetting("AppNames", "genenv", "eesp", "10"))))
        ' Sender lines keep fixed slots. Line n is drawn at y_envoyeur + (n-1)*espy_env, so with
        ' spacing 10 the fourth line is 30 lower even when the lines above it are unticked.
        If CheckBox9.Checked = True Then
            e.Graphics.DrawString(ComboBox1.Text, FONTCHOISIE, Brushes.Black, CSng((x_envoyeur) / 2.54 * (10)) - marge_physique_gauche, CSng((y_envoyeur) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If

        If CheckBox10.Checked = True Then
            e.Graphics.DrawString(ComboBox2.Text, FONTCHOISIE, Brushes.Black, CSng((x_envoyeur) / 2.54 * (10)) - marge_physique_gauche, CSng((y_envoyeur + espy_env) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If
        If CheckBox10a.Checked = True Then
            e.Graphics.DrawString(ComboBox2a.Text, FONTCHOISIE, Brushes.Black, CSng((x_envoyeur) / 2.54 * (10)) - marge_physique_gauche, CSng((y_envoyeur + 2 * espy_env) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If
        If CheckBox10b.Checked = True Then
            e.Graphics.DrawString(ComboBox2b.Text, FONTCHOISIE, Brushes.Black, CSng((x_envoyeur) / 2.54 * (10)) - marge_physique_gauche, CSng((y_envoyeur + 3 * espy_env) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If

        Dim x_dest, y_dest, esp As Single
        x_dest = CSng(Val(GetSetting("AppNames", "genenv", "dg1", "100"))) + DECX + DECX_Laser
        y_dest = CSng(Val(GetSetting("AppNames", "genenv", "dh1", "50"))) + DECY
        esp = CSng((Val(GetSetting("AppNames", "genenv", "desp", "9"))))

        ' comptdest counts the recipient lines already drawn, so unticked lines leave no gap. If
        ' only CheckBox12 and CheckBox13 are ticked, ComboDest2 lands at y_dest and ComboDest3 at
        ' y_dest+esp.
        Dim comptdest As Integer = 0
        If CheckBox11.Checked = True Then
            ' The first line is always drawn at y_dest, so counting it before drawing changes
            ' nothing for that line.
            comptdest = comptdest + 1
            e.Graphics.DrawString(ComboDest1.Text, FONTCHOISIE, Brushes.Black, CSng((x_dest) / 2.54 * (10)) - marge_physique_gauche, CSng((y_dest) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If
        If CheckBox12.Checked = True Then
            e.Graphics.DrawString(ComboDest2.Text, FONTCHOISIE, Brushes.Black, CSng((x_dest) / 2.54 * (10)) - marge_physique_gauche, CSng((y_dest + comptdest * esp) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            comptdest = comptdest + 1
        End If
        If CheckBox13.Checked = True Then
            e.Graphics.DrawString(ComboDest3.Text, FONTCHOISIE, Brushes.Black, CSng((x_dest) / 2.54 * (10)) - marge_physique_gauche, CSng((y_dest + comptdest * esp) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            comptdest = comptdest + 1
        End If
        If CheckBox14.Checked = True Then
            e.Graphics.DrawString(ComboDest4.Text, FONTCHOISIE, Brushes.Black, CSng((x_dest) / 2.54 * (10)) - marge_physique_gauche, CSng((y_dest + comptdest * esp) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
            comptdest = comptdest + 1
        End If
        If CheckBox15.Checked = True Then
            e.Graphics.DrawString(ComboDest5.Text, FONTCHOISIE, Brushes.Black, CSng((x_dest) / 2.54 * (10)) - marge_physique_gauche, CSng((y_dest + comptdest * esp) / 2.54 * (10)) - marge_physique_haute - hauteur_du_texte)
        End If
        If CheckBox8.Checked = True Then
            Dim x, y As Single
            x = CSng(Val(GetSetting("AppNames", "genenv", "log", "6"))) + DECX + DECX_Laser
            y = CSng(Val(GetSetting("AppNames", "genenv", "loh", "6"))) + DECY

            Dim bm As System.Drawing.Bitmap
            bm = PictureBox5.Image
            ' The 206 x 135 thumbnail only updates PictureBox5b; the page is drawn from the full
            ' PictureBox5 image.
            Me.PictureBox5b.Image = bm.GetThumbnailImage(206, 135, Nothing, System.IntPtr.Zero)
            Dim hauteur_image, largeur_image As Single
            ' The logo is 60 high before scaling by "loech", and its width follows the image's
            ' aspect ratio.
            hauteur_image = 60
            largeur_image = hauteur_image * (PictureBox5.Image.Width / PictureBox5.Image.Height)
            Dim echelle As Single = CSng(GetSetting("AppNames", "genenv", "loech", "1"))
            hauteur_image = hauteur_image * echelle
            largeur_image = largeur_image * echelle
            Dim altitude, abscisse As Single
            abscisse = CSng((x) / 2.54 * (10)) - marge_physique_gauche
            altitude = CSng((y) / 2.54 * (10)) - marge_physique_haute
            e.Graphics.DrawImage(bm, abscisse, altitude, largeur_image, hauteur_image)
        End If
        e.HasMorePages = False
    End Sub

#Region "impression mini"

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Lancer_Apercu_enveloppe_mini()
    End Sub

    ''' <summary>
    ''' Delete removes the selected sender entry after a Yes to the confirmation. The key is not
    ''' marked handled, so the combo still processes it afterwards.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Delete Then
            Dim ligne As String = CType(ComboBox1.SelectedItem, String)
            ' In VB, Nothing compares equal to an empty string, so both no selection and an empty
            ' item skip the removal.
            If ligne <> vbNullString Then
                ' Removal starts only when the whole selected item is highlighted or nothing is
                ' highlighted. A partial selection leaves the key to ordinary text editing.
                If ligne = ComboBox1.SelectedText Or ComboBox1.SelectionLength = 0 Then
                    Dim reponse As DialogResult = MessageBox.Show("Voulez-vous supprimer de la liste la ligne : " & ligne, NOMPROGRAMME, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    If reponse = DialogResult.No Then Exit Sub
                    ' The line is passed to supprimer_reg with the "AppNames" / "PersoEnv" /
                    ' "exp1" names, and then removed from the list.
                    supprimer_reg(ligne, "AppNames", "PersoEnv", "exp1")
                    ComboBox1.Items.Remove(ligne)
                End If
            End If
        End If
    End Sub

#End Region

End Class
