Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Impression du chèque"

    ''' <summary>
    ''' Prints the cheque front shown on the cheque tab, behind the same licence checks as the back.
    ''' The cheque then goes into the history, and a new payee and a new place join their lists.
    ''' Returns False when the licence refuses the print.
    ''' </summary>
    Public Function Imprimer_Cheque() As Boolean
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Return False
        End If
        If secondniveau(14) = False Then Return False

        Preparer_Impression(PrintDocumentPaysage, 1)
        Format_Cheque(False)
        PrintDocumentPaysage.Print()

        EnregistrerHistoriqueCheque(TextChiffre.Text, ComboOrdre.Text, ComboBanque.Text)
        Ajouter_Liste(ComboOrdre, "nor", "", 100)
        Ajouter_Liste(ComboLieu, "nli", "", 30)
        Return True
    End Function

    Private Sub Lancer_Apercu_Cheque()
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If
        If secondniveau(14) = False Then Exit Sub

        Preparer_Impression(PrintDocumentPaysage, 1)
        Format_Cheque(True)
        PrintPreviewDialog1.Document = PrintDocumentPaysage
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        PrintPreviewDialog1.ShowIcon = False
        PrintPreviewDialog1.Top = 0
        PrintPreviewDialog1.Left = 0
        ' As for the back, the window is turned with the page.
        If IMPRESSIONVERTICALE = 1 Then
            PrintPreviewDialog1.Height = Me.Width + 15
            PrintPreviewDialog1.Width = Me.Height
        Else
            PrintPreviewDialog1.Height = Me.Height
            PrintPreviewDialog1.Width = Me.Width
        End If
        Montrer_Apercu(PrintPreviewDialog1.PrintPreviewControl, PrintPreviewDialog1.Document)
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Aperçu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aperçu.Click
        Lancer_Apercu_Cheque()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Imprimer_Cheque()
    End Sub

    ''' <summary>
    ''' Printer, copies and quality (QUALITE_IMPRESSION) of a print or preview.
    ''' </summary>
    Private Sub Preparer_Impression(ByVal document As PrintDocument, ByVal copies As Decimal)
        document.PrinterSettings.PrinterName = IMPRIMANTE
        document.DefaultPageSettings.PrinterSettings.Copies = Convert.ToInt16(copies)
        ' Windows takes the quality from the Kind. Mono draws the page at X by Y dots per inch, which
        ' a new PrinterResolution leaves at 0 (a blank page): they are the printer's own.
        document.DefaultPageSettings.PrinterResolution = New PrinterResolution
        document.DefaultPageSettings.PrinterResolution.Kind = CType(QUALITE_IMPRESSION, PrinterResolutionKind)
        document.DefaultPageSettings.PrinterResolution.X = document.PrinterSettings.DefaultPageSettings.PrinterResolution.X
        document.DefaultPageSettings.PrinterResolution.Y = document.PrinterSettings.DefaultPageSettings.PrinterResolution.Y
        ' Under Mono a preview leaves its own print controller on the document; a print goes to the
        ' printer through a standard one.
        document.PrintController = New StandardPrintController
    End Sub

    ''' <summary>
    ''' The page of the cheque front in hundredths of an inch: the sizes of the back (696 x 318 for
    ''' a preview, 689 x 314 for a print), turned when IMPRESSIONVERTICALE = 1. A letter-cheque
    ''' (its offsets place it on the letter) prints on an A4 sheet.
    ''' </summary>
    Private Sub Format_Cheque(ByVal apercu As Boolean)
        Dim longueur As Integer = If(apercu, 696, 689)
        Dim hauteur As Integer = If(apercu, 318, 314)
        PrintDocumentPaysage.DefaultPageSettings.PaperSize = New Printing.PaperSize
        If GetSetting("AppNames", "gen", "LetCheq", "0") = "1" Then
            PrintDocumentPaysage.DefaultPageSettings.PaperSize.Width = 827
            PrintDocumentPaysage.DefaultPageSettings.PaperSize.Height = 1169
        ElseIf IMPRESSIONVERTICALE = 1 Then
            PrintDocumentPaysage.DefaultPageSettings.PaperSize.Width = hauteur
            PrintDocumentPaysage.DefaultPageSettings.PaperSize.Height = longueur
        Else
            PrintDocumentPaysage.DefaultPageSettings.PaperSize.Width = longueur
            PrintDocumentPaysage.DefaultPageSettings.PaperSize.Height = hauteur
        End If
    End Sub

    ''' <summary>
    ''' Splits the amount in words between the two lines of the cheque: on the first, the most words
    ''' whose width in the page's font stays within longueur (hundredths of an inch); the rest on the
    ''' second.
    ''' </summary>
    Private Function Couper_Somme(ByVal texte As String, ByVal longueur As Single, ByVal g As Graphics) As ChaineSomme
        Dim mots() As String = Split(Trim(texte), " ")
        Dim n As Integer = mots.Length
        While n > 1 AndAlso g.MeasureString(Join(mots.Take(n).ToArray, " "), FONTCHOISIE).Width > longueur
            n = n - 1
        End While
        Dim somme As ChaineSomme
        somme.ChaineSomme1 = Join(mots.Take(n).ToArray, " ")
        somme.ChaineSomme2 = Join(mots.Skip(n).ToArray, " ")
        Return somme
    End Function

    ''' <summary>
    ''' Where a point of the cheque, in millimetres from its left and top edges, falls on the page
    ''' in hundredths of an inch: shifted by the general offsets, the letter-cheque offsets and the
    ''' centre feed, less the device's margin. On the turned page (vertical) the height is measured
    ''' back from the 80 mm of the cheque, as on the portrait back.
    ''' </summary>
    Private Function Point_Cheque(ByVal x As Single, ByVal y As Single, ByVal vertical As Boolean) As PointF
        x = x + DECX + DECX_LETTRE_CHEQUE + DECX_Laser
        y = y + DECY + DECY_LETTRE_CHEQUE + DECY_Laser
        If vertical Then
            Return New PointF(CSng((80 - y) / 2.54 * (10)) - marge_physique_gauche, CSng(x / 2.54 * (10)) - marge_physique_haute)
        End If
        Return New PointF(CSng(x / 2.54 * (10)) - marge_physique_gauche, CSng(y / 2.54 * (10)) - marge_physique_haute)
    End Function

    ''' <summary>
    ''' Draws dessin from the origin moved to p, turned a quarter clockwise when tourne (it then runs
    ''' down the page and lies to the left of p, as the turned pages lay it out). libgdiplus draws no
    ''' StringFormatFlags.DirectionVertical text, and on a printer's page it places text and turned
    ''' images given by their coordinates 100/72 too far from the origin.
    ''' </summary>
    Private Sub Dessiner(ByVal g As Graphics, ByVal p As PointF, ByVal tourne As Boolean, ByVal dessin As Action)
        Dim etat As Drawing2D.GraphicsState = g.Save()
        g.TranslateTransform(p.X, p.Y)
        If tourne Then g.RotateTransform(90)
        dessin()
        g.Restore(etat)
    End Sub

    ''' <summary>
    ''' Draws the cheque front at the positions of the chosen bank (LireReglageBanque, millimetres):
    ''' the amount in words on its two lines, the amount in figures between the limiting characters,
    ''' the payee, the place, the date and, when CheckBox1 is ticked, the signature. With
    ''' IMPRESSIONVERTICALE = 1 the page is turned a quarter, as the portrait back of the cheque.
    ''' </summary>
    Private Sub PrintDocumentPaysage_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentPaysage.PrintPage
        Dim vertical As Boolean = (IMPRESSIONVERTICALE = 1)
        ' The centre feed: 17 mm across a 210 mm feed for the 176 mm cheque, or 65 mm for the 80 mm
        ' of the turned cheque.
        DECX_Laser = 0
        DECY_Laser = 0
        If LASERCENTRAL = True And vertical Then DECY_Laser = -65
        If LASERCENTRAL = True And Not vertical Then DECX_Laser = 17

        Dim deviceContext As IntPtr = e.Graphics.GetHdc()
        dpiX = GetDeviceCaps(deviceContext, LOGPIXELSX)
        dpiY = GetDeviceCaps(deviceContext, LOGPIXELSY)
        marge_physique_gauche = (GetDeviceCaps(deviceContext, PHYSICALOFFSETX) / dpiX * 100.0F)
        marge_physique_haute = (GetDeviceCaps(deviceContext, PHYSICALOFFSETY) / dpiY * 100.0F)
        e.Graphics.ReleaseHdc(deviceContext)

        ' Text is raised by the same 12.6 hundredths of an inch as on the back; turned text is not.
        Dim banque As Short = CShort(ComboBanque.SelectedIndex)
        Dim ecrire = Sub(texte As String, gauche As String, haut As String)
                         Dim p As PointF = Point_Cheque(reglages.LireReglageBanque(banque, gauche), reglages.LireReglageBanque(banque, haut), vertical)
                         If Not vertical Then p.Y = p.Y - 12.598425F
                         Dessiner(e.Graphics, p, vertical, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))
                     End Sub

        Dim somme As ChaineSomme = Couper_Somme(TextBoxSommeChiffre.Text, CSng(reglages.LireReglageBanque(banque, "SL1L") / 2.54 * (10)), e.Graphics)
        ecrire(somme.ChaineSomme1, "SL1G", "SL1H")
        ecrire(somme.ChaineSomme2, "SL2G", "SL2H")
        ecrire(CARLIMITATION & TextChiffre.Text & " " & SYMBOLEMONNAIE & CARLIMITATION, "SCG", "SCH")
        ecrire(ComboOrdre.Text, "DG", "DH")
        ecrire(ComboLieu.Text, "LG", "LH")
        ecrire(TextDate.Text, "DAG", "DAH")

        If CheckBox1.Checked = True Then
            Dim bm As System.Drawing.Bitmap = PictureBox1.Image
            ' 70 hundredths of an inch high, the width after the image, both scaled by gen/siech.
            Dim echelle As Single = CSng(GetSetting("AppNames", "gen", "siech", "1"))
            Dim hauteur_image As Single = 70 * echelle
            Dim largeur_image As Single = hauteur_image * (bm.Width / bm.Height)
            Dim p As PointF = Point_Cheque(reglages.LireReglageBanque(banque, "SG"), reglages.LireReglageBanque(banque, "SH"), vertical)
            Dessiner(e.Graphics, p, vertical, Sub() e.Graphics.DrawImage(bm, 0, 0, largeur_image, hauteur_image))
        End If

        e.HasMorePages = False
    End Sub

#End Region

#Region "Impression de l'enveloppe"

    ''' <summary>
    ''' The envelope document that IMPRESSION_ENVELOPPE_VERTICALE picks, its page the envelope
    ''' (LARGEUR_ENVELOPPE x HAUTEUR_ENVELOPPE millimetres, in hundredths of an inch), turned for
    ''' the portrait document.
    ''' </summary>
    Private Function Format_Enveloppe() As PrintDocument
        Dim document As PrintDocument = PrintEnveloppePaysage
        Dim largeur As Integer = CInt(LARGEUR_ENVELOPPE / 2.54 * 10)
        Dim hauteur As Integer = CInt(HAUTEUR_ENVELOPPE / 2.54 * 10)
        If IMPRESSION_ENVELOPPE_VERTICALE = 1 Then
            document = PrintEnveloppePortrait
            largeur = CInt(HAUTEUR_ENVELOPPE / 2.54 * 10)
            hauteur = CInt(LARGEUR_ENVELOPPE / 2.54 * 10)
        End If
        document.DefaultPageSettings.PaperSize = New Printing.PaperSize
        document.DefaultPageSettings.PaperSize.Width = largeur
        document.DefaultPageSettings.PaperSize.Height = hauteur
        Return document
    End Function

    Private Sub Lancer_Apercu_Enveloppe()
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If
        If secondniveau(14) = False Then Exit Sub

        Dim document As PrintDocument = Format_Enveloppe()
        Preparer_Impression(document, CBNbCopies2.Value)
        PrintPreviewDialog1.Document = document
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        PrintPreviewDialog1.ShowIcon = False
        PrintPreviewDialog1.Top = 0
        PrintPreviewDialog1.Left = 0
        ' The window is sized from the page in hundredths of an inch, with room for its tool bar.
        PrintPreviewDialog1.Width = document.DefaultPageSettings.PaperSize.Width + 60
        PrintPreviewDialog1.Height = document.DefaultPageSettings.PaperSize.Height + 120
        Montrer_Apercu(PrintPreviewDialog1.PrintPreviewControl, PrintPreviewDialog1.Document)
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Imprimer_Enveloppe()
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
            Exit Sub
        End If
        If secondniveau(14) = False Then Exit Sub

        Dim document As PrintDocument = Format_Enveloppe()
        Preparer_Impression(document, CBNbCopies2.Value)
        document.Print()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Lancer_Apercu_Enveloppe()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Imprimer_Enveloppe()
    End Sub

    ''' <summary>
    ''' The envelope turned a quarter: the fields of PrintEnveloppePaysage_PrintPage at the same
    ''' settings, each point (x, y) of the envelope drawn turned at (HAUTEUR_ENVELOPPE - y, x), as the
    ''' portrait back of the cheque turns its page.
    ''' </summary>
    Private Sub PrintEnveloppePortrait_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintEnveloppePortrait.PrintPage
        ' The centre feed centres the turned envelope, HAUTEUR_ENVELOPPE wide, in a 210 mm feed.
        DECX_Laser = 0
        DECY_Laser = 0
        If LASERCENTRAL_ENVELOPPES = True Then DECY_Laser = -CShort((210 - HAUTEUR_ENVELOPPE) / 2)

        Dim deviceContext As IntPtr = e.Graphics.GetHdc()
        dpiX = GetDeviceCaps(deviceContext, LOGPIXELSX)
        dpiY = GetDeviceCaps(deviceContext, LOGPIXELSY)
        marge_physique_gauche = (GetDeviceCaps(deviceContext, PHYSICALOFFSETX) / dpiX * 100.0F)
        marge_physique_haute = (GetDeviceCaps(deviceContext, PHYSICALOFFSETY) / dpiY * 100.0F)
        e.Graphics.ReleaseHdc(deviceContext)

        Dim h_totale As Single = HAUTEUR_ENVELOPPE
        Dim tourner = Function(x As Single, y As Single) New PointF(CSng((h_totale - (y + DECY + DECY_Laser)) / 2.54 * (10)) - marge_physique_gauche, CSng((x + DECX) / 2.54 * (10)) - marge_physique_haute)
        Dim ecrire = Sub(texte As String, x As Single, y As Single) Dessiner(e.Graphics, tourner(x, y), True, Sub() e.Graphics.DrawString(texte, FONTCHOISIE, Brushes.Black, 0, 0))

        Dim x_envoyeur, y_envoyeur, espy_env As Single
        x_envoyeur = CSng(Val(GetSetting("AppNames", "genenv", "eg1", "28")))
        y_envoyeur = CSng(Val(GetSetting("AppNames", "genenv", "eh1", "10")))
        espy_env = CSng((Val(GetSetting("AppNames", "genenv", "eesp", "10"))))
        If CheckBox9.Checked = True Then ecrire(ComboBox1.Text, x_envoyeur, y_envoyeur)
        If CheckBox10.Checked = True Then ecrire(ComboBox2.Text, x_envoyeur, y_envoyeur + espy_env)
        If CheckBox10a.Checked = True Then ecrire(ComboBox2a.Text, x_envoyeur, y_envoyeur + 2 * espy_env)
        If CheckBox10b.Checked = True Then ecrire(ComboBox2b.Text, x_envoyeur, y_envoyeur + 3 * espy_env)

        Dim x_dest, y_dest, esp As Single
        x_dest = CSng(Val(GetSetting("AppNames", "genenv", "dg1", "100")))
        y_dest = CSng(Val(GetSetting("AppNames", "genenv", "dh1", "50")))
        esp = CSng((Val(GetSetting("AppNames", "genenv", "desp", "9"))))
        ' As on the landscape envelope, the recipient lines close up over the unticked ones.
        Dim comptdest As Integer = 0
        Dim destinataire = Sub(coche As CheckBox, ligne As ComboBox)
                               If coche.Checked = True Then
                                   ecrire(ligne.Text, x_dest, y_dest + comptdest * esp)
                                   comptdest = comptdest + 1
                               End If
                           End Sub
        destinataire(CheckBox11, ComboDest1)
        destinataire(CheckBox12, ComboDest2)
        destinataire(CheckBox13, ComboDest3)
        destinataire(CheckBox14, ComboDest4)
        destinataire(CheckBox15, ComboDest5)

        If CheckBox8.Checked = True Then
            Dim bm As System.Drawing.Bitmap = PictureBox5.Image
            Dim echelle As Single = CSng(GetSetting("AppNames", "genenv", "loech", "1"))
            Dim hauteur_image As Single = 60 * echelle
            Dim largeur_image As Single = hauteur_image * (bm.Width / bm.Height)
            Dim p As PointF = tourner(CSng(Val(GetSetting("AppNames", "genenv", "log", "6"))), CSng(Val(GetSetting("AppNames", "genenv", "loh", "6"))))
            Dessiner(e.Graphics, p, True, Sub() e.Graphics.DrawImage(bm, 0, 0, largeur_image, hauteur_image))
        End If
        e.HasMorePages = False
    End Sub

#End Region

#Region "Aperçus mini"

    ''' <summary>
    ''' The back of the cheque, in the orientation that Lancer_Apercu_Dos picks, into the mini
    ''' preview.
    ''' </summary>
    Public Sub Lancer_Apercu_mini()
        If GetSetting("AppNames", "ReglDos", "impVERT", "") = "0" Then
            Montrer_Apercu(PrintPreviewControl1, PrintDocumentDosDeChequePaysage)
        Else
            Montrer_Apercu(PrintPreviewControl1, PrintDocumentDosdeChequePortrait)
        End If
    End Sub

    Public Sub Lancer_Apercu_enveloppe_mini()
        Montrer_Apercu(PrintPreviewControl2, Format_Enveloppe())
    End Sub

    ''' <summary>Mono's preview control keeps its preview controller here (Windows has none).</summary>
    Private Shared ReadOnly APERCU_DU_CONTROLE As Reflection.FieldInfo = GetType(PrintPreviewControl).GetField("controller", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ''' <summary>
    ''' Hands document to a preview control, which draws it at once. Under Mono the control prints
    ''' the preview through a PrintControllerWithStatusDialog: it reuses one left on the document by
    ''' another preview (and then draws that preview's disposed pages), and its "Printing" window
    ''' takes the keyboard focus from the field being typed in. The document gets one of its own
    ''' that prints straight into this control, with no window (Windows sets its own).
    ''' </summary>
    Private Sub Montrer_Apercu(ByVal controle As PrintPreviewControl, ByVal document As PrintDocument)
        If APERCU_DU_CONTROLE IsNot Nothing Then document.PrintController = New ApercuSansFenetre(APERCU_DU_CONTROLE.GetValue(controle))
        controle.Document = document
        controle.InvalidatePreview()
        controle.Update()
    End Sub

    ''' <summary>
    ''' The preview's controller behind the type that Mono's preview control looks for, with no
    ''' "Printing" window.
    ''' </summary>
    Private Class ApercuSansFenetre
        Inherits PrintControllerWithStatusDialog
        Private ReadOnly apercu As PrintController

        Public Sub New(ByVal apercu As PrintController)
            MyBase.New(apercu)
            Me.apercu = apercu
        End Sub

        Public Overrides Sub OnStartPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
            apercu.OnStartPrint(document, e)
        End Sub

        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            Return apercu.OnStartPage(document, e)
        End Function

        Public Overrides Sub OnEndPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs)
            apercu.OnEndPage(document, e)
        End Sub

        Public Overrides Sub OnEndPrint(ByVal document As PrintDocument, ByVal e As PrintEventArgs)
            apercu.OnEndPrint(document, e)
        End Sub
    End Class

#End Region
End Class
