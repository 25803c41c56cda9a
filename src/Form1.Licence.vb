Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Second check of the licence before a print or a preview, from the same data Form1_Load
    ''' checks. The full version (STATUTLICENCE = 3) needs record 4 of Assembly.ini to still match
    ''' the number derived from FLC; the trial needs the two start counters (TFT / 138 in the
    ''' settings, record 6 of Assembly.ini / 27) to still agree and to stay at ten or below. Where
    ''' they don't, a message names the code n and the answer is False.
    ''' </summary>
    Public Function secondniveau(ByVal n As Integer) As Boolean
        Dim fichierLicence As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\System\Assembly.ini"
        Dim numLicence As String = ""
        Dim compteurFichier As String = ""
        Dim k As Short = FreeFile()
        FileOpen(k, fichierLicence, OpenMode.Random, , , 15)
        If Not EOF(k) Then
            FileGet(k, numLicence, 4)
            FileGet(k, compteurFichier, 6)
        End If
        FileClose(k)

        Dim valide As Boolean
        If STATUTLICENCE = 3 Then
            Dim flc As Double = Val(GetSetting("ListView", "Process", "FLC", "0"))
            valide = (Val(numLicence) = Math.Abs(Int(Math.Cos(flc) * 1000000)) + Math.Abs(Int(Math.Sin(flc) * 1000000)) + 28401586)
        Else
            Dim demarragesRegistre As Double = Val(GetSetting("ListView", "Process", "TFT", "0")) / 138
            Dim demarragesFichier As Double = Val(compteurFichier) / Q2
            valide = (demarragesRegistre = demarragesFichier And demarragesFichier <= 10)
        End If

        If Not valide Then
            MessageBox.Show("Erreur de licence (code " & n & ")", NOMPROGRAMME, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Return valide
    End Function

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If STATUTLICENCE = 2 Then
            CommanderPro.ShowDialog()
        End If
    End Sub

    Private Sub DévérToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DévérToolStripMenuItem.Click
        ' UnlockForm sets LANCEUNIQUE back to 0.
        LANCEUNIQUE = 1
        UnlockForm.ShowDialog()
    End Sub

    Private Sub VersionComplèteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionComplèteToolStripMenuItem.Click, CommanderToolStripMenuItem.Click, PictureBox20.Click
        CommanderPro.ShowDialog()
    End Sub
End Class
