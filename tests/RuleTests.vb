' The rules that the queries rest on, each checked through Ejecutar against values worked out by hand.
Public Class RuleTests

    <Fact>
    Sub Range_bounds_are_inclusive_and_cancelled_out_of_range_and_other_types_are_left_out()
        ' Folios 1 and 2 fall on the range's first and last days and folio 8 comes from tMovtos;
        ' folios 3 and 7 are cancelled, 4 and 5 lie outside 2025, and 6 has Tipo T. That leaves
        ' SumOP at 100 + 200 + 50 = 350 over three operations.
        Dim form As Form1 = Run(Proces("1,2025-01-01,C,1,100,19,A,0", "2,2025-12-31,V,1,200,19,A,0", "3,2025-06-01,C,1,1000,19,A,1",
                                       "4,2024-12-31,C,1,2000,19,A,0", "5,2026-01-01,C,1,4000,19,A,0", "6,2025-06-01,T,1,8000,19,A,0") &
                                Movtos("7,2025-06-02,V,1,400,19,B,1", "8,2025-06-02,C,1,50,19,B,0"))
        Assert.Equal(350, Value(form.priroLorDataSet.p55, "SumOP"), 6)
        Assert.Equal(3, Value(form.priroLorDataSet.p56, "SumOP"))
        Assert.Equal({"1", "2", "8"}, Keys(form.priroLorDataSet.p0, "Folio"))
        form.Dispose()
    End Sub

    <Fact>
    Sub Other_currencies_are_converted_to_dollars_at_the_fixed_rates()
        Dim form As Form1 = Run(Proces("1,2025-02-01,C,1,100,19,A,0", "2,2025-02-01,C,3,100,21,A,0") & Movtos("3,2025-02-02,V,5,10,14,B,0"))
        ' Folio 1 counts as its 100 dollars; the euro row (100 at 21) and the currency-5 row (10
        ' at 14) count as their pesos, 2100 and 140, divided by 19.23.
        Assert.Equal(100 + (2100 + 140) / 19.23, Value(form.priroLorDataSet.p55, "SumOP"), 6)
        Assert.Equal(1900 + 2100 + 140, Value(form.priroLorDataSet.p55, "SumIC"), 6)
        ' The client lists convert every currency through its rate: p63 over 19.23, p6465 over 17.74.
        Assert.Equal({"1", "3"}, Keys(form.priroLorDataSet.p63, "NumeroDivisa"))
        ' Here the dollar row also goes through pesos (1900 rather than 100), and the currency-5
        ' row, whose group is 1021, is in neither sum.
        Assert.Equal((1900 + 2100) / 19.23, CDbl(form.priroLorDataSet.p63.Compute("SUM(Cantidad2)", "")), 6)
        Assert.Equal((1900 + 2100) / 17.74, CDbl(form.priroLorDataSet.p6465.Compute("SUM(Cantidad2)", "")), 6)
        form.Dispose()
    End Sub

    <Fact>
    Sub The_general_public_client_the_firms_own_sector_and_other_activities_are_excluded()
        ' Each client has the same 100-dollar purchase.
        Dim form As Form1 = Run(Proces("1,2025-05-05,C,1,100,19,A,0", "2,2025-05-05,C,1,100,19,B,0", "3,2025-05-05,C,1,100,19,C,0", "4,2025-05-05,C,1,100,19,10000000,0"))
        ' p0 keeps all four clients, while C (sector 1000) and client 10000000 are missing from
        ' p130 and p1301.
        Assert.Equal(4, form.priroLorDataSet.p0.Rows.Count)
        Assert.Equal({"A", "B"}, Keys(form.priroLorDataSet.p130, "ClaveCliente"))
        Assert.Equal({"A", "B"}, Keys(form.priroLorDataSet.p1301, "ClaveCliente"))
        ' A and B differ in the catalogue's third and fourth values and in sector (2000 against
        ' 3000), and they split between p6465 and p131.
        Assert.Equal({"A"}, Keys(form.priroLorDataSet.p6465, "ClaveCliente"))
        Assert.Equal({"B"}, Keys(form.priroLorDataSet.p131, "ClaveCliente"))
        form.Dispose()
    End Sub

    <Fact>
    Sub Monthly_rule_takes_clients_with_more_than_one_operation_of_1000_dollars_in_a_month()
        ' A has 1000 and 1500 in January. B's January pair fails because 999 is below 1000. T's
        ' purchases fall in different months. Client 10000000 is left out although it has two in
        ' January. T's April pair is in currency 2 and B's May pair in currency 6, both from
        ' tMovtos.
        Dim form As Form1 = Run(Proces("1,2025-01-10,C,1,1000,19,A,0", "2,2025-01-20,C,1,1500,19,A,0",
                                       "3,2025-01-10,C,1,1000,19,B,0", "4,2025-01-11,C,1,999,19,B,0",
                                       "5,2025-01-05,C,1,1000,19,T,0", "6,2025-02-05,C,1,1000,19,T,0",
                                       "7,2025-03-01,C,3,900,21,A,0", "8,2025-03-02,V,3,900,21,A,0",
                                       "9,2025-01-10,C,1,1000,19,10000000,0", "10,2025-01-11,C,1,1000,19,10000000,0") &
                                Movtos("11,2025-04-01,C,2,1200,19,T,0", "12,2025-04-02,C,2,1200,19,T,0",
                                       "13,2025-05-01,V,6,1000,25,B,0", "14,2025-05-02,V,6,1000,25,B,0"))
        Dim p61 As DataTable = form.priroLorDataSet.p61
        Assert.Equal({"A|1|2", "A|3|2", "B|5|2", "T|4|2"}, Keys(p61, "ClaveCliente", "mes", "NumOp"))
        Assert.Equal(2500, CDbl(p61.Select("ClaveCliente = 'A' AND mes = 1")(0)("Cantidad")), 6)
        ' Each 900 euros at 21 is 18,900 pesos, about 1065 dollars at 17.74 (about 983 at 19.23);
        ' March pairs a purchase with a sale.
        Assert.Equal(1800 * 21 / 17.74, CDbl(p61.Select("ClaveCliente = 'A' AND mes = 3")(0)("Cantidad2")), 6)
        ' The same rule by instrument: '02' (p73) and '05'/'06' (p85).
        Assert.Equal({"T|4"}, Keys(form.priroLorDataSet.p73, "ClaveCliente", "mes"))
        Assert.Equal({"B|5"}, Keys(form.priroLorDataSet.p85, "ClaveCliente", "mes"))
        ' Per client over the range, in dollars.
        Assert.Equal({"A|2", "T|4"}, Keys(form.priroLorDataSet.p61_1, "ClaveCliente", "NumOp"))
        form.Dispose()
    End Sub

    <Fact>
    Sub Instrument_and_currency_group_filters()
        ' Client W is added with 1 in both its third and fourth catalogue values, in sector 2000.
        Dim form As Form1 = Run(Proces("1,2025-07-01,C,1,100,19,A,0", "2,2025-07-01,C,2,100,19,A,0", "3,2025-07-01,C,5,100,14,A,0", "4,2025-07-01,C,6,100,25,A,0",
                                       "5,2025-07-01,C,5,100,14,B,0", "6,2025-07-01,C,5,100,14,W,0") &
                                "INSERT INTO tCliente VALUES ('W', 'Wells Fargo', 1, 1, 0, '2000');")
        ' Currency 1 is the only operated currency of group 01, and currency 2 the only one of
        ' group 02.
        Assert.Equal({"1"}, Keys(form.priroLorDataSet.p63, "NumeroDivisa"))
        Assert.Equal({"2"}, Keys(form.priroLorDataSet.p75b, "NumeroDivisa"))
        ' Currencies 5 and 6 are the two whose last tDivisas value is 1, and p83 keeps only 5, the
        ' one in group 1021.
        Assert.Equal({"A|5", "A|6", "B|5", "W|5"}, Keys(form.priroLorDataSet.p78, "ClaveCliente", "NumeroDivisa"))
        Assert.Equal({"A|5", "B|5", "W|5"}, Keys(form.priroLorDataSet.p83, "ClaveCliente", "NumeroDivisa"))
        ' Legal persons in the first list of activities, and banks (p75 only those abroad) in
        ' promissory-note currencies (p75, p76) or in groups 1021/1022 (p88).
        Assert.Equal({"W"}, Keys(form.priroLorDataSet.p87, "ClaveCliente"))
        Assert.Equal({"W|5"}, Keys(form.priroLorDataSet.p75, "ClaveCliente", "NumeroDivisa"))
        Assert.Equal({"B|5", "W|5"}, Keys(form.priroLorDataSet.p76, "ClaveCliente", "NumeroDivisa"))
        Assert.Equal({"B|5", "W|5"}, Keys(form.priroLorDataSet.p88, "ClaveCliente", "NumeroDivisa"))
        ' Group 06 holds currency 5, which A, B and W operated, hence 3; groups 01, 02 and 05 each
        ' have one operation.
        Assert.Equal({"01|1", "02|1", "05|1", "06|3"}, Keys(form.priroLorDataSet.p212, "InstMonet", "NumOp"))
        form.Dispose()
    End Sub
End Class
