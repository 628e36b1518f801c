' One test for each group of adapters: catalogue answers, operation lists, summaries, client answers and alternate views.
Public Class AdapterGroupTests

    <Fact>
    Sub Catalogue_answers_do_not_depend_on_the_range()
        ' With no operations seeded, each of these four tables comes from the catalogue rows
        ' alone.
        Dim form As Form1 = Run("")
        Assert.Equal({"Cambios del Centro SA de CV|CCE990101AB1"}, Keys(form.priroLorDataSet.RazonS1, "RazonSocial", "RFC"))
        ' Of the five catalogue clients, two (A and 10000000) have 0 as their third value and
        ' three have 1, so the expected 0|1 means one of the two is not counted; the sector counts
        ' below fit the same client, 10000000, being left out.
        Assert.Equal({"0|1", "1|3"}, Keys(form.priroLorDataSet.p170, "PersonaMoral", "NumClientes"))
        ' The counts follow from tDivisas and tGrupos: group 01 holds currencies 1 and 3, group 02
        ' holds 2 and 4, group 05 holds 6, and group 06 holds 5.
        Assert.Equal({"01|2", "02|2", "05|1", "06|1"}, Keys(form.priroLorDataSet.p190, "InstMonet", "NumDivisas"))
        Assert.Equal({"Casa|1", "Comercio|1", "Industria|2"}, Keys(form.priroLorDataSet.p195, "Sector", "NumClientes"))
        form.Dispose()
    End Sub

    <Fact>
    Sub Operation_lists_pick_their_operations()
        ' The last value of each row is Cancelado, and folio 9 is seeded twice, as two rows of one
        ' operation.
        Dim form As Form1 = Run(Proces("1,2025-08-01,C,1,100,19,A,0", "2,2025-08-01,C,2,100,19,A,0", "3,2025-08-02,C,1,100,19,B,0",
                                       "4,2025-08-03,V,1,100,19,B,1", "5,2025-08-04,C,1,100,19,10000000,0",
                                       "9,2025-08-05,C,1,6000,19.23,B,0", "9,2025-08-05,C,1,6000,19.23,B,0",
                                       "10,2025-08-05,C,1,9000,19.23,T,0", "11,2025-08-06,C,3,10,21,T,0"))
        Assert.Equal({"A|1"}, Keys(form.priroLorDataSet.p66, "ClaveCliente", "NumeroDivisa"))
        ' 1900 is the captured amount of a 100-dollar row at 19, which Program's Insert stores as
        ' Cantidad times Cotizacion.
        Assert.Equal({"A|1900"}, Keys(form.priroLorDataSet.p127, "ClaveCliente", "ImporteCaptura"))
        Assert.Equal({"EUR|T"}, Keys(form.priroLorDataSet.p139, "Divisa", "ClaveCliente"))
        ' Folio 4 is the only sale and the only cancelled row.
        Assert.Equal({"4|B"}, Keys(form.priroLorDataSet.p151, "Folio", "ClaveCliente"))
        ' Folio 5 is the only operation of client 10000000.
        Assert.Equal({"5"}, Keys(form.priroLorDataSet.p214, "Folio"))
        ' An operation (folio) of 10,000 dollars or more, however many rows it has.
        Assert.Equal({"9|B"}, Keys(form.priroLorDataSet.p116, "Folio", "ClaveCliente"))
        ' 6000 + 6000 from the two folio-9 rows; folio 10 has 9000 on its own and stays out.
        Assert.Equal(12000, Value(form.priroLorDataSet.p116, "Cantidad2"), 6)
        form.Dispose()
    End Sub

    <Fact>
    Sub Summaries_count_and_add_the_operations_by_their_group()
        Dim form As Form1 = Run(Proces("1,2025-01-15,C,1,100,19,A,0", "2,2025-02-15,V,3,10,21,B,0") & Movtos("3,2025-02-16,C,1,50,19,T,0", "4,2025-02-16,C,1,70,19,A,0"))
        ' USD adds 100, 50 and 70 from both tables, and the one euro sale adds its 10.
        Assert.Equal({"EUR|1|10", "USD|3|220"}, Keys(form.priroLorDataSet.P91, "Divisa", "NumOp", "Cantidad"))
        Assert.Equal({"C|3", "V|1"}, Keys(form.priroLorDataSet.p94, "Tipo", "NumOp"))
        Assert.Equal({"1|1", "2|3"}, Keys(form.priroLorDataSet.p207, "mes", "NumOp"))
        ' A's two operations fall under PersonaMoral 0, and B's and T's under 1.
        Assert.Equal({"0|2", "1|2"}, Keys(form.priroLorDataSet.p106, "PersonaMoral", "NumOp"))
        ' Clients who operated, in either table, counted once.
        Assert.Equal(3, Value(form.priroLorDataSet.p54, "NumClientes"))
        form.Dispose()
    End Sub

    <Fact>
    Sub Client_answers_group_each_clients_operations()
        Dim form As Form1 = Run(Proces("1,2025-03-01,C,1,100,19.23,A,0", "2,2025-03-02,C,1,200,19.23,A,0", "3,2025-03-03,V,1,12000,19.23,B,0", "4,2025-03-03,V,1,50,19.23,10000000,0"))
        ' Folio 4, of client 10000000, appears in none of these three tables.
        Assert.Equal({"A|2|300", "B|1|12000"}, Keys(form.priroLorDataSet.p175, "ClaveCliente", "NumOp", "Cantidad2"))
        ' Of the listed clients only B, with one 12,000-dollar sale, appears; A's 300 in two
        ' purchases does not.
        Assert.Equal({"B"}, Keys(form.priroLorDataSet.p180, "ClaveCliente"))
        Assert.Equal({"B"}, Keys(form.priroLorDataSet.p185, "ClaveCliente"))
        form.Dispose()
    End Sub

    <Fact>
    Sub Alternate_views_group_their_question_by_month_day_or_client()
        Dim form As Form1 = Run(Proces("1,2025-01-10,C,1,100,19,A,0", "2,2025-01-11,V,1,100,19,A,0", "3,2025-02-10,C,1,100,19,B,0",
                                       "4,2025-02-11,C,1,100,19,10000000,0", "5,2025-02-11,C,1,100,19,10000000,0", "6,2025-03-01,C,1,100,19,C,0"))
        ' February's three purchases are folios 3, 4 and 5.
        Assert.Equal({"1|C|1", "1|V|1", "2|C|3", "3|C|1"}, Keys(form.priroLorDataSet.p94_1, "mes", "Tipo", "NumOp"))
        ' The two operations of client 10000000 are 100 at 19 each: 1900 + 1900.
        Assert.Equal({"2|3800"}, Keys(form.priroLorDataSet.p214d, "NumOp", "ImporteCaptura"))
        ' February counts one client, although both B and 10000000 operated in that month.
        Assert.Equal({"1|1", "2|1", "3|1"}, Keys(form.priroLorDataSet.p53_1, "mes", "NumClientes"))
        ' Client C's March purchase and the operations of client 10000000 give no rows.
        Assert.Equal({"1|2", "2|1"}, Keys(form.priroLorDataSet.p1301_1, "mes", "NumOp"))
        form.Dispose()
    End Sub
End Class
