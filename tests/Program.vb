' Opens Form1 on a fresh SQLite database made from the shipped schema, seeded by each test,
' and presses Ejecutar as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program
    Const Catalogue As String =
        "INSERT INTO tEmpresa VALUES ('Cambios del Centro SA de CV', 'CCE990101AB1');" &
        "INSERT INTO tGrupos VALUES ('G01', '01'), ('G02', '02'), ('G05', '05'), ('1021', '06');" &
        "INSERT INTO tDivisas VALUES (1, 'USD', 'G01', 0), (2, 'USD', 'G02', 0), (3, 'EUR', 'G01', 0), (4, 'EUR', 'G02', 0), (5, 'CAD', '1021', 1), (6, 'GBP', 'G05', 1);" &
        "INSERT INTO tSector VALUES ('2000', 'Comercio', '8123010'), ('3000', 'Industria', '1321017'), ('1000', 'Casa', '0000000');" &
        "INSERT INTO tCliente VALUES ('A', 'Ana Lopez', 0, 1, 0, '2000'), ('B', 'BANAMEX', 1, 0, 0, '3000'), ('T', 'Fideicomiso Norte', 1, 0, 1, '3000'), ('C', 'Casa', 1, 0, 0, '1000'), ('10000000', 'Publico en general', 0, 0, 0, '2000');"

    ''' <summary>Makes the database with the catalogue and the given operations, points the
    ''' connection setting at it and opens Form1 (not yet run).</summary>
    Function Open(operations As String) As Form1
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "priroLor.sql")) & Catalogue & operations
                command.ExecuteNonQuery()
            End Using
        End Using
        CuestionarioCNBV_2023.My.MySettings.Default("priroLorConnectionString") = "Data Source=" & path
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Sets the range and presses Ejecutar.</summary>
    Sub Run(form As Form1, ini As Date, fin As Date)
        form.GetIni.Value = ini
        form.GetFin.Value = fin
        form.Button1.PerformClick()
    End Sub

    Function Run(operations As String) As Form1
        Dim form As Form1 = Open(operations)
        Run(form, New Date(2025, 1, 1), New Date(2025, 12, 31))
        Return form
    End Function

    ''' <summary>Operations: (Folio, Fecha, Tipo, NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Cancelado), in tProces.</summary>
    Function Proces(ParamArray rows As String()) As String
        Return Insert("tProces", rows)
    End Function

    Function Movtos(ParamArray rows As String()) As String
        Return Insert("tMovtos", rows)
    End Function

    Private Function Insert(table As String, rows As String()) As String
        Return String.Concat(rows.Select(Function(r)
                                             Dim v As String() = r.Split(","c)
                                             Return String.Format("INSERT INTO {0} VALUES ({1}, '{2}', '10:00:00', '{3}', {4}, {5}, {6}, {5} * {6}, '{7}', {8});",
                                                                  table, v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7))
                                         End Function))
    End Function

    ''' <summary>The rows of a table as "col1|col2..." for the columns named, sorted.</summary>
    Function Keys(table As DataTable, ParamArray columns As String()) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", columns.Select(Function(c) Convert.ToString(r(c), Globalization.CultureInfo.InvariantCulture)))).OrderBy(Function(s) s, StringComparer.Ordinal).ToArray()
    End Function

    Function Value(table As DataTable, column As String, Optional row As Integer = 0) As Double
        Return Convert.ToDouble(table.Rows(row)(column))
    End Function
End Module
