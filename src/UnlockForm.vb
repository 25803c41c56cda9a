Option Strict Off
Option Explicit On
Imports System.Windows.Forms
''' <summary>
''' Unlock dialog: shows a serial number derived from a stored setting, checks the typed activation
''' code against it, and on success writes a license file and switches Form1 to its full-version
''' state.
''' </summary>
Friend Class UnlockForm
    Inherits System.Windows.Forms.Form
    Private Declare Function GetWindowsDirectory% _
               Lib "kernel32" _
               Alias "GetWindowsDirectoryA" _
               (ByVal lpBuffer$, ByVal nSize%)

    Private Sub Label2_Click()

    End Sub

    Private Sub Text1_Change()

    End Sub

    Private Sub Command4_Click()

    End Sub

    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click

        ' Closing raises FormClosed, which copies both boxes into Form1.
        Me.Close()
    End Sub

    Private Sub UnlockForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub UnlockForm_BackgroundImageChanged(sender As System.Object, e As System.EventArgs) Handles Me.BackgroundImageChanged

    End Sub

    Private Sub UnlockForm_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
      
        ' FormClosed runs on every close path, including both outcomes of Command1, so Form1
        ' receives the box contents whether or not the code was accepted.
        Form1.AC = SerialNumberBox.Text
        Form1.AR = ActivationCodeBox.Text


    End Sub

    Private Sub UnlockForm_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub UnlockForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Value As Double
        Dim r As Double

        ' Reads the FLC setting, defaulting to "0" when it is absent; under Option Strict Off the
        ' string is converted to Double, so non-numeric stored text would throw here.
        Value = GetSetting("ListView", "Process", "FLC", "0")

        ' Cos gives -1..1, so the scaled, truncated absolute value lies in 0..10^9 and the serial
        ' ranges from the constant up to constant+10^9; with FLC 0, cos 0 = 1 gives 5138003975.
        r = Math.Abs(Int(Math.Cos(Value) * 10 ^ 9)) + 4138003975

        SerialNumberBox.Text = r & "D"

    End Sub
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim t1 As Double


        Dim fich As String
        Dim c1 As String
        Dim j As Integer
        Dim v2 As Double
        Dim longi As Double
        Dim code1 As String
        Dim nnnn As Double
        Dim cle, per, w2, tt As String
        Dim code As String
        c1 = vbCrLf
        v2 = Val(SerialNumberBox.Text)
        longi = Val(ActivationCodeBox.Text)
        ' The expected code is the serial times the combined fraction 1/4.9 - 1/7.3 + 1/10.8,
        ' truncated; Val yields 0 for non-numeric text.
        t1 = Int(v2 / 4.9 - (v2 / 7.3) + (v2 / 10.8))
        ' Exact Double equality, so the typed code must match the truncated value plus the offset
        ' exactly.
        If longi = t1 + 102985794 Then
            code = GetSetting("ListView", "Process", "FLC", "0")
            ' Each trig term is 0..10^6 after scaling, so record 4 depends only on FLC.
            nnnn = Math.Abs(Int(Math.Cos(code) * 10 ^ 6)) + Math.Abs(Int(Math.Sin(code) * 10 ^ 6)) + 28401586
            code1 = nnnn & ""

            Dim chaine As String
            chaine = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            Dim R1$ = chaine & "\System"
            fich = R1 & "\Assembly.ini"

            j = FreeFile()
            ' Random mode with 15-byte records; FileOpen creates the file but not the System
            ' folder, which must already exist.
            FileOpen(j, fich, OpenMode.Random, , , 15)
            w2 = Int(1000000.0 * Rnd() + 24878753)
            tt = Int(50000111.0 * Rnd() + 1005512453)

            cle = Int(1000000.0 * Rnd() + 245443)
            per = Int(7455000.0 * Rnd() + 2002453)
            ' Records 1, 2, 3 and 5 get fresh random values; only record 4 carries code1.
            FilePut(j, w2, 1)
            FilePut(j, tt, 2)
            FilePut(j, cle, 3)
            FilePut(j, code1, 4)
            FilePut(j, per, 5)

            FileClose(j)
            Form1.ComboBanque.Tag = 1
            Form1.Text = "Chèque Express - Version Complète"
            Form1.DévérToolStripMenuItem.Enabled = False
            Form1.STATUTLICENCE = 3
            MsgBox(" Chèque Express a été enregistré avec succés !" & c1 & " Vous disposez maintenant de la version complète. ", , "Félicitation ")

        Else

            Dim k1 As Integer
            ' Empty loop spins about five million times on the UI thread before the error message
            ' appears.
            For k1 = 0 To 5000000
            Next
            MsgBox(" Code non valide", , "Erreur")

        End If

        ' Both outcomes reset LANCEUNIQUE before closing.
        Form1.LANCEUNIQUE = 0
        Me.Close()

    End Sub

    Private Sub SerialNumberBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialNumberBox.TextChanged
  
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
      
    End Sub

    Private Sub Command4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Enter


    End Sub

    Private Sub UnlockForm_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' Clears the code box each time the form is shown, so a previous entry never carries over.
        Me.ActivationCodeBox.Text = ""
        Me.ActivationCodeBox.Focus()
    End Sub

    Private Sub ActivationCodeBox_LostFocus(sender As System.Object, e As System.EventArgs) Handles ActivationCodeBox.LostFocus
      
    End Sub

    Private Sub ActivationCodeBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles ActivationCodeBox.TextChanged

    End Sub

End Class
