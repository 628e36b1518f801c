Namespace priroLorDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p175TableAdapter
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
            tableMapping.DataSetTable = "p175"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2, "& _ 
                "SUM(Cantidad * Cotizacion) AS ImporteCaptura FROM (SELECT Cantidad, Cotizacion, ClaveCliente, Fecha "& _ 
                "FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, "& _ 
                "ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha "& _ 
                "BETWEEN ? AND ?) AND (ClaveCliente <> '10000000') GROUP BY ClaveCliente"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p175DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p175bTableAdapter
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
            tableMapping.DataSetTable = "p175b"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, DatePart('m', Fecha) AS mes, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / "& _ 
                "19.23) AS Cantidad2 FROM (SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha "& _ 
                "FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) AND "& _ 
                "(ClaveCliente <> '10000000') GROUP BY ClaveCliente, DatePart('m', Fecha)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p175bDataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p175cTableAdapter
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
            tableMapping.DataSetTable = "p175c"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, NumeroDivisa, COUNT(*) AS NumOp, SUM(Cantidad) AS Cantidad FROM (SELECT "& _ 
                "NumeroDivisa, Cantidad, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', "& _ 
                "'V')) UNION ALL SELECT NumeroDivisa, Cantidad, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = "& _ 
                "0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) AND (ClaveCliente <> '10000000') GROUP "& _ 
                "BY ClaveCliente, NumeroDivisa"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p175cDataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p180TableAdapter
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
            tableMapping.DataSetTable = "p180"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, COUNT(*) AS NumOp, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2 FROM (SELECT "& _ 
                "Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', "& _ 
                "'V')) UNION ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) "& _ 
                "AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) AND (ClaveCliente <> '10000000') GROUP BY "& _ 
                "ClaveCliente HAVING (SUM(Cantidad * Cotizacion / 19.23) >= 10000)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p180DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p185TableAdapter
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
            tableMapping.DataSetTable = "p185"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT ClaveCliente, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2 FROM (SELECT Cantidad, "& _ 
                "Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION "& _ 
                "ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN "& _ 
                "('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) AND (ClaveCliente <> '10000000') GROUP BY ClaveCliente "& _ 
                "HAVING (COUNT(*) = 1)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p185DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
