Imports System.IO
Imports System.Text

''' <summary>
''' Mass printing: a grid of cheques (amount, payee, place, date) read from and saved to a batch
''' file of the user's LotsDeCheques folder, one cheque a line, the four fields separated by ";".
''' Each row prints through Form1's own cheque printing.
''' </summary>
Public Class Impression_masse

    ''' <summary>The user's batches folder, the one Form1_Load fills at the first start.</summary>
    Private Function DossierLots() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Cheque-Express\LotsDeCheques"
    End Function

    ''' <summary>Replaces the grid's rows by the cheques of the batch file. Blank lines are skipped.</summary>
    Public Sub ChargerLot(ByVal chemin As String)
        DataGridView1.Rows.Clear()
        For Each ligne As String In File.ReadAllLines(chemin, Encoding.UTF8)
            If Trim(ligne) <> "" Then
                ' A line with fewer than four fields leaves the last cells empty.
                Dim champs() As String = (ligne & ";;;").Split(";"c)
                DataGridView1.Rows.Add(champs(0), champs(1), champs(2), champs(3))
            End If
        Next
    End Sub

    ''' <summary>Writes the grid's rows to the batch file, one cheque a line.</summary>
    Public Sub EnregistrerLot(ByVal chemin As String)
        DataGridView1.EndEdit()
        Dim lignes As New List(Of String)
        For Each rangee As DataGridViewRow In DataGridView1.Rows
            If Not rangee.IsNewRow Then
                lignes.Add(CStr(rangee.Cells(0).Value) & ";" & CStr(rangee.Cells(1).Value) & ";" & CStr(rangee.Cells(2).Value) & ";" & CStr(rangee.Cells(3).Value))
            End If
        Next
        File.WriteAllLines(chemin, lignes, Encoding.UTF8)
    End Sub

    Private Sub Ouvrir_Click(sender As Object, e As EventArgs) Handles Ouvrir.Click
        OpenFileDialog1.InitialDirectory = DossierLots()
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ChargerLot(OpenFileDialog1.FileName)
            Catch ex As Exception
                MsgBox("Impossible d'ouvrir le lot : " & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    Private Sub Enregistrer_Click(sender As Object, e As EventArgs) Handles Enregistrer.Click
        SaveFileDialog1.InitialDirectory = DossierLots()
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                EnregistrerLot(SaveFileDialog1.FileName)
            Catch ex As Exception
                MsgBox("Impossible d'enregistrer le lot : " & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Prints every row as a cheque: the row's fields go to Form1's cheque tab (the amount in
    ''' words follows TextChiffre) and Form1.Imprimer_Cheque prints and records it. A row whose
    ''' amount is empty or not a number refuses the whole batch before anything prints; a refused
    ''' cheque (licence) stops the batch.
    ''' </summary>
    Private Sub Imprimer_Click(sender As Object, e As EventArgs) Handles Imprimer.Click
        DataGridView1.EndEdit()
        Dim rangees = DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
        For Each rangee In rangees
            ' A point is taken as a comma, as TextChiffre's keyboard does.
            If Not IsNumeric(Replace(CStr(rangee.Cells(0).Value), ".", ",")) Then
                MessageBox.Show("Le montant de la ligne " & (rangee.Index + 1) & " est vide ou incorrect : aucun chèque n'a été imprimé.", Form1.NOMPROGRAMME, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Next
        For Each rangee In rangees
            Form1.TextChiffre.Text = Replace(Trim(CStr(rangee.Cells(0).Value)), ".", ",")
            Form1.ComboOrdre.Text = CStr(rangee.Cells(1).Value)
            Form1.ComboLieu.Text = CStr(rangee.Cells(2).Value)
            Form1.TextDate.Text = CStr(rangee.Cells(3).Value)
            If Not Form1.Imprimer_Cheque() Then Exit For
        Next
    End Sub

    Private Sub Fermer_Click(sender As Object, e As EventArgs) Handles Fermer.Click
        Me.Close()
    End Sub
End Class
