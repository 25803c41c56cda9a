Imports System.Data.OleDb

''' <summary>
''' Lists the printed cheques of the Historique table (amount, date, payee, bank) read through
''' Form1.CNXSTRING.
''' </summary>
Public Class historique
    Private Sub historique_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Connect As New OleDbConnection(Form1.CNXSTRING)
        Dim table As New DataTable
        Connect.Open()
        Dim adaptateur As New OleDbDataAdapter("SELECT Montant, DateC, Destinataire, Compte FROM Historique", Connect)
        adaptateur.Fill(table)
        Connect.Close()
        DataGridView1.DataSource = table
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
