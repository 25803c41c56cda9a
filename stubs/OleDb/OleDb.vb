' Stand-in for the few System.Data.OleDb members the program calls, compiled in only where the OS
' is not Windows (Mono has no OLE DB provider). The file named by "Data Source" holds the tables as
' a DataSet written as XML with its schema. It runs only the statements the program sends:
' INSERT INTO table (columns) VALUES (?, …) with positional parameters, and SELECT columns FROM
' table. Any other statement throws.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' The database file named by "Data Source"; Open reads its tables, Close lets them go.
    ''' </summary>
    Friend Class OleDbConnection
        Public Property ConnectionString As String
        Friend Tables As DataSet

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The "Data Source" path; the stream calls go through MONO_IOMAP for backslashes.</summary>
        Friend ReadOnly Property Fichier As String
            Get
                Dim cs As New DbConnectionStringBuilder()
                cs.ConnectionString = ConnectionString
                Return CStr(cs("Data Source"))
            End Get
        End Property

        Public Sub Open()
            Tables = New DataSet()
            Using flux = File.OpenRead(Fichier)
                Tables.ReadXml(flux, XmlReadMode.ReadSchema)
            End Using
        End Sub

        Public Sub Close()
            Tables = Nothing
        End Sub

        ''' <summary>Writes every table back to the file, schema included.</summary>
        Friend Sub Enregistrer()
            Using flux = File.Create(Fichier)
                Tables.WriteXml(flux, XmlWriteMode.WriteSchema)
            End Using
        End Sub
    End Class

    Friend Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Friend Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Friend Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType = CommandType.Text
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Private Function Table(ByVal nom As String) As DataTable
            If Connection Is Nothing OrElse Connection.Tables Is Nothing Then
                Throw New InvalidOperationException("La connexion n'est pas ouverte.")
            End If
            If Not Connection.Tables.Tables.Contains(nom) Then
                Throw New InvalidOperationException("Table introuvable : " & nom)
            End If
            Return Connection.Tables.Tables(nom)
        End Function

        Private Shared Function Noms(ByVal liste As String) As String()
            Return liste.Split(","c).Select(Function(n) n.Trim()).ToArray()
        End Function

        ''' <summary>INSERT INTO t (c1, …) VALUES (?, …): the parameters fill the columns in order.</summary>
        Public Function ExecuteNonQuery() As Integer
            Dim m = Regex.Match(CommandText, "^\s*INSERT\s+INTO\s+(\w+)\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)\s*;?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success OrElse Noms(m.Groups(3).Value).Any(Function(v) v <> "?") Then
                Throw New NotSupportedException("Instruction non prise en charge : " & CommandText)
            End If
            Dim colonnes = Noms(m.Groups(2).Value)
            If colonnes.Length <> Noms(m.Groups(3).Value).Length OrElse colonnes.Length <> Parameters.Count Then
                Throw New ArgumentException("Le nombre de paramètres ne correspond pas aux colonnes : " & CommandText)
            End If
            Dim t = Table(m.Groups(1).Value)
            Dim ligne = t.NewRow()
            For i = 0 To colonnes.Length - 1
                ligne(colonnes(i)) = If(Parameters(i).Value, DBNull.Value)
            Next
            t.Rows.Add(ligne)
            Connection.Enregistrer()
            Return 1
        End Function

        ''' <summary>SELECT c1, … FROM t (or SELECT *): a copy of those columns of every row.</summary>
        Friend Function Selectionner() As DataTable
            Dim m = Regex.Match(CommandText, "^\s*SELECT\s+(.+?)\s+FROM\s+(\w+)\s*;?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then
                Throw New NotSupportedException("Instruction non prise en charge : " & CommandText)
            End If
            Dim t = Table(m.Groups(2).Value)
            If m.Groups(1).Value.Trim() = "*" Then Return t.Copy()
            Return t.DefaultView.ToTable(t.TableName, False, Noms(m.Groups(1).Value))
        End Function
    End Class

    Friend Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        ''' <summary>Adds the selected rows (and any missing columns) to the table; the connection must be open.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim resultat = SelectCommand.Selectionner()
            dataTable.Load(resultat.CreateDataReader())
            Return resultat.Rows.Count
        End Function
    End Class

End Namespace
