Namespace priroLorDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p54TableAdapter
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
            tableMapping.DataSetTable = "p54"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT COUNT(*) AS NumClientes FROM (SELECT ClaveCliente FROM tProces WHERE (Fecha BETWEEN ? AND ?) "& _ 
                "AND (Cancelado = 0) AND (Tipo IN ('C', 'V')) AND (ClaveCliente <> '10000000') UNION SELECT "& _ 
                "ClaveCliente FROM tMovtos WHERE (Fecha BETWEEN ? AND ?) AND (Cancelado = 0) AND (Tipo IN ('C', 'V')) "& _ 
                "AND (ClaveCliente <> '10000000')) v"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param2", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param3", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param4", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p54DataTable, ByVal Param1 As Date, ByVal Param2 As Date, ByVal Param3 As Date, ByVal Param4 As Date) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3,Date)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4,Date)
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
    Public Class p69TableAdapter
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
            tableMapping.DataSetTable = "p69"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT op.ClaveCliente, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion / 19.23) AS Cantidad2 "& _ 
                "FROM (((SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado "& _ 
                "= 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, "& _ 
                "Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN tCliente cl ON "& _ 
                "op.ClaveCliente = cl.ClaveCliente) INNER JOIN tDivisas di ON op.NumeroDivisa = di.NumeroDivisa) "& _ 
                "INNER JOIN tGrupos gr ON di.ClaveGrupo = gr.ClaveGrupo WHERE (op.Fecha BETWEEN ? AND ?) AND "& _ 
                "(op.ClaveCliente <> '10000000') AND (gr.InstMonet = '01') AND (cl.Fideicomiso = 1) GROUP BY "& _ 
                "op.ClaveCliente"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p69DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p71TableAdapter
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
            tableMapping.DataSetTable = "p71"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT se.Sector, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion / 19.23) AS Cantidad2 FROM "& _ 
                "((((SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = "& _ 
                "0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha "& _ 
                "FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN tCliente cl ON "& _ 
                "op.ClaveCliente = cl.ClaveCliente) INNER JOIN tSector se ON cl.ClaveSector = se.ClaveSector) INNER "& _ 
                "JOIN tDivisas di ON op.NumeroDivisa = di.NumeroDivisa) INNER JOIN tGrupos gr ON di.ClaveGrupo = "& _ 
                "gr.ClaveGrupo WHERE (op.Fecha BETWEEN ? AND ?) AND (op.ClaveCliente <> '10000000') AND "& _ 
                "(se.ClaveSector <> '1000') AND (gr.InstMonet = '01') AND (cl.PersonaMoral = 1) GROUP BY se.Sector"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p71DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class P91TableAdapter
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
            tableMapping.DataSetTable = "P91"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT di.Divisa, COUNT(*) AS NumOp, SUM(op.Cantidad) AS Cantidad, SUM(op.Cantidad * op.Cotizacion) "& _ 
                "AS ImporteCaptura FROM (SELECT NumeroDivisa, Cantidad, Cotizacion, Fecha FROM tProces WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, Fecha "& _ 
                "FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN tDivisas di ON "& _ 
                "op.NumeroDivisa = di.NumeroDivisa WHERE (op.Fecha BETWEEN ? AND ?) GROUP BY di.Divisa"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.P91DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p94TableAdapter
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
            tableMapping.DataSetTable = "p94"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT Tipo, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2, SUM(Cantidad * "& _ 
                "Cotizacion) AS ImporteCaptura FROM (SELECT Cantidad, Cotizacion, Fecha, Tipo FROM tProces WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, Fecha, Tipo FROM "& _ 
                "tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) GROUP BY "& _ 
                "Tipo"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p94DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p106TableAdapter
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
            tableMapping.DataSetTable = "p106"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT cl.PersonaMoral, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion / 19.23) AS Cantidad2 "& _ 
                "FROM (SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo "& _ 
                "IN ('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN tCliente cl ON op.ClaveCliente = "& _ 
                "cl.ClaveCliente WHERE (op.Fecha BETWEEN ? AND ?) AND (op.ClaveCliente <> '10000000') GROUP BY "& _ 
                "cl.PersonaMoral"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p106DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p112TableAdapter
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
            tableMapping.DataSetTable = "p112"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT se.Sector, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion / 19.23) AS Cantidad2, "& _ 
                "SUM(op.Cantidad * op.Cotizacion) AS ImporteCaptura FROM ((SELECT Cantidad, Cotizacion, ClaveCliente, "& _ 
                "Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Cantidad, "& _ 
                "Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op "& _ 
                "INNER JOIN tCliente cl ON op.ClaveCliente = cl.ClaveCliente) INNER JOIN tSector se ON cl.ClaveSector "& _ 
                "= se.ClaveSector WHERE (op.Fecha BETWEEN ? AND ?) AND (op.ClaveCliente <> '10000000') AND "& _ 
                "(se.ClaveSector <> '1000') GROUP BY se.Sector"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p112DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p200TableAdapter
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
            tableMapping.DataSetTable = "p200"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT Fecha, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2 FROM (SELECT "& _ 
                "Cantidad, Cotizacion, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL "& _ 
                "SELECT Cantidad, Cotizacion, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op "& _ 
                "WHERE (Fecha BETWEEN ? AND ?) GROUP BY Fecha"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p200DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p207TableAdapter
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
            tableMapping.DataSetTable = "p207"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT DatePart('m', Fecha) AS mes, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS "& _ 
                "Cantidad2, SUM(Cantidad * Cotizacion) AS ImporteCaptura FROM (SELECT Cantidad, Cotizacion, Fecha "& _ 
                "FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, "& _ 
                "Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) "& _ 
                "GROUP BY DatePart('m', Fecha)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p207DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p212TableAdapter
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
            tableMapping.DataSetTable = "p212"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT gr.InstMonet, COUNT(*) AS NumOp, SUM(op.Cantidad * op.Cotizacion / 19.23) AS Cantidad2 FROM "& _ 
                "((SELECT NumeroDivisa, Cantidad, Cotizacion, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN "& _ 
                "('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, Fecha FROM tMovtos WHERE (Cancelado "& _ 
                "= 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN tDivisas di ON op.NumeroDivisa = di.NumeroDivisa) INNER "& _ 
                "JOIN tGrupos gr ON di.ClaveGrupo = gr.ClaveGrupo WHERE (op.Fecha BETWEEN ? AND ?) GROUP BY "& _ 
                "gr.InstMonet"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p212DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p222TableAdapter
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
            tableMapping.DataSetTable = "p222"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT di.Divisa, COUNT(*) AS NumOp, SUM(op.Cantidad) AS Cantidad FROM (SELECT NumeroDivisa, "& _ 
                "Cantidad, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT "& _ 
                "NumeroDivisa, Cantidad, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER "& _ 
                "JOIN tDivisas di ON op.NumeroDivisa = di.NumeroDivisa WHERE (op.Fecha BETWEEN ? AND ?) AND "& _ 
                "(di.Pagare = 1) GROUP BY di.Divisa"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p222DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
