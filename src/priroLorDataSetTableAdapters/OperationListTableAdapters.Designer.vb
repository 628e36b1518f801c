Namespace priroLorDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class p66TableAdapter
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
            tableMapping.DataSetTable = "p66"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT op.Fecha, op.ClaveCliente, op.NumeroDivisa, op.Cantidad, op.Cantidad * op.Cotizacion / 19.23 "& _ 
                "AS Cantidad2 FROM (((SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces "& _ 
                "WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, "& _ 
                "ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN "& _ 
                "tCliente cl ON op.ClaveCliente = cl.ClaveCliente) INNER JOIN tDivisas di ON op.NumeroDivisa = "& _ 
                "di.NumeroDivisa) INNER JOIN tGrupos gr ON di.ClaveGrupo = gr.ClaveGrupo WHERE (op.Fecha BETWEEN ? "& _ 
                "AND ?) AND (op.ClaveCliente <> '10000000') AND (gr.InstMonet = '01') AND (cl.Extranjero = 1)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p66DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p116TableAdapter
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
            tableMapping.DataSetTable = "p116"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT Fecha, Folio, ClaveCliente, SUM(Cantidad * Cotizacion / 19.23) AS Cantidad2 FROM (SELECT "& _ 
                "Cantidad, Cotizacion, ClaveCliente, Fecha, Folio FROM tProces WHERE (Cancelado = 0) AND (Tipo IN "& _ 
                "('C', 'V')) UNION ALL SELECT Cantidad, Cotizacion, ClaveCliente, Fecha, Folio FROM tMovtos WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) GROUP BY Fecha, Folio, "& _ 
                "ClaveCliente HAVING (SUM(Cantidad * Cotizacion / 19.23) >= 10000)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p116DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p127TableAdapter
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
            tableMapping.DataSetTable = "p127"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT op.Fecha, op.ClaveCliente, op.Cantidad, op.Cantidad * op.Cotizacion AS ImporteCaptura FROM "& _ 
                "(((SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE (Cancelado = 0) "& _ 
                "AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha "& _ 
                "FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN tCliente cl ON "& _ 
                "op.ClaveCliente = cl.ClaveCliente) INNER JOIN tDivisas di ON op.NumeroDivisa = di.NumeroDivisa) "& _ 
                "INNER JOIN tGrupos gr ON di.ClaveGrupo = gr.ClaveGrupo WHERE (op.Fecha BETWEEN ? AND ?) AND "& _ 
                "(op.ClaveCliente <> '10000000') AND (gr.InstMonet = '01') AND (cl.PersonaMoral = 0)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p127DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p139TableAdapter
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
            tableMapping.DataSetTable = "p139"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT op.Fecha, di.Divisa, op.ClaveCliente, op.Cantidad, op.Cantidad * op.Cotizacion / 19.23 AS "& _ 
                "Cantidad2 FROM (SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha FROM tProces WHERE "& _ 
                "(Cancelado = 0) AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, "& _ 
                "ClaveCliente, Fecha FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op INNER JOIN "& _ 
                "tDivisas di ON op.NumeroDivisa = di.NumeroDivisa WHERE (op.Fecha BETWEEN ? AND ?) AND "& _ 
                "(op.NumeroDivisa NOT IN (1, 2))"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p139DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p151TableAdapter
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
            tableMapping.DataSetTable = "p151"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT Fecha, Folio, ClaveCliente, Tipo, Cantidad FROM (SELECT Fecha, Folio, ClaveCliente, Tipo, "& _ 
                "Cantidad FROM tProces WHERE (Cancelado = 1) AND (Tipo IN ('C', 'V')) UNION ALL SELECT Fecha, Folio, "& _ 
                "ClaveCliente, Tipo, Cantidad FROM tMovtos WHERE (Cancelado = 1) AND (Tipo IN ('C', 'V'))) op WHERE "& _ 
                "(Fecha BETWEEN ? AND ?)"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p151DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
    Public Class p214TableAdapter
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
            tableMapping.DataSetTable = "p214"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._adapter.SelectCommand.Connection.ConnectionString = Global.CuestionarioCNBV_2023.My.MySettings.Default.priroLorConnectionString
            Me._adapter.SelectCommand.CommandText = "SELECT Fecha, Folio, NumeroDivisa, Cantidad, Cantidad * Cotizacion AS ImporteCaptura FROM (SELECT "& _ 
                "NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha, Folio FROM tProces WHERE (Cancelado = 0) "& _ 
                "AND (Tipo IN ('C', 'V')) UNION ALL SELECT NumeroDivisa, Cantidad, Cotizacion, ClaveCliente, Fecha, "& _ 
                "Folio FROM tMovtos WHERE (Cancelado = 0) AND (Tipo IN ('C', 'V'))) op WHERE (Fecha BETWEEN ? AND ?) "& _ 
                "AND (ClaveCliente = '10000000')"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Fecha1", Global.System.Data.OleDb.OleDbType.[DBDate], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As priroLorDataSet.p214DataTable, ByVal Fecha As Date, ByVal Fecha1 As Date) As Integer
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
