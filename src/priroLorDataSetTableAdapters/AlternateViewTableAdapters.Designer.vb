Namespace priroLorDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p53_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p53_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT mes, COUNT(*) AS NumClientes FROM (SELECT DISTINCT DatePart('m', Fecha) AS mes, ClaveCliente "& _ 
                "FROM (SELECT ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION "& _ 
                "ALL SELECT ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE "& _ 
                "(Fecha BETWEEN ? AND ?) AND (ClaveCliente <> '10000000')) v GROUP BY mes"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p53_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p61_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p61_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, COUNT(*) AS NumOp, SUM(Cantidad1) AS Cantidad FROM (SELECT ClaveCliente, Fecha, "& _ 
                "Folio, SUM(Cantidad) AS Cantidad1 FROM (SELECT NumeroDivisa, Cantidad, ClaveCliente, Fecha, Folio "& _ 
                "FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, "& _ 
                "ClaveCliente, Fecha, Folio FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE "& _ 
                "(NumeroDivisa IN (1, 2)) AND (ClaveCliente <> '10000000') GROUP BY ClaveCliente, Fecha, Folio) v "& _ 
                "WHERE (Fecha BETWEEN ? AND ?) AND (Cantidad1 >= 1000) GROUP BY ClaveCliente HAVING (COUNT(*) > 1)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p61_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p94_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p94_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT DatePart('m', Fecha) AS mes, Tipo, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS "& _ 
                "Cantidad2 FROM (SELECT Cantidad, Cotizacion, Fecha, Tipo FROM tProces WHERE (Cancelado = 0) AND "& _ 
                "(Tipo IN ('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, Fecha, Tipo FROM tMovtos WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) GROUP BY DatePart('m', "& _ 
                "Fecha), Tipo"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p94_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p116_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p116_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, COUNT(*) AS NumOp, SUM(Cantidad2) AS Cantidad2 FROM (SELECT Folio, "& _ 
                "ClaveCliente, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2 FROM (SELECT Cantidad, Cotizacion, "& _ 
                "ClaveCliente, Fecha, Folio FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL "& _ 
                "SELECT Cantidad, Cotizacion, ClaveCliente, Fecha, Folio FROM tMovtos WHERE (Cancelado = 0) AND (Tipo "& _ 
                "IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) GROUP BY Fecha, Folio, ClaveCliente HAVING "& _ 
                "(SUM(Cantidad * Cotizacion / 19.23) >= 10000)) v GROUP BY ClaveCliente"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p116_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p127_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p127_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT DatePart('m', op.Fecha) AS mes, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion) AS "& _ 
                "ImporteCaptura FROM (((SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces "& _ 
                "WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, "& _ 
                "ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN "& _ 
                "tCliente cl ON op.ClaveCliente = cl.ClaveCliente) INNER JOIN tDivisas di ON op.NumeroDivisa = "& _ 
                "di.NumeroDivisa) INNER JOIN tGrupos gr ON di.ClaveGrupo = gr.ClaveGrupo WHERE (op.Fecha BETWEEN ? "& _ 
                "AND ?) AND (op.ClaveCliente <> '10000000') AND (gr.InstMonet = '01') AND (cl.PersonaMoral = 0) GROUP "& _ 
                "BY DatePart('m', op.Fecha)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p127_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p131_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p131_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT op.ClaveCliente, se.Sector, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion / 18.31) AS "& _ 
                "Cantidad2 FROM ((SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) "& _ 
                "UNION ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0)) op "& _ 
                "INNER JOIN tCliente cl ON op.ClaveCliente = cl.ClaveCliente) INNER JOIN tSector se ON cl.ClaveSector "& _ 
                "= se.ClaveSector WHERE (op.Fecha BETWEEN ? AND ?) AND (op.ClaveCliente <> '10000000') AND "& _ 
                "(se.ClaveSector <> '1000') AND (se.ClaveActividad IN ('1321017', '1330001', '3831022', '3832012', "& _ 
                "'3891018', '3900001', '3900002', '3900009', '3921013', '3932010', '3932028', '3932036', '4100004', "& _ 
                "'4111019', '4111027', '4111051', '4111928', '4111936', '4111944', '4111952', '4112017', '4113015', "& _ 
                "'4212015', '6225016', '6225024', '6225032', '6699047', '6800001', '6800002', '6800003', '6800008', "& _ 
                "'6800010', '6811013', '6812011', '6813027', '6819025', '6819033', '6900002', '6900003', '6900006', "& _ 
                "'6911029', '6911045', '6911053', '6911079', '6911095', '6911102', '6992011', '6999017', '6999116', "& _ 
                "'6999166', '6999174', '7513014', '7519020', '7519038', '8200001', '8219059', '8219067', '8219114', "& _ 
                "'8300006', '8311011', '8312019', '8313017', '8314015', '8400001', '8400003', '8411019', '8412017', "& _ 
                "'8413015', '8429046', '8524010', '8800001', '8800002', '8800003', '8829022', '8832017', '8839013', "& _ 
                "'9300001', '9312018', '9319014', '9322017', '9331018', '9504003', '9505001')) GROUP BY "& _ 
                "op.ClaveCliente, se.Sector"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p131_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p139_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p139_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT DatePart('m', Fecha) AS mes, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS "& _ 
                "Cantidad2 FROM (SELECT NumeroDivisa, Cantidad, Cotizacion, Fecha FROM tProces WHERE (Cancelado = 0) "& _ 
                "AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, Fecha FROM tMovtos "& _ 
                "WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) AND (NumeroDivisa "& _ 
                "NOT IN (1, 2)) GROUP BY DatePart('m', Fecha)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p139_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p151_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p151_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT DatePart('m', Fecha) AS mes, COUNT(*) AS NumOp FROM (SELECT Fecha FROM tProces WHERE "& _ 
                "(Cancelado = 1) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Fecha FROM tMovtos WHERE (Cancelado = 1) "& _ 
                "AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) GROUP BY DatePart('m', Fecha)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p151_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p214dTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p214d"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT Fecha, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion) AS ImporteCaptura FROM (SELECT Cantidad, "& _ 
                "Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION "& _ 
                "ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN "& _ 
                "('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) AND (ClaveCliente = '10000000') GROUP BY Fecha"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p214dDataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p1301_1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "p1301_1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT DatePart('m', op.Fecha) AS mes, COUNT(*) AS NumOp, SUM(op.Cantidad) AS Cantidad, "& _ 
                "SUM(op.Cantidad * op.Cotizacion / 19.23) AS Cantidad2, SUM(op.Cantidad * op.Cotizacion) AS "& _ 
                "ImporteCaptura FROM ((SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado "& _ 
                "= 0) UNION ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0)) "& _ 
                "op INNER JOIN tCliente cl ON op.ClaveCliente = cl.ClaveCliente) INNER JOIN tSector se ON "& _ 
                "cl.ClaveSector = se.ClaveSector WHERE (op.Fecha BETWEEN ? AND ?) AND (op.ClaveCliente <> '10000000') "& _ 
                "AND (se.ClaveSector <> '1000') GROUP BY DatePart('m', op.Fecha)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p1301_1DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Fecha1,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
