' Stand-in for System.Data.OleDb, which is not implemented under Mono (and there is no Access
' engine on Linux). It runs the table adapters' SQL on SQLite through Mono.Data.Sqlite and has
' only the members the table adapters use. Being compiled into the program, these types are
' bound ahead of the framework's types of the same full name.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        DBDate = 133
    End Enum

    Public Class OleDbTransaction
    End Class

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    Public Class OleDbParameter
        Public Property OleDbType As OleDbType
        Public Property Value As Object

        ''' <summary>
        ''' The constructor keeps only the type and the value; the name, size, direction, precision,
        ''' scale, source column, row version and null mapping are dropped, whereas the library's
        ''' OleDbParameter stores each of them.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal oleDbType As OleDbType, ByVal size As Integer, ByVal direction As Global.System.Data.ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As Global.System.Data.DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.OleDbType = oleDbType
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As Global.System.Data.CommandType = Global.System.Data.CommandType.Text
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New Global.System.Collections.Generic.List(Of OleDbParameter)
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Global.System.Data.Common.DataTableMappingCollection()

        Shared Sub New()
            Global.Mono.Data.Sqlite.SqliteFunction.RegisterFunction(GetType(DatePartFunction))
        End Sub

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim command As OleDbCommand = Me.SelectCommand
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
            ' Only the Data Source key of the connection string reaches SQLite, and any other key
            ' is dropped, whereas the library's connection reads the whole string.
            builder.ConnectionString = command.Connection.ConnectionString
            Dim sqliteBuilder As New Global.System.Data.Common.DbConnectionStringBuilder()
            sqliteBuilder("Data Source") = CStr(builder("Data Source"))
            Dim mapping As Global.System.Data.Common.DataTableMapping = Nothing
            If Me.TableMappings.Contains("Table") Then mapping = Me.TableMappings("Table")
            Dim count As Integer = 0
            Using connection As New Global.Mono.Data.Sqlite.SqliteConnection(sqliteBuilder.ConnectionString)
                connection.Open()
                Using sqliteCommand As Global.Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
                    ' The command's CommandType and Transaction are never read, so every command
                    ' runs as plain text outside any transaction, unlike in the library's adapter.
                    sqliteCommand.CommandText = command.CommandText
                    For Each parameter As OleDbParameter In command.Parameters
                        Dim value As Object = parameter.Value
                        If parameter.OleDbType = OleDbType.DBDate AndAlso value IsNot Nothing AndAlso Not Global.System.Convert.IsDBNull(value) Then
                            value = CDate(value).ToString("yyyy-MM-dd", Global.System.Globalization.CultureInfo.InvariantCulture)
                        End If
                        If value Is Nothing Then value = Global.System.DBNull.Value
                        sqliteCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
                    Next
                    Using reader As Global.Mono.Data.Sqlite.SqliteDataReader = sqliteCommand.ExecuteReader()
                        Dim columns(reader.FieldCount - 1) As Global.System.Data.DataColumn
                        For i As Integer = 0 To reader.FieldCount - 1
                            Dim name As String = reader.GetName(i)
                            If mapping IsNot Nothing AndAlso mapping.ColumnMappings.Contains(name) Then
                                name = mapping.ColumnMappings(name).DataSetColumn
                            End If
                            columns(i) = dataTable.Columns(name)
                            If columns(i) Is Nothing Then
                                columns(i) = dataTable.Columns.Add(name, reader.GetFieldType(i))
                            End If
                        Next
                        dataTable.BeginLoadData()
                        Try
                            While reader.Read()
                                Dim values(dataTable.Columns.Count - 1) As Object
                                For i As Integer = 0 To reader.FieldCount - 1
                                    values(columns(i).Ordinal) = ConvertValue(reader.GetValue(i), columns(i).DataType)
                                Next
                                dataTable.LoadDataRow(values, True)
                                count += 1
                            End While
                        Finally
                            dataTable.EndLoadData()
                        End Try
                    End Using
                End Using
            End Using
            Return count
        End Function

        Private Shared Function ConvertValue(ByVal value As Object, ByVal type As Global.System.Type) As Object
            If value Is Nothing OrElse Global.System.Convert.IsDBNull(value) Then Return Global.System.DBNull.Value
            If type Is GetType(Object) OrElse type.IsInstanceOfType(value) Then Return value
            Return Global.System.Convert.ChangeType(value, type, Global.System.Globalization.CultureInfo.InvariantCulture)
        End Function

        ' Access's DatePart(interval, date) for the interval that the queries use: "m", the month.
        <Global.Mono.Data.Sqlite.SqliteFunction(Name:="DatePart", Arguments:=2, FuncType:=Global.Mono.Data.Sqlite.FunctionType.Scalar)>
        Private Class DatePartFunction
            Inherits Global.Mono.Data.Sqlite.SqliteFunction

            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If Global.System.Convert.IsDBNull(args(1)) OrElse args(1) Is Nothing Then Return Global.System.DBNull.Value
                Dim d As Global.System.DateTime
                If TypeOf args(1) Is Global.System.DateTime Then
                    d = CDate(args(1))
                Else
                    d = Global.System.DateTime.ParseExact(CStr(args(1)), New String() {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"}, Global.System.Globalization.CultureInfo.InvariantCulture, Global.System.Globalization.DateTimeStyles.None)
                End If
                If CStr(args(0)) = "m" Then Return d.Month
                Throw New Global.System.ArgumentException("DatePart: unsupported interval " & CStr(args(0)))
            End Function
        End Class
    End Class

End Namespace
