''' <summary>
''' Tells how the full version is obtained (or that the evaluation period is over), shows the
''' serial number to quote when ordering, and leads to the order page or to UnlockForm.
''' </summary>
Public Class CommanderPro
    Inherits System.Windows.Forms.Form

    Private Sub CommanderPro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Form1.STATUTLICENCE = 2 Then
            Label1.Text = "La période d'évaluation est terminée."
        Else
            Label1.Text = "Obtenez la version complète de " & Form1.NOMPROGRAMME
        End If

        ' The same serial number as UnlockForm_Load shows: the one the user quotes when ordering.
        Dim Value As Double
        Value = GetSetting("ListView", "Process", "FLC", "0")
        SerialNumberBox.Text = Math.Abs(Int(Math.Cos(Value) * 10 ^ 9)) + 4138003975 & "D"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.LancerPageWeb("http://www.valtatro.example/commander")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.DévérToolStripMenuItem.PerformClick()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
