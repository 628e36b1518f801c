' One test for each thing the window does: it opens, Ejecutar fills the report for the range, closing ends it.
Public Class Form1Tests

    <Fact>
    Sub Opens_with_the_legend_hidden_and_the_year_2025()
        Dim form As Form1 = Open("")
        Assert.False(form.lblLeyenda.Visible)
        Assert.Equal(New Date(2025, 1, 1), form.GetIni.Value)
        Assert.Equal(New Date(2025, 12, 31), form.GetFin.Value)
        form.Dispose()
    End Sub

    <Fact>
    Sub Ejecutar_fills_the_report_for_the_range_and_a_second_range_replaces_it()
        Dim form As Form1 = Open(Proces("1,2025-03-10,C,1,1000,19.5,A,0", "2,2025-03-11,V,3,500,21,B,0") &
                                 Movtos("3,2025-04-01,C,1,200,19,B,0", "4,2026-02-01,V,1,300,19,A,0"))
        Run(form, New Date(2025, 1, 1), New Date(2025, 12, 31))
        ' Dollars as they are, the euros at their rate over 19.23; the amount in pesos as captured.
        Assert.Equal(1000 + 200 + 500 * 21 / 19.23, Value(form.priroLorDataSet.p55, "SumOP"), 6)
        Assert.Equal(19500 + 10500 + 3800, Value(form.priroLorDataSet.p55, "SumIC"), 6)
        Assert.Equal(3, Value(form.priroLorDataSet.p56, "SumOP"))
        Assert.Equal({"Cambios del Centro SA de CV"}, Keys(form.priroLorDataSet.RazonS, "RazonSocial"))
        Assert.Equal({"1", "2", "3"}, Keys(form.priroLorDataSet.p0, "Folio"))
        Assert.False(form.lblLeyenda.Visible)
        Assert.True(form.Button1.Enabled)
        Assert.Contains("p0 (3 rows)", form.ReportViewer1.Text)
        Assert.DoesNotContain("error", form.ReportViewer1.Text)

        Run(form, New Date(2026, 1, 1), New Date(2026, 12, 31))
        Assert.Equal({"4"}, Keys(form.priroLorDataSet.p0, "Folio"))
        Assert.Equal(300, Value(form.priroLorDataSet.p55, "SumOP"), 6)
        Assert.Contains("p0 (1 rows)", form.ReportViewer1.Text)
        Assert.DoesNotContain("p0 (3 rows)", form.ReportViewer1.Text)
        form.Dispose()

        ' A failing query still gives the button back and hides the wait message.
        form = Open("DROP TABLE tProces;")
        Assert.ThrowsAny(Of Exception)(Sub() Run(form, New Date(2025, 1, 1), New Date(2025, 12, 31)))
        Assert.True(form.Button1.Enabled)
        Assert.False(form.lblLeyenda.Visible)
        form.Dispose()
    End Sub

    <Fact>
    Sub Closing_the_window_ends_the_program()
        Dim closed As Boolean = False
        Dim window As New Threading.Thread(Sub()
                                               Dim form As Form1 = Open("")
                                               form.Close()
                                               closed = form.IsDisposed
                                           End Sub) With {.IsBackground = True}
        window.Start()
        ' Under Mono, Application.Exit raises Closing on the form again: unless the handler
        ' lets go of the event first, closing never returns.
        Assert.True(window.Join(60000) AndAlso closed)
    End Sub
End Class
