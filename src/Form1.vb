''' <summary>
''' Window that fills a typed dataset from the database for the range chosen in GetIni and GetFin,
''' then has ReportViewer1 render from it. Button1 drives the whole flow: it shows a wait label,
''' loads every table synchronously on the UI thread, refreshes the report, and restores the
''' controls. The table adapters, the dataset and the viewer are shared form state. The report is
''' rendered only after all fills have finished. Closing this form ends the whole application.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The label starts hidden and is shown only while a report is being generated.
        lblLeyenda.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Disabling the button stops a second click from starting another load while this one
        ' runs; the Finally block turns it back on.
        Button1.Enabled = False

        ' There is no Catch, so an exception from any Fill still reaches the caller, but only
        ' after the label is hidden and the button is enabled again.
        Try
            lblLeyenda.Text = "Generando reporte por favor espere..."
            lblLeyenda.Visible = True
            ' The fills below block the UI thread, so the label must be repainted now; otherwise
            ' it would not appear until the handler returns.
            lblLeyenda.Refresh()

            ' Clearing the viewer removes the previous rendering, so stale output is not left on
            ' screen while the tables reload.
            ReportViewer1.Clear()

            ' Each adapter takes the GetIni/GetFin pair once for every pair of range parameters in
            ' its query. Here two pairs are passed, and p55 below takes four, so the argument
            ' count must match that adapter's Fill signature.
            Me.p54TableAdapter.Fill(Me.priroLorDataSet.p54, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value)
            ' RazonS and RazonS1 are filled without range arguments, so they load the same rows
            ' whatever range is chosen; p190, p195 and p170 below work the same way.
            Me.RazonSTableAdapter.Fill(Me.priroLorDataSet.RazonS)
            Me.RazonS1TableAdapter.Fill(Me.priroLorDataSet.RazonS1)
            Me.p55TableAdapter.Fill(Me.priroLorDataSet.p55, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value)
            Me.p56TableAdapter.Fill(Me.priroLorDataSet.p56, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value)
            Me.p0TableAdapter.Fill(Me.priroLorDataSet.p0, Me.GetIni.Value, Me.GetFin.Value)
            Me.p61TableAdapter.Fill(Me.priroLorDataSet.p61, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value)
            Me.p63TableAdapter.Fill(Me.priroLorDataSet.p63, Me.GetIni.Value, Me.GetFin.Value)
            Me.p6465TableAdapter.Fill(Me.priroLorDataSet.p6465, Me.GetIni.Value, Me.GetFin.Value)
            Me.p66TableAdapter.Fill(Me.priroLorDataSet.p66, Me.GetIni.Value, Me.GetFin.Value)
            Me.p69TableAdapter.Fill(Me.priroLorDataSet.p69, Me.GetIni.Value, Me.GetFin.Value)
            Me.p71TableAdapter.Fill(Me.priroLorDataSet.p71, Me.GetIni.Value, Me.GetFin.Value)
            Me.p73TableAdapter.Fill(Me.priroLorDataSet.p73, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value)
            Me.p76TableAdapter.Fill(Me.priroLorDataSet.p76, Me.GetIni.Value, Me.GetFin.Value)
            Me.p75TableAdapter.Fill(Me.priroLorDataSet.p75, Me.GetIni.Value, Me.GetFin.Value)
            Me.p78TableAdapter.Fill(Me.priroLorDataSet.p78, Me.GetIni.Value, Me.GetFin.Value)
            Me.p83TableAdapter.Fill(Me.priroLorDataSet.p83, Me.GetIni.Value, Me.GetFin.Value)
            Me.p85TableAdapter.Fill(Me.priroLorDataSet.p85, Me.GetIni.Value, Me.GetFin.Value, Me.GetIni.Value, Me.GetFin.Value)
            Me.p87TableAdapter.Fill(Me.priroLorDataSet.p87, Me.GetIni.Value, Me.GetFin.Value)
            Me.p88TableAdapter.Fill(Me.priroLorDataSet.p88, Me.GetIni.Value, Me.GetFin.Value)
            Me.P91TableAdapter.Fill(Me.priroLorDataSet.P91, Me.GetIni.Value, Me.GetFin.Value)
            Me.p94TableAdapter.Fill(Me.priroLorDataSet.p94, Me.GetIni.Value, Me.GetFin.Value)
            Me.p106TableAdapter.Fill(Me.priroLorDataSet.p106, Me.GetIni.Value, Me.GetFin.Value)
            Me.p112TableAdapter.Fill(Me.priroLorDataSet.p112, Me.GetIni.Value, Me.GetFin.Value)
            Me.p127TableAdapter.Fill(Me.priroLorDataSet.p127, Me.GetIni.Value, Me.GetFin.Value)
            Me.p130TableAdapter.Fill(Me.priroLorDataSet.p130, Me.GetIni.Value, Me.GetFin.Value)
            Me.p131TableAdapter.Fill(Me.priroLorDataSet.p131, Me.GetIni.Value, Me.GetFin.Value)
            Me.p139TableAdapter.Fill(Me.priroLorDataSet.p139, Me.GetIni.Value, Me.GetFin.Value)
            Me.p151TableAdapter.Fill(Me.priroLorDataSet.p151, Me.GetIni.Value, Me.GetFin.Value)
            Me.p190TableAdapter.Fill(Me.priroLorDataSet.p190)
            Me.p195TableAdapter.Fill(Me.priroLorDataSet.p195)
            Me.p200TableAdapter.Fill(Me.priroLorDataSet.p200, Me.GetIni.Value, Me.GetFin.Value)
            Me.p207TableAdapter.Fill(Me.priroLorDataSet.p207, Me.GetIni.Value, Me.GetFin.Value)
            Me.p214TableAdapter.Fill(Me.priroLorDataSet.p214, Me.GetIni.Value, Me.GetFin.Value)
            Me.p75bTableAdapter.Fill(Me.priroLorDataSet.p75b, Me.GetIni.Value, Me.GetFin.Value)
            Me.p1301TableAdapter.Fill(Me.priroLorDataSet.p1301, Me.GetIni.Value, Me.GetFin.Value)
            Me.p214dTableAdapter.Fill(Me.priroLorDataSet.p214d, Me.GetIni.Value, Me.GetFin.Value)
            Me.p170TableAdapter.Fill(Me.priroLorDataSet.p170)
            Me.p175TableAdapter.Fill(Me.priroLorDataSet.p175, Me.GetIni.Value, Me.GetFin.Value)
            Me.p175bTableAdapter.Fill(Me.priroLorDataSet.p175b, Me.GetIni.Value, Me.GetFin.Value)
            Me.p180TableAdapter.Fill(Me.priroLorDataSet.p180, Me.GetIni.Value, Me.GetFin.Value)
            Me.p185TableAdapter.Fill(Me.priroLorDataSet.p185, Me.GetIni.Value, Me.GetFin.Value)
            Me.p175cTableAdapter.Fill(Me.priroLorDataSet.p175c, Me.GetIni.Value, Me.GetFin.Value)
            Me.p94_1TableAdapter.Fill(Me.priroLorDataSet.p94_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p131_1TableAdapter.Fill(Me.priroLorDataSet.p131_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p139_1TableAdapter.Fill(Me.priroLorDataSet.p139_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p151_1TableAdapter.Fill(Me.priroLorDataSet.p151_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p53_1TableAdapter.Fill(Me.priroLorDataSet.p53_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p61_1TableAdapter.Fill(Me.priroLorDataSet.p61_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p127_1TableAdapter.Fill(Me.priroLorDataSet.p127_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p1301_1TableAdapter.Fill(Me.priroLorDataSet.p1301_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p116TableAdapter.Fill(Me.priroLorDataSet.p116, Me.GetIni.Value, Me.GetFin.Value)
            Me.p116_1TableAdapter.Fill(Me.priroLorDataSet.p116_1, Me.GetIni.Value, Me.GetFin.Value)
            Me.p212TableAdapter.Fill(Me.priroLorDataSet.p212, Me.GetIni.Value, Me.GetFin.Value)
            Me.p222TableAdapter.Fill(Me.priroLorDataSet.p222, Me.GetIni.Value, Me.GetFin.Value)
            ' Rendering runs only after every table has been filled, so the report reads the
            ' complete dataset; moving this call above any Fill would render that table's old or
            ' empty rows.
            Me.ReportViewer1.RefreshReport()
        Finally
            lblLeyenda.Visible = False

            Button1.Enabled = True
        End Try
    End Sub

    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The handler is detached first because Application.Exit closes the open forms, which
        ' could raise this event again and call this method a second time.
        RemoveHandler MyBase.Closing, AddressOf Form1_Closing
        ' Ending the application here means closing this form also closes any other open windows.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Nothing runs here; changing the start value does not reload anything until Button1 is
    ''' clicked.
    ''' </summary>
    Private Sub GetIni_ValueChanged(sender As Object, e As EventArgs) Handles GetIni.ValueChanged

    End Sub

    ''' <summary>
    ''' Nothing runs when the viewer loads, so no report is shown until the first Button1 click.
    ''' </summary>
    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
