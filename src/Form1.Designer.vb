<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource30 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource31 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource32 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource33 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource34 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource35 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource36 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource37 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource38 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource39 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource40 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource41 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource42 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource43 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource44 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource45 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource46 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource47 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource48 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource49 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource50 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource51 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource52 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource53 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource54 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource55 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GetIni = New System.Windows.Forms.DateTimePicker()
        Me.GetFin = New System.Windows.Forms.DateTimePicker()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.p54BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.priroLorDataSet = New CuestionarioCNBV_2023.priroLorDataSet()
        Me.RazonSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p55BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p56BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p0BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p61BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p63BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p6465BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p66BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p69BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p71BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p73BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p76BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p75BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p78BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p83BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p85BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p87BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p88BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.P91BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p94BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p112BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p127BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p130BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p131BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p139BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p151BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p190BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p195BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p200BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p207BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p214BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p75bBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p1301BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p214dBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p170BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p175BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p175bBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p180BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p185BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p175cBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RazonS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p94_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p131_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p139_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p151_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p53_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p61_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p127_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p1301_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p116BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p116_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p212BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p222BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.p106BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriroLorDataSet1 = New CuestionarioCNBV_2023.priroLorDataSet()
        Me.p54TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p54TableAdapter()
        Me.RazonSTableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.RazonSTableAdapter()
        Me.p55TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p55TableAdapter()
        Me.p56TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p56TableAdapter()
        Me.p0TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p0TableAdapter()
        Me.p61TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p61TableAdapter()
        Me.p63TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p63TableAdapter()
        Me.p6465TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p6465TableAdapter()
        Me.p66TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p66TableAdapter()
        Me.p69TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p69TableAdapter()
        Me.p71TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p71TableAdapter()
        Me.p73TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p73TableAdapter()
        Me.p76TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p76TableAdapter()
        Me.p75TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p75TableAdapter()
        Me.p78TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p78TableAdapter()
        Me.p83TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p83TableAdapter()
        Me.p85TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p85TableAdapter()
        Me.p87TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p87TableAdapter()
        Me.p88TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p88TableAdapter()
        Me.P91TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.P91TableAdapter()
        Me.p94TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p94TableAdapter()
        Me.p112TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p112TableAdapter()
        Me.p127TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p127TableAdapter()
        Me.p130TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p130TableAdapter()
        Me.p131TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p131TableAdapter()
        Me.p139TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p139TableAdapter()
        Me.p151TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p151TableAdapter()
        Me.p190TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p190TableAdapter()
        Me.p195TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p195TableAdapter()
        Me.p200TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p200TableAdapter()
        Me.p207TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p207TableAdapter()
        Me.p214TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p214TableAdapter()
        Me.p75bTableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p75bTableAdapter()
        Me.p1301TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p1301TableAdapter()
        Me.p214dTableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p214dTableAdapter()
        Me.p170TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p170TableAdapter()
        Me.p175TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p175TableAdapter()
        Me.p175bTableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p175bTableAdapter()
        Me.p180TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p180TableAdapter()
        Me.p185TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p185TableAdapter()
        Me.p175cTableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p175cTableAdapter()
        Me.RazonS1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.RazonS1TableAdapter()
        Me.p94_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p94_1TableAdapter()
        Me.p131_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p131_1TableAdapter()
        Me.p139_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p139_1TableAdapter()
        Me.p151_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p151_1TableAdapter()
        Me.p53_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p53_1TableAdapter()
        Me.p61_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p61_1TableAdapter()
        Me.p127_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p127_1TableAdapter()
        Me.p1301_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p1301_1TableAdapter()
        Me.p116TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p116TableAdapter()
        Me.p116_1TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p116_1TableAdapter()
        Me.p212TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p212TableAdapter()
        Me.p222TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p222TableAdapter()
        Me.p106TableAdapter = New CuestionarioCNBV_2023.priroLorDataSetTableAdapters.p106TableAdapter()
        Me.lblLeyenda = New System.Windows.Forms.Label()
        CType(Me.p54BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.priroLorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RazonSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p55BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p56BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p61BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p63BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6465BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p66BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p69BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p71BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p73BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p76BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p75BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p78BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p83BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p85BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p87BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p88BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P91BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p94BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p112BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p127BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p130BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p131BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p139BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p151BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p190BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p195BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p200BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p207BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p214BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p75bBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1301BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p214dBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p170BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p175BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p175bBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p180BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p185BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p175cBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RazonS1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p94_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p131_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p139_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p151_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p53_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p61_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p127_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1301_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p116BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p116_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p212BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p222BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p106BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriroLorDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "p54"
        ReportDataSource1.Value = Me.p54BindingSource
        ReportDataSource2.Name = "RazonS"
        ReportDataSource2.Value = Me.RazonSBindingSource
        ReportDataSource3.Name = "p55"
        ReportDataSource3.Value = Me.p55BindingSource
        ReportDataSource4.Name = "p56"
        ReportDataSource4.Value = Me.p56BindingSource
        ReportDataSource5.Name = "p0"
        ReportDataSource5.Value = Me.p0BindingSource
        ReportDataSource6.Name = "p61"
        ReportDataSource6.Value = Me.p61BindingSource
        ReportDataSource7.Name = "p63"
        ReportDataSource7.Value = Me.p63BindingSource
        ReportDataSource8.Name = "p6465"
        ReportDataSource8.Value = Me.p6465BindingSource
        ReportDataSource9.Name = "p66"
        ReportDataSource9.Value = Me.p66BindingSource
        ReportDataSource10.Name = "p69"
        ReportDataSource10.Value = Me.p69BindingSource
        ReportDataSource11.Name = "p71"
        ReportDataSource11.Value = Me.p71BindingSource
        ReportDataSource12.Name = "p73"
        ReportDataSource12.Value = Me.p73BindingSource
        ReportDataSource13.Name = "p76"
        ReportDataSource13.Value = Me.p76BindingSource
        ReportDataSource14.Name = "p75"
        ReportDataSource14.Value = Me.p75BindingSource
        ReportDataSource15.Name = "p78"
        ReportDataSource15.Value = Me.p78BindingSource
        ReportDataSource16.Name = "p83"
        ReportDataSource16.Value = Me.p83BindingSource
        ReportDataSource17.Name = "p85"
        ReportDataSource17.Value = Me.p85BindingSource
        ReportDataSource18.Name = "p87"
        ReportDataSource18.Value = Me.p87BindingSource
        ReportDataSource19.Name = "p88"
        ReportDataSource19.Value = Me.p88BindingSource
        ReportDataSource20.Name = "p91"
        ReportDataSource20.Value = Me.P91BindingSource
        ReportDataSource21.Name = "p94"
        ReportDataSource21.Value = Me.p94BindingSource
        ReportDataSource22.Name = "p112"
        ReportDataSource22.Value = Me.p112BindingSource
        ReportDataSource23.Name = "p127"
        ReportDataSource23.Value = Me.p127BindingSource
        ReportDataSource24.Name = "p130"
        ReportDataSource24.Value = Me.p130BindingSource
        ReportDataSource25.Name = "p131"
        ReportDataSource25.Value = Me.p131BindingSource
        ReportDataSource26.Name = "p139"
        ReportDataSource26.Value = Me.p139BindingSource
        ReportDataSource27.Name = "p151"
        ReportDataSource27.Value = Me.p151BindingSource
        ReportDataSource28.Name = "p190"
        ReportDataSource28.Value = Me.p190BindingSource
        ReportDataSource29.Name = "p195"
        ReportDataSource29.Value = Me.p195BindingSource
        ReportDataSource30.Name = "p200"
        ReportDataSource30.Value = Me.p200BindingSource
        ReportDataSource31.Name = "p207"
        ReportDataSource31.Value = Me.p207BindingSource
        ReportDataSource32.Name = "p214"
        ReportDataSource32.Value = Me.p214BindingSource
        ReportDataSource33.Name = "p75b"
        ReportDataSource33.Value = Me.p75bBindingSource
        ReportDataSource34.Name = "p1301"
        ReportDataSource34.Value = Me.p1301BindingSource
        ReportDataSource35.Name = "p214d"
        ReportDataSource35.Value = Me.p214dBindingSource
        ReportDataSource36.Name = "p170"
        ReportDataSource36.Value = Me.p170BindingSource
        ReportDataSource37.Name = "p175"
        ReportDataSource37.Value = Me.p175BindingSource
        ReportDataSource38.Name = "p175b"
        ReportDataSource38.Value = Me.p175bBindingSource
        ReportDataSource39.Name = "p180"
        ReportDataSource39.Value = Me.p180BindingSource
        ReportDataSource40.Name = "p185"
        ReportDataSource40.Value = Me.p185BindingSource
        ReportDataSource41.Name = "p175c"
        ReportDataSource41.Value = Me.p175cBindingSource
        ReportDataSource42.Name = "RazonS1"
        ReportDataSource42.Value = Me.RazonS1BindingSource
        ReportDataSource43.Name = "p94_1"
        ReportDataSource43.Value = Me.p94_1BindingSource
        ReportDataSource44.Name = "p131_1"
        ReportDataSource44.Value = Me.p131_1BindingSource
        ReportDataSource45.Name = "p139_1"
        ReportDataSource45.Value = Me.p139_1BindingSource
        ReportDataSource46.Name = "p151_1"
        ReportDataSource46.Value = Me.p151_1BindingSource
        ReportDataSource47.Name = "p53_1"
        ReportDataSource47.Value = Me.p53_1BindingSource
        ReportDataSource48.Name = "p61_1"
        ReportDataSource48.Value = Me.p61_1BindingSource
        ReportDataSource49.Name = "p127_1"
        ReportDataSource49.Value = Me.p127_1BindingSource
        ReportDataSource50.Name = "p1301_1"
        ReportDataSource50.Value = Me.p1301_1BindingSource
        ReportDataSource51.Name = "p116"
        ReportDataSource51.Value = Me.p116BindingSource
        ReportDataSource52.Name = "p116_1"
        ReportDataSource52.Value = Me.p116_1BindingSource
        ReportDataSource53.Name = "P212"
        ReportDataSource53.Value = Me.p212BindingSource
        ReportDataSource54.Name = "p222"
        ReportDataSource54.Value = Me.p222BindingSource
        ReportDataSource55.Name = "p106"
        ReportDataSource55.Value = Me.p106BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource28)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource29)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource30)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource31)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource32)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource33)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource34)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource35)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource36)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource37)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource38)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource39)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource40)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource41)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource42)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource43)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource44)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource45)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource46)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource47)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource48)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource49)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource50)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource51)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource52)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource53)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource54)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource55)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CuestionarioCNBV_2023.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 24)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(824, 737)
        Me.ReportViewer1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(824, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(603, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Ejecutar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GetIni
        '
        Me.GetIni.Location = New System.Drawing.Point(156, 4)
        Me.GetIni.Name = "GetIni"
        Me.GetIni.Size = New System.Drawing.Size(200, 20)
        Me.GetIni.TabIndex = 3
        Me.GetIni.Value = New Date(2025, 1, 1, 0, 0, 0, 0)
        '
        'GetFin
        '
        Me.GetFin.Location = New System.Drawing.Point(362, 4)
        Me.GetFin.Name = "GetFin"
        Me.GetFin.Size = New System.Drawing.Size(200, 20)
        Me.GetFin.TabIndex = 4
        Me.GetFin.Value = New Date(2025, 12, 31, 0, 0, 0, 0)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'p54BindingSource
        '
        Me.p54BindingSource.DataMember = "p54"
        Me.p54BindingSource.DataSource = Me.priroLorDataSet
        '
        'priroLorDataSet
        '
        Me.priroLorDataSet.DataSetName = "priroLorDataSet"
        Me.priroLorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RazonSBindingSource
        '
        Me.RazonSBindingSource.DataMember = "RazonS"
        Me.RazonSBindingSource.DataSource = Me.priroLorDataSet
        '
        'p55BindingSource
        '
        Me.p55BindingSource.DataMember = "p55"
        Me.p55BindingSource.DataSource = Me.priroLorDataSet
        '
        'p56BindingSource
        '
        Me.p56BindingSource.DataMember = "p56"
        Me.p56BindingSource.DataSource = Me.priroLorDataSet
        '
        'p0BindingSource
        '
        Me.p0BindingSource.DataMember = "p0"
        Me.p0BindingSource.DataSource = Me.priroLorDataSet
        '
        'p61BindingSource
        '
        Me.p61BindingSource.DataMember = "p61"
        Me.p61BindingSource.DataSource = Me.priroLorDataSet
        '
        'p63BindingSource
        '
        Me.p63BindingSource.DataMember = "p63"
        Me.p63BindingSource.DataSource = Me.priroLorDataSet
        '
        'p6465BindingSource
        '
        Me.p6465BindingSource.DataMember = "p6465"
        Me.p6465BindingSource.DataSource = Me.priroLorDataSet
        '
        'p66BindingSource
        '
        Me.p66BindingSource.DataMember = "p66"
        Me.p66BindingSource.DataSource = Me.priroLorDataSet
        '
        'p69BindingSource
        '
        Me.p69BindingSource.DataMember = "p69"
        Me.p69BindingSource.DataSource = Me.priroLorDataSet
        '
        'p71BindingSource
        '
        Me.p71BindingSource.DataMember = "p71"
        Me.p71BindingSource.DataSource = Me.priroLorDataSet
        '
        'p73BindingSource
        '
        Me.p73BindingSource.DataMember = "p73"
        Me.p73BindingSource.DataSource = Me.priroLorDataSet
        '
        'p76BindingSource
        '
        Me.p76BindingSource.DataMember = "p76"
        Me.p76BindingSource.DataSource = Me.priroLorDataSet
        '
        'p75BindingSource
        '
        Me.p75BindingSource.DataMember = "p75"
        Me.p75BindingSource.DataSource = Me.priroLorDataSet
        '
        'p78BindingSource
        '
        Me.p78BindingSource.DataMember = "p78"
        Me.p78BindingSource.DataSource = Me.priroLorDataSet
        '
        'p83BindingSource
        '
        Me.p83BindingSource.DataMember = "p83"
        Me.p83BindingSource.DataSource = Me.priroLorDataSet
        '
        'p85BindingSource
        '
        Me.p85BindingSource.DataMember = "p85"
        Me.p85BindingSource.DataSource = Me.priroLorDataSet
        '
        'p87BindingSource
        '
        Me.p87BindingSource.DataMember = "p87"
        Me.p87BindingSource.DataSource = Me.priroLorDataSet
        '
        'p88BindingSource
        '
        Me.p88BindingSource.DataMember = "p88"
        Me.p88BindingSource.DataSource = Me.priroLorDataSet
        '
        'P91BindingSource
        '
        Me.P91BindingSource.DataMember = "P91"
        Me.P91BindingSource.DataSource = Me.priroLorDataSet
        '
        'p94BindingSource
        '
        Me.p94BindingSource.DataMember = "p94"
        Me.p94BindingSource.DataSource = Me.priroLorDataSet
        '
        'p112BindingSource
        '
        Me.p112BindingSource.DataMember = "p112"
        Me.p112BindingSource.DataSource = Me.priroLorDataSet
        '
        'p127BindingSource
        '
        Me.p127BindingSource.DataMember = "p127"
        Me.p127BindingSource.DataSource = Me.priroLorDataSet
        '
        'p130BindingSource
        '
        Me.p130BindingSource.DataMember = "p130"
        Me.p130BindingSource.DataSource = Me.priroLorDataSet
        '
        'p131BindingSource
        '
        Me.p131BindingSource.DataMember = "p131"
        Me.p131BindingSource.DataSource = Me.priroLorDataSet
        '
        'p139BindingSource
        '
        Me.p139BindingSource.DataMember = "p139"
        Me.p139BindingSource.DataSource = Me.priroLorDataSet
        '
        'p151BindingSource
        '
        Me.p151BindingSource.DataMember = "p151"
        Me.p151BindingSource.DataSource = Me.priroLorDataSet
        '
        'p190BindingSource
        '
        Me.p190BindingSource.DataMember = "p190"
        Me.p190BindingSource.DataSource = Me.priroLorDataSet
        '
        'p195BindingSource
        '
        Me.p195BindingSource.DataMember = "p195"
        Me.p195BindingSource.DataSource = Me.priroLorDataSet
        '
        'p200BindingSource
        '
        Me.p200BindingSource.DataMember = "p200"
        Me.p200BindingSource.DataSource = Me.priroLorDataSet
        '
        'p207BindingSource
        '
        Me.p207BindingSource.DataMember = "p207"
        Me.p207BindingSource.DataSource = Me.priroLorDataSet
        '
        'p214BindingSource
        '
        Me.p214BindingSource.DataMember = "p214"
        Me.p214BindingSource.DataSource = Me.priroLorDataSet
        '
        'p75bBindingSource
        '
        Me.p75bBindingSource.DataMember = "p75b"
        Me.p75bBindingSource.DataSource = Me.priroLorDataSet
        '
        'p1301BindingSource
        '
        Me.p1301BindingSource.DataMember = "p1301"
        Me.p1301BindingSource.DataSource = Me.priroLorDataSet
        '
        'p214dBindingSource
        '
        Me.p214dBindingSource.DataMember = "p214d"
        Me.p214dBindingSource.DataSource = Me.priroLorDataSet
        '
        'p170BindingSource
        '
        Me.p170BindingSource.DataMember = "p170"
        Me.p170BindingSource.DataSource = Me.priroLorDataSet
        '
        'p175BindingSource
        '
        Me.p175BindingSource.DataMember = "p175"
        Me.p175BindingSource.DataSource = Me.priroLorDataSet
        '
        'p175bBindingSource
        '
        Me.p175bBindingSource.DataMember = "p175b"
        Me.p175bBindingSource.DataSource = Me.priroLorDataSet
        '
        'p180BindingSource
        '
        Me.p180BindingSource.DataMember = "p180"
        Me.p180BindingSource.DataSource = Me.priroLorDataSet
        '
        'p185BindingSource
        '
        Me.p185BindingSource.DataMember = "p185"
        Me.p185BindingSource.DataSource = Me.priroLorDataSet
        '
        'p175cBindingSource
        '
        Me.p175cBindingSource.DataMember = "p175c"
        Me.p175cBindingSource.DataSource = Me.priroLorDataSet
        '
        'RazonS1BindingSource
        '
        Me.RazonS1BindingSource.DataMember = "RazonS1"
        Me.RazonS1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p94_1BindingSource
        '
        Me.p94_1BindingSource.DataMember = "p94_1"
        Me.p94_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p131_1BindingSource
        '
        Me.p131_1BindingSource.DataMember = "p131_1"
        Me.p131_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p139_1BindingSource
        '
        Me.p139_1BindingSource.DataMember = "p139_1"
        Me.p139_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p151_1BindingSource
        '
        Me.p151_1BindingSource.DataMember = "p151_1"
        Me.p151_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p53_1BindingSource
        '
        Me.p53_1BindingSource.DataMember = "p53_1"
        Me.p53_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p61_1BindingSource
        '
        Me.p61_1BindingSource.DataMember = "p61_1"
        Me.p61_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p127_1BindingSource
        '
        Me.p127_1BindingSource.DataMember = "p127_1"
        Me.p127_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p1301_1BindingSource
        '
        Me.p1301_1BindingSource.DataMember = "p1301_1"
        Me.p1301_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p116BindingSource
        '
        Me.p116BindingSource.DataMember = "p116"
        Me.p116BindingSource.DataSource = Me.priroLorDataSet
        '
        'p116_1BindingSource
        '
        Me.p116_1BindingSource.DataMember = "p116_1"
        Me.p116_1BindingSource.DataSource = Me.priroLorDataSet
        '
        'p212BindingSource
        '
        Me.p212BindingSource.DataMember = "p212"
        Me.p212BindingSource.DataSource = Me.priroLorDataSet
        '
        'p222BindingSource
        '
        Me.p222BindingSource.DataMember = "p222"
        Me.p222BindingSource.DataSource = Me.priroLorDataSet
        '
        'p106BindingSource
        '
        Me.p106BindingSource.DataMember = "p106"
        Me.p106BindingSource.DataSource = Me.priroLorDataSet
        '
        'PriroLorDataSet1
        '
        Me.PriroLorDataSet1.DataSetName = "priroLorDataSet"
        Me.PriroLorDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'p54TableAdapter
        '
        Me.p54TableAdapter.ClearBeforeFill = True
        '
        'RazonSTableAdapter
        '
        Me.RazonSTableAdapter.ClearBeforeFill = True
        '
        'p55TableAdapter
        '
        Me.p55TableAdapter.ClearBeforeFill = True
        '
        'p56TableAdapter
        '
        Me.p56TableAdapter.ClearBeforeFill = True
        '
        'p0TableAdapter
        '
        Me.p0TableAdapter.ClearBeforeFill = True
        '
        'p61TableAdapter
        '
        Me.p61TableAdapter.ClearBeforeFill = True
        '
        'p63TableAdapter
        '
        Me.p63TableAdapter.ClearBeforeFill = True
        '
        'p6465TableAdapter
        '
        Me.p6465TableAdapter.ClearBeforeFill = True
        '
        'p66TableAdapter
        '
        Me.p66TableAdapter.ClearBeforeFill = True
        '
        'p69TableAdapter
        '
        Me.p69TableAdapter.ClearBeforeFill = True
        '
        'p71TableAdapter
        '
        Me.p71TableAdapter.ClearBeforeFill = True
        '
        'p73TableAdapter
        '
        Me.p73TableAdapter.ClearBeforeFill = True
        '
        'p76TableAdapter
        '
        Me.p76TableAdapter.ClearBeforeFill = True
        '
        'p75TableAdapter
        '
        Me.p75TableAdapter.ClearBeforeFill = True
        '
        'p78TableAdapter
        '
        Me.p78TableAdapter.ClearBeforeFill = True
        '
        'p83TableAdapter
        '
        Me.p83TableAdapter.ClearBeforeFill = True
        '
        'p85TableAdapter
        '
        Me.p85TableAdapter.ClearBeforeFill = True
        '
        'p87TableAdapter
        '
        Me.p87TableAdapter.ClearBeforeFill = True
        '
        'p88TableAdapter
        '
        Me.p88TableAdapter.ClearBeforeFill = True
        '
        'P91TableAdapter
        '
        Me.P91TableAdapter.ClearBeforeFill = True
        '
        'p94TableAdapter
        '
        Me.p94TableAdapter.ClearBeforeFill = True
        '
        'p112TableAdapter
        '
        Me.p112TableAdapter.ClearBeforeFill = True
        '
        'p127TableAdapter
        '
        Me.p127TableAdapter.ClearBeforeFill = True
        '
        'p130TableAdapter
        '
        Me.p130TableAdapter.ClearBeforeFill = True
        '
        'p131TableAdapter
        '
        Me.p131TableAdapter.ClearBeforeFill = True
        '
        'p139TableAdapter
        '
        Me.p139TableAdapter.ClearBeforeFill = True
        '
        'p151TableAdapter
        '
        Me.p151TableAdapter.ClearBeforeFill = True
        '
        'p190TableAdapter
        '
        Me.p190TableAdapter.ClearBeforeFill = True
        '
        'p195TableAdapter
        '
        Me.p195TableAdapter.ClearBeforeFill = True
        '
        'p200TableAdapter
        '
        Me.p200TableAdapter.ClearBeforeFill = True
        '
        'p207TableAdapter
        '
        Me.p207TableAdapter.ClearBeforeFill = True
        '
        'p214TableAdapter
        '
        Me.p214TableAdapter.ClearBeforeFill = True
        '
        'p75bTableAdapter
        '
        Me.p75bTableAdapter.ClearBeforeFill = True
        '
        'p1301TableAdapter
        '
        Me.p1301TableAdapter.ClearBeforeFill = True
        '
        'p214dTableAdapter
        '
        Me.p214dTableAdapter.ClearBeforeFill = True
        '
        'p170TableAdapter
        '
        Me.p170TableAdapter.ClearBeforeFill = True
        '
        'p175TableAdapter
        '
        Me.p175TableAdapter.ClearBeforeFill = True
        '
        'p175bTableAdapter
        '
        Me.p175bTableAdapter.ClearBeforeFill = True
        '
        'p180TableAdapter
        '
        Me.p180TableAdapter.ClearBeforeFill = True
        '
        'p185TableAdapter
        '
        Me.p185TableAdapter.ClearBeforeFill = True
        '
        'p175cTableAdapter
        '
        Me.p175cTableAdapter.ClearBeforeFill = True
        '
        'RazonS1TableAdapter
        '
        Me.RazonS1TableAdapter.ClearBeforeFill = True
        '
        'p94_1TableAdapter
        '
        Me.p94_1TableAdapter.ClearBeforeFill = True
        '
        'p131_1TableAdapter
        '
        Me.p131_1TableAdapter.ClearBeforeFill = True
        '
        'p139_1TableAdapter
        '
        Me.p139_1TableAdapter.ClearBeforeFill = True
        '
        'p151_1TableAdapter
        '
        Me.p151_1TableAdapter.ClearBeforeFill = True
        '
        'p53_1TableAdapter
        '
        Me.p53_1TableAdapter.ClearBeforeFill = True
        '
        'p61_1TableAdapter
        '
        Me.p61_1TableAdapter.ClearBeforeFill = True
        '
        'p127_1TableAdapter
        '
        Me.p127_1TableAdapter.ClearBeforeFill = True
        '
        'p1301_1TableAdapter
        '
        Me.p1301_1TableAdapter.ClearBeforeFill = True
        '
        'p116TableAdapter
        '
        Me.p116TableAdapter.ClearBeforeFill = True
        '
        'p116_1TableAdapter
        '
        Me.p116_1TableAdapter.ClearBeforeFill = True
        '
        'p212TableAdapter
        '
        Me.p212TableAdapter.ClearBeforeFill = True
        '
        'p222TableAdapter
        '
        Me.p222TableAdapter.ClearBeforeFill = True
        '
        'p106TableAdapter
        '
        Me.p106TableAdapter.ClearBeforeFill = True
        '
        'lblLeyenda
        '
        Me.lblLeyenda.AutoSize = True
        Me.lblLeyenda.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblLeyenda.Location = New System.Drawing.Point(328, 325)
        Me.lblLeyenda.Name = "lblLeyenda"
        Me.lblLeyenda.Size = New System.Drawing.Size(28, 13)
        Me.lblLeyenda.TabIndex = 5
        Me.lblLeyenda.Text = "Aqui"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 761)
        Me.Controls.Add(Me.lblLeyenda)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GetFin)
        Me.Controls.Add(Me.GetIni)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RENLABEX - Cuestionario Operatividad"
        CType(Me.p54BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.priroLorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RazonSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p55BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p56BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p61BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p63BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6465BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p66BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p69BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p71BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p73BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p76BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p75BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p78BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p83BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p85BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p87BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p88BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P91BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p94BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p112BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p127BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p130BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p131BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p139BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p151BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p190BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p195BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p200BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p207BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p214BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p75bBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1301BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p214dBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p170BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p175BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p175bBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p180BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p185BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p175cBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RazonS1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p94_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p131_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p139_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p151_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p53_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p61_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p127_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1301_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p116BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p116_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p212BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p222BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p106BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriroLorDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents p39BindingSource As BindingSource
    Friend WithEvents p39TableAdapter As priroLorDataSetTableAdapters.p39TableAdapter
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Button1 As Button
    Friend WithEvents GetIni As DateTimePicker
    Friend WithEvents GetFin As DateTimePicker
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents p54BindingSource As BindingSource
    Friend WithEvents priroLorDataSet As priroLorDataSet
    Friend WithEvents RazonSBindingSource As BindingSource
    Friend WithEvents p55BindingSource As BindingSource
    Friend WithEvents p56BindingSource As BindingSource
    Friend WithEvents p0BindingSource As BindingSource
    Friend WithEvents p61BindingSource As BindingSource
    Friend WithEvents p63BindingSource As BindingSource
    Friend WithEvents p6465BindingSource As BindingSource
    Friend WithEvents p66BindingSource As BindingSource
    Friend WithEvents p69BindingSource As BindingSource
    Friend WithEvents p71BindingSource As BindingSource
    Friend WithEvents p73BindingSource As BindingSource
    Friend WithEvents p76BindingSource As BindingSource
    Friend WithEvents p75BindingSource As BindingSource
    Friend WithEvents p78BindingSource As BindingSource
    Friend WithEvents p83BindingSource As BindingSource
    Friend WithEvents p85BindingSource As BindingSource
    Friend WithEvents p87BindingSource As BindingSource
    Friend WithEvents p88BindingSource As BindingSource
    Friend WithEvents P91BindingSource As BindingSource
    Friend WithEvents p94BindingSource As BindingSource
    Friend WithEvents p112BindingSource As BindingSource
    Friend WithEvents p127BindingSource As BindingSource
    Friend WithEvents p130BindingSource As BindingSource
    Friend WithEvents p131BindingSource As BindingSource
    Friend WithEvents p139BindingSource As BindingSource
    Friend WithEvents p151BindingSource As BindingSource
    Friend WithEvents p190BindingSource As BindingSource
    Friend WithEvents p195BindingSource As BindingSource
    Friend WithEvents p200BindingSource As BindingSource
    Friend WithEvents p207BindingSource As BindingSource
    Friend WithEvents p214BindingSource As BindingSource
    Friend WithEvents p75bBindingSource As BindingSource
    Friend WithEvents p1301BindingSource As BindingSource
    Friend WithEvents p214dBindingSource As BindingSource
    Friend WithEvents p170BindingSource As BindingSource
    Friend WithEvents p175BindingSource As BindingSource
    Friend WithEvents p175bBindingSource As BindingSource
    Friend WithEvents p180BindingSource As BindingSource
    Friend WithEvents p185BindingSource As BindingSource
    Friend WithEvents p175cBindingSource As BindingSource
    Friend WithEvents p54TableAdapter As priroLorDataSetTableAdapters.p54TableAdapter
    Friend WithEvents RazonSTableAdapter As priroLorDataSetTableAdapters.RazonSTableAdapter
    Friend WithEvents p55TableAdapter As priroLorDataSetTableAdapters.p55TableAdapter
    Friend WithEvents p56TableAdapter As priroLorDataSetTableAdapters.p56TableAdapter
    Friend WithEvents p0TableAdapter As priroLorDataSetTableAdapters.p0TableAdapter
    Friend WithEvents p61TableAdapter As priroLorDataSetTableAdapters.p61TableAdapter
    Friend WithEvents p63TableAdapter As priroLorDataSetTableAdapters.p63TableAdapter
    Friend WithEvents p6465TableAdapter As priroLorDataSetTableAdapters.p6465TableAdapter
    Friend WithEvents p66TableAdapter As priroLorDataSetTableAdapters.p66TableAdapter
    Friend WithEvents p69TableAdapter As priroLorDataSetTableAdapters.p69TableAdapter
    Friend WithEvents p71TableAdapter As priroLorDataSetTableAdapters.p71TableAdapter
    Friend WithEvents p73TableAdapter As priroLorDataSetTableAdapters.p73TableAdapter
    Friend WithEvents p76TableAdapter As priroLorDataSetTableAdapters.p76TableAdapter
    Friend WithEvents p75TableAdapter As priroLorDataSetTableAdapters.p75TableAdapter
    Friend WithEvents p78TableAdapter As priroLorDataSetTableAdapters.p78TableAdapter
    Friend WithEvents p83TableAdapter As priroLorDataSetTableAdapters.p83TableAdapter
    Friend WithEvents p85TableAdapter As priroLorDataSetTableAdapters.p85TableAdapter
    Friend WithEvents p87TableAdapter As priroLorDataSetTableAdapters.p87TableAdapter
    Friend WithEvents p88TableAdapter As priroLorDataSetTableAdapters.p88TableAdapter
    Friend WithEvents P91TableAdapter As priroLorDataSetTableAdapters.P91TableAdapter
    Friend WithEvents p94TableAdapter As priroLorDataSetTableAdapters.p94TableAdapter
    Friend WithEvents p112TableAdapter As priroLorDataSetTableAdapters.p112TableAdapter
    Friend WithEvents p127TableAdapter As priroLorDataSetTableAdapters.p127TableAdapter
    Friend WithEvents p130TableAdapter As priroLorDataSetTableAdapters.p130TableAdapter
    Friend WithEvents p131TableAdapter As priroLorDataSetTableAdapters.p131TableAdapter
    Friend WithEvents p139TableAdapter As priroLorDataSetTableAdapters.p139TableAdapter
    Friend WithEvents p151TableAdapter As priroLorDataSetTableAdapters.p151TableAdapter
    Friend WithEvents p190TableAdapter As priroLorDataSetTableAdapters.p190TableAdapter
    Friend WithEvents p195TableAdapter As priroLorDataSetTableAdapters.p195TableAdapter
    Friend WithEvents p200TableAdapter As priroLorDataSetTableAdapters.p200TableAdapter
    Friend WithEvents p207TableAdapter As priroLorDataSetTableAdapters.p207TableAdapter
    Friend WithEvents p214TableAdapter As priroLorDataSetTableAdapters.p214TableAdapter
    Friend WithEvents p75bTableAdapter As priroLorDataSetTableAdapters.p75bTableAdapter
    Friend WithEvents p1301TableAdapter As priroLorDataSetTableAdapters.p1301TableAdapter
    Friend WithEvents p214dTableAdapter As priroLorDataSetTableAdapters.p214dTableAdapter
    Friend WithEvents p170TableAdapter As priroLorDataSetTableAdapters.p170TableAdapter
    Friend WithEvents p175TableAdapter As priroLorDataSetTableAdapters.p175TableAdapter
    Friend WithEvents p175bTableAdapter As priroLorDataSetTableAdapters.p175bTableAdapter
    Friend WithEvents p180TableAdapter As priroLorDataSetTableAdapters.p180TableAdapter
    Friend WithEvents p185TableAdapter As priroLorDataSetTableAdapters.p185TableAdapter
    Friend WithEvents p175cTableAdapter As priroLorDataSetTableAdapters.p175cTableAdapter
    Friend WithEvents RazonS1BindingSource As BindingSource
    Friend WithEvents RazonS1TableAdapter As priroLorDataSetTableAdapters.RazonS1TableAdapter
    Friend WithEvents PriroLorDataSet1 As priroLorDataSet
    Friend WithEvents p94_1BindingSource As BindingSource
    Friend WithEvents p94_1TableAdapter As priroLorDataSetTableAdapters.p94_1TableAdapter
    Friend WithEvents p131_1BindingSource As BindingSource
    Friend WithEvents p131_1TableAdapter As priroLorDataSetTableAdapters.p131_1TableAdapter
    Friend WithEvents p139_1BindingSource As BindingSource
    Friend WithEvents p139_1TableAdapter As priroLorDataSetTableAdapters.p139_1TableAdapter
    Friend WithEvents p151_1BindingSource As BindingSource
    Friend WithEvents p151_1TableAdapter As priroLorDataSetTableAdapters.p151_1TableAdapter
    Friend WithEvents p53_1BindingSource As BindingSource
    Friend WithEvents p53_1TableAdapter As priroLorDataSetTableAdapters.p53_1TableAdapter
    Friend WithEvents p61_1BindingSource As BindingSource
    Friend WithEvents p61_1TableAdapter As priroLorDataSetTableAdapters.p61_1TableAdapter
    Friend WithEvents p127_1BindingSource As BindingSource
    Friend WithEvents p127_1TableAdapter As priroLorDataSetTableAdapters.p127_1TableAdapter
    Friend WithEvents p1301_1BindingSource As BindingSource
    Friend WithEvents p1301_1TableAdapter As priroLorDataSetTableAdapters.p1301_1TableAdapter
    Friend WithEvents p116BindingSource As BindingSource
    Friend WithEvents p116_1BindingSource As BindingSource
    Friend WithEvents p116TableAdapter As priroLorDataSetTableAdapters.p116TableAdapter
    Friend WithEvents p116_1TableAdapter As priroLorDataSetTableAdapters.p116_1TableAdapter
    Friend WithEvents p212BindingSource As BindingSource
    Friend WithEvents p212TableAdapter As priroLorDataSetTableAdapters.p212TableAdapter
    Friend WithEvents p222BindingSource As BindingSource
    Friend WithEvents p222TableAdapter As priroLorDataSetTableAdapters.p222TableAdapter
    Friend WithEvents p106BindingSource As BindingSource
    Friend WithEvents p106TableAdapter As priroLorDataSetTableAdapters.p106TableAdapter
    Friend WithEvents lblLeyenda As Label
End Class
