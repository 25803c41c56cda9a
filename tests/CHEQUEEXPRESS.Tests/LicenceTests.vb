Imports System.Reflection
Imports CHEQUE_EXPRESS

''' <summary>
''' The trial as a user meets it: prints and previews within the ten starts, CommanderPro once it
''' is over, and the second check and UnlockForm refusing what doesn't fit.
''' </summary>
Public Class LicenceTests

    ''' <summary>Every 200 ms, runs the action on each open window (modal ones included).</summary>
    Private Function Surveiller(action As Action(Of Form)) As Timer
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each fenetre In Application.OpenForms.Cast(Of Form).ToList()
                                   If fenetre.Visible Then action(fenetre)
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>The title and the texts a window holds (a message box keeps its text in a field).</summary>
    Private Function TexteDe(fenetre As Form) As String
        Dim champs = fenetre.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Where(Function(c) c.FieldType Is GetType(String))
        Return fenetre.Text & "|" & String.Join("|", champs.Select(Function(c) CStr(c.GetValue(fenetre))))
    End Function

    <Fact>
    Public Sub EssaiEnCours_ApercuPossible_CompteursEnDesaccord_Refuse()
        NouvelUtilisateur()
        Dim f = Demarrer()
        f.TabControl1.SelectedTab = f.TabPage2
        Dim vus As New List(Of String)
        Using t = Surveiller(Sub(fenetre)
                                 If fenetre Is f Then Return
                                 vus.Add(If(TypeOf fenetre Is PrintPreviewDialog, "aperçu", TexteDe(fenetre)))
                                 fenetre.Close()
                             End Sub)
            f.Button9.PerformClick()
            Assert.Equal({"aperçu"}, vus)

            ' The settings counter now says 3 starts, the licence file still 1.
            SaveSetting("ListView", "Process", "TFT", "414")
            vus.Clear()
            f.Button9.PerformClick()
            Assert.False(f.secondniveau(14))
        End Using
        Assert.Equal(2, vus.Count)
        Assert.All(vus, Sub(m) Assert.Contains("code 14", m))
        FermerTout()
    End Sub

    <Fact>
    Public Sub ApresDixDemarrages_EssaiExpire_ImpressionOuvreCommanderPro()
        NouvelUtilisateur()
        For i = 1 To 9
            Demarrer()
            FermerTout()
        Next
        Assert.Equal("Chèque Express - Version d'évaluation - 1 essai restant", Demarrer().Text)
        FermerTout()

        Dim commandes As New List(Of String)
        Using t = Surveiller(Sub(fenetre)
                                 If TypeOf fenetre Is CommanderPro Then
                                     commandes.Add(CType(fenetre, CommanderPro).Label1.Text)
                                     fenetre.Close()
                                 End If
                             End Sub)
            Dim f = Demarrer()
            Application.DoEvents()
            Assert.Equal("Chèque Express -  période d'essai expirée", f.Text)
            Assert.Equal(2S, f.STATUTLICENCE)
            Assert.Equal({"La période d'évaluation est terminée."}, commandes)

            f.TabControl1.SelectedTab = f.TabPage2
            Dim imprime = False
            ' The mini preview of the back draws the same documents, through a preview controller.
            Dim impression As Printing.PrintEventHandler = Sub(s, e) imprime = imprime OrElse TypeOf CType(s, Printing.PrintDocument).PrintController Is Printing.StandardPrintController
            AddHandler f.PrintDocumentDosdeChequePortrait.BeginPrint, impression
            AddHandler f.PrintDocumentDosDeChequePaysage.BeginPrint, impression
            f.Button10.PerformClick()
            Assert.Equal(2, commandes.Count)
            Assert.False(imprime)
        End Using
        FermerTout()
    End Sub

    <Fact>
    Public Sub Deverrouillage_CodeInvente_ResteEnEssai()
        NouvelUtilisateur()
        Dim f = Demarrer()
        Dim titre = f.Text
        Dim saisi = False
        Dim messages As New List(Of String)
        Using t = Surveiller(Sub(fenetre)
                                 If TypeOf fenetre Is UnlockForm Then
                                     If saisi Then Return
                                     saisi = True
                                     Dim u = CType(fenetre, UnlockForm)
                                     u.ActivationCodeBox.Text = "123456789"
                                     ' After this tick: a tick does not run again while it waits in a message box.
                                     u.BeginInvoke(New Action(AddressOf u.Command1.PerformClick))
                                 ElseIf fenetre IsNot f Then
                                     messages.Add(TexteDe(fenetre))
                                     fenetre.Close()
                                 End If
                             End Sub)
            f.DévérToolStripMenuItem.PerformClick()
        End Using
        Assert.True(saisi)
        Assert.Single(messages)
        Assert.Contains("Code non valide", messages(0))
        Assert.Equal(1S, f.STATUTLICENCE)
        Assert.Equal(titre, f.Text)
        Assert.Equal(0, f.LANCEUNIQUE)
        FermerTout()
    End Sub
End Class
