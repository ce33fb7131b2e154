' Stand-in for ODP.NET's Oracle.ManagedDataAccess.Client, over MariaDB through MySqlConnector.
Namespace Global.Oracle.ManagedDataAccess.Client

    Public Enum OracleDbType
        Varchar2
        NVarchar2
        [Decimal]
        [Date]
    End Enum

    Public Class OracleParameter
        Public Property OracleDbType As OracleDbType
        Public Property Value As Object

        ' The value as Oracle would bind it: an empty string is NULL, a Decimal takes only a number.
        Friend Function ToMySql() As MySqlParameter
            Dim v = Value
            If v Is Nothing OrElse TypeOf v Is String AndAlso CStr(v) = "" Then
                v = DBNull.Value
            ElseIf Not TypeOf v Is DBNull Then
                Select Case OracleDbType
                    Case OracleDbType.Decimal : v = Convert.ToDecimal(v)
                    Case OracleDbType.Date : v = Convert.ToDateTime(v)
                    Case Else : v = Convert.ToString(v)
                End Select
            End If
            Return New MySqlParameter With {.Value = v}
        End Function
    End Class

    ' "Data Source=XE;..." names an alias: the connection string of that name in the program's config.
    ' A server session is taken from the pool only while a command runs, so connections the code
    ' leaves open hold none.
    Public Class OracleConnection
        Friend ReadOnly Inner As MySqlConnection

        Public Sub New(connectionString As String)
            Dim b As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Inner = New MySqlConnection(Configuration.ConfigurationManager.ConnectionStrings(CStr(b("Data Source"))).ConnectionString)
        End Sub

        Public Sub Open()
            Inner.Open()
            Inner.Close()
        End Sub

        Public Sub Close()
        End Sub

        Public Sub Dispose()
        End Sub
    End Class

    Public Class OracleCommand
        Public Property Connection As OracleConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New List(Of OracleParameter)
        ' The column each placeholder is compared with ("column = :name"), in order; Nothing for the others.
        Private ReadOnly comparedColumns As New List(Of String)

        ' Each :name outside quotes becomes ? and takes the next parameter in order (binding by position).
        Friend Function ToMySql() As MySqlCommand
            Dim sql As New Text.StringBuilder, quote As Char = Nothing, i = 0
            comparedColumns.Clear()
            While i < CommandText.Length
                Dim c = CommandText(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    quote = c
                ElseIf c = ":"c AndAlso i + 1 < CommandText.Length AndAlso (Char.IsLetterOrDigit(CommandText(i + 1)) OrElse CommandText(i + 1) = "_"c) Then
                    i += 1
                    While i < CommandText.Length AndAlso (Char.IsLetterOrDigit(CommandText(i)) OrElse CommandText(i) = "_"c)
                        i += 1
                    End While
                    Dim compared = Text.RegularExpressions.Regex.Match(sql.ToString(), "(\w+)\s*=\s*$")
                    comparedColumns.Add(If(compared.Success, compared.Groups(1).Value, Nothing))
                    sql.Append("?"c)
                    Continue While
                End If
                sql.Append(c)
                i += 1
            End While
            Dim cmd As New MySqlCommand(sql.ToString(), Connection.Inner)
            For Each p In Parameters
                cmd.Parameters.Add(p.ToMySql())
            Next
            Return cmd
        End Function

        ' Reads the whole result at once, so that several readers can stay open on one connection;
        ' also runs UPDATE, INSERT and DELETE (each commits at once).
        Public Function ExecuteReader() As OracleDataReader
            Dim result As New OracleDataReader
            Connection.Inner.Open()
            Try
                Dim cmd = ToMySql()
                CheckNumbers()
                Using r = cmd.ExecuteReader()
                    For i = 0 To r.FieldCount - 1
                        result.Names.Add(OracleName(r.GetName(i), CommandText))
                    Next
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        r.GetValues(row)
                        result.Rows.Add(row)
                    End While
                End Using
            Finally
                Connection.Inner.Close()
            End Try
            Return result
        End Function

        ' Oracle turns text compared with a number column into a number and stops on text that is not
        ' one (ORA-01722), where MariaDB finds no row: the column's type is looked up in the schema.
        Private Sub CheckNumbers()
            For i = 0 To Math.Min(Parameters.Count, comparedColumns.Count) - 1
                Dim value = TryCast(Parameters(i).Value, String), number As Decimal
                If comparedColumns(i) Is Nothing OrElse value = "" OrElse Decimal.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then Continue For
                Using column As New MySqlCommand("select count(*) from information_schema.columns where table_schema = database() and column_name = ? and numeric_precision is not null", Connection.Inner)
                    column.Parameters.Add(New MySqlParameter With {.Value = comparedColumns(i)})
                    If CLng(column.ExecuteScalar()) > 0 Then Throw New InvalidOperationException("ORA-01722: invalid number")
                End Using
            Next
        End Sub

        ' Oracle names unquoted identifiers and expressions in upper case; a quoted alias keeps its case.
        Friend Shared Function OracleName(name As String, sql As String) As String
            Return If(sql.Contains("""" & name & """"), name, name.ToUpperInvariant())
        End Function
    End Class

    Public Class OracleDataReader
        Friend ReadOnly Names As New List(Of String)
        Friend ReadOnly Rows As New List(Of Object())
        Private position As Integer = -1

        Public Function Read() As Boolean
            position += 1
            Return position < Rows.Count
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Rows(position)(Names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property
    End Class

    Public Class OracleDataAdapter
        Friend ReadOnly Inner As MySqlDataAdapter
        Private ReadOnly sql As String

        Public Sub New(selectCommand As OracleCommand)
            Inner = New MySqlDataAdapter(selectCommand.ToMySql())
            sql = selectCommand.CommandText
        End Sub

        Public Function Fill(dataSet As DataSet) As Integer
            Fill = Inner.Fill(dataSet)
            For Each t As DataTable In dataSet.Tables
                For Each c As DataColumn In t.Columns
                    c.ColumnName = OracleCommand.OracleName(c.ColumnName, sql)
                Next
            Next
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function
    End Class

    ' Makes the adapter's Update write the changed rows back by the table's primary key.
    Public Class OracleCommandBuilder
        Private ReadOnly inner As MySqlCommandBuilder

        Public Sub New(adapter As OracleDataAdapter)
            inner = New MySqlCommandBuilder(adapter.Inner)
        End Sub
    End Class

End Namespace
