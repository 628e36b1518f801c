Partial Public Class priroLorDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablep39 = CType(MyBase.Tables("p39"),p39DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep39) Is Nothing) Then
                Me.tablep39.InitVars()
            End If
        End If
        Me.tableRazonS = CType(MyBase.Tables("RazonS"),RazonSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRazonS) Is Nothing) Then
                Me.tableRazonS.InitVars()
            End If
        End If
        Me.tablep54 = CType(MyBase.Tables("p54"),p54DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep54) Is Nothing) Then
                Me.tablep54.InitVars()
            End If
        End If
        Me.tablep55 = CType(MyBase.Tables("p55"),p55DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep55) Is Nothing) Then
                Me.tablep55.InitVars()
            End If
        End If
        Me.tablep56 = CType(MyBase.Tables("p56"),p56DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep56) Is Nothing) Then
                Me.tablep56.InitVars()
            End If
        End If
        Me.tablep0 = CType(MyBase.Tables("p0"),p0DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep0) Is Nothing) Then
                Me.tablep0.InitVars()
            End If
        End If
        Me.tablep61 = CType(MyBase.Tables("p61"),p61DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep61) Is Nothing) Then
                Me.tablep61.InitVars()
            End If
        End If
        Me.tablep63 = CType(MyBase.Tables("p63"),p63DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep63) Is Nothing) Then
                Me.tablep63.InitVars()
            End If
        End If
        Me.tablep6465 = CType(MyBase.Tables("p6465"),p6465DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep6465) Is Nothing) Then
                Me.tablep6465.InitVars()
            End If
        End If
        Me.tablep66 = CType(MyBase.Tables("p66"),p66DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep66) Is Nothing) Then
                Me.tablep66.InitVars()
            End If
        End If
        Me.tablep69 = CType(MyBase.Tables("p69"),p69DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep69) Is Nothing) Then
                Me.tablep69.InitVars()
            End If
        End If
        Me.tablep71 = CType(MyBase.Tables("p71"),p71DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep71) Is Nothing) Then
                Me.tablep71.InitVars()
            End If
        End If
        Me.tablep73 = CType(MyBase.Tables("p73"),p73DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep73) Is Nothing) Then
                Me.tablep73.InitVars()
            End If
        End If
        Me.tablep75 = CType(MyBase.Tables("p75"),p75DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep75) Is Nothing) Then
                Me.tablep75.InitVars()
            End If
        End If
        Me.tablep76 = CType(MyBase.Tables("p76"),p76DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep76) Is Nothing) Then
                Me.tablep76.InitVars()
            End If
        End If
        Me.tablep78 = CType(MyBase.Tables("p78"),p78DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep78) Is Nothing) Then
                Me.tablep78.InitVars()
            End If
        End If
        Me.tablep83 = CType(MyBase.Tables("p83"),p83DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep83) Is Nothing) Then
                Me.tablep83.InitVars()
            End If
        End If
        Me.tablep85 = CType(MyBase.Tables("p85"),p85DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep85) Is Nothing) Then
                Me.tablep85.InitVars()
            End If
        End If
        Me.tablep87 = CType(MyBase.Tables("p87"),p87DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep87) Is Nothing) Then
                Me.tablep87.InitVars()
            End If
        End If
        Me.tablep88 = CType(MyBase.Tables("p88"),p88DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep88) Is Nothing) Then
                Me.tablep88.InitVars()
            End If
        End If
        Me.tableP91 = CType(MyBase.Tables("P91"),P91DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP91) Is Nothing) Then
                Me.tableP91.InitVars()
            End If
        End If
        Me.tablep94 = CType(MyBase.Tables("p94"),p94DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep94) Is Nothing) Then
                Me.tablep94.InitVars()
            End If
        End If
        Me.tablep112 = CType(MyBase.Tables("p112"),p112DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep112) Is Nothing) Then
                Me.tablep112.InitVars()
            End If
        End If
        Me.tablep127 = CType(MyBase.Tables("p127"),p127DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep127) Is Nothing) Then
                Me.tablep127.InitVars()
            End If
        End If
        Me.tablep130 = CType(MyBase.Tables("p130"),p130DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep130) Is Nothing) Then
                Me.tablep130.InitVars()
            End If
        End If
        Me.tablep131 = CType(MyBase.Tables("p131"),p131DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep131) Is Nothing) Then
                Me.tablep131.InitVars()
            End If
        End If
        Me.tablep139 = CType(MyBase.Tables("p139"),p139DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep139) Is Nothing) Then
                Me.tablep139.InitVars()
            End If
        End If
        Me.tablep151 = CType(MyBase.Tables("p151"),p151DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep151) Is Nothing) Then
                Me.tablep151.InitVars()
            End If
        End If
        Me.tablep190 = CType(MyBase.Tables("p190"),p190DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep190) Is Nothing) Then
                Me.tablep190.InitVars()
            End If
        End If
        Me.tablep195 = CType(MyBase.Tables("p195"),p195DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep195) Is Nothing) Then
                Me.tablep195.InitVars()
            End If
        End If
        Me.tablep200 = CType(MyBase.Tables("p200"),p200DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep200) Is Nothing) Then
                Me.tablep200.InitVars()
            End If
        End If
        Me.tablep207 = CType(MyBase.Tables("p207"),p207DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep207) Is Nothing) Then
                Me.tablep207.InitVars()
            End If
        End If
        Me.tablep214 = CType(MyBase.Tables("p214"),p214DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep214) Is Nothing) Then
                Me.tablep214.InitVars()
            End If
        End If
        Me.tablep139bkp = CType(MyBase.Tables("p139bkp"),p139bkpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep139bkp) Is Nothing) Then
                Me.tablep139bkp.InitVars()
            End If
        End If
        Me.tablep75b = CType(MyBase.Tables("p75b"),p75bDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep75b) Is Nothing) Then
                Me.tablep75b.InitVars()
            End If
        End If
        Me.tablep1301 = CType(MyBase.Tables("p1301"),p1301DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep1301) Is Nothing) Then
                Me.tablep1301.InitVars()
            End If
        End If
        Me.tablep214d = CType(MyBase.Tables("p214d"),p214dDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep214d) Is Nothing) Then
                Me.tablep214d.InitVars()
            End If
        End If
        Me.tablep169 = CType(MyBase.Tables("p169"),p169DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep169) Is Nothing) Then
                Me.tablep169.InitVars()
            End If
        End If
        Me.tablep170 = CType(MyBase.Tables("p170"),p170DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep170) Is Nothing) Then
                Me.tablep170.InitVars()
            End If
        End If
        Me.tablep175 = CType(MyBase.Tables("p175"),p175DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep175) Is Nothing) Then
                Me.tablep175.InitVars()
            End If
        End If
        Me.tablep175b = CType(MyBase.Tables("p175b"),p175bDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep175b) Is Nothing) Then
                Me.tablep175b.InitVars()
            End If
        End If
        Me.tablep180 = CType(MyBase.Tables("p180"),p180DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep180) Is Nothing) Then
                Me.tablep180.InitVars()
            End If
        End If
        Me.tablep185 = CType(MyBase.Tables("p185"),p185DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep185) Is Nothing) Then
                Me.tablep185.InitVars()
            End If
        End If
        Me.tablep175c = CType(MyBase.Tables("p175c"),p175cDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep175c) Is Nothing) Then
                Me.tablep175c.InitVars()
            End If
        End If
        Me.tableRazonS1 = CType(MyBase.Tables("RazonS1"),RazonS1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRazonS1) Is Nothing) Then
                Me.tableRazonS1.InitVars()
            End If
        End If
        Me.tablep131_1 = CType(MyBase.Tables("p131_1"),p131_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep131_1) Is Nothing) Then
                Me.tablep131_1.InitVars()
            End If
        End If
        Me.tablep139_1 = CType(MyBase.Tables("p139_1"),p139_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep139_1) Is Nothing) Then
                Me.tablep139_1.InitVars()
            End If
        End If
        Me.tablep151_1 = CType(MyBase.Tables("p151_1"),p151_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep151_1) Is Nothing) Then
                Me.tablep151_1.InitVars()
            End If
        End If
        Me.tablep94_1 = CType(MyBase.Tables("p94_1"),p94_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep94_1) Is Nothing) Then
                Me.tablep94_1.InitVars()
            End If
        End If
        Me.tablep53_1 = CType(MyBase.Tables("p53_1"),p53_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep53_1) Is Nothing) Then
                Me.tablep53_1.InitVars()
            End If
        End If
        Me.tablep61_1 = CType(MyBase.Tables("p61_1"),p61_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep61_1) Is Nothing) Then
                Me.tablep61_1.InitVars()
            End If
        End If
        Me.tablep127_1 = CType(MyBase.Tables("p127_1"),p127_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep127_1) Is Nothing) Then
                Me.tablep127_1.InitVars()
            End If
        End If
        Me.tablep1301_1 = CType(MyBase.Tables("p1301_1"),p1301_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep1301_1) Is Nothing) Then
                Me.tablep1301_1.InitVars()
            End If
        End If
        Me.tablep116 = CType(MyBase.Tables("p116"),p116DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep116) Is Nothing) Then
                Me.tablep116.InitVars()
            End If
        End If
        Me.tablep116_1 = CType(MyBase.Tables("p116_1"),p116_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep116_1) Is Nothing) Then
                Me.tablep116_1.InitVars()
            End If
        End If
        Me.tablep212 = CType(MyBase.Tables("p212"),p212DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep212) Is Nothing) Then
                Me.tablep212.InitVars()
            End If
        End If
        Me.tablep222 = CType(MyBase.Tables("p222"),p222DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep222) Is Nothing) Then
                Me.tablep222.InitVars()
            End If
        End If
        Me.tablep2001 = CType(MyBase.Tables("p2001"),p2001DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep2001) Is Nothing) Then
                Me.tablep2001.InitVars()
            End If
        End If
        Me.tablep106 = CType(MyBase.Tables("p106"),p106DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep106) Is Nothing) Then
                Me.tablep106.InitVars()
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "priroLorDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/priroLorDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablep39 = New p39DataTable()
        MyBase.Tables.Add(Me.tablep39)
        Me.tableRazonS = New RazonSDataTable()
        MyBase.Tables.Add(Me.tableRazonS)
        Me.tablep54 = New p54DataTable()
        MyBase.Tables.Add(Me.tablep54)
        Me.tablep55 = New p55DataTable()
        MyBase.Tables.Add(Me.tablep55)
        Me.tablep56 = New p56DataTable()
        MyBase.Tables.Add(Me.tablep56)
        Me.tablep0 = New p0DataTable()
        MyBase.Tables.Add(Me.tablep0)
        Me.tablep61 = New p61DataTable()
        MyBase.Tables.Add(Me.tablep61)
        Me.tablep63 = New p63DataTable()
        MyBase.Tables.Add(Me.tablep63)
        Me.tablep6465 = New p6465DataTable()
        MyBase.Tables.Add(Me.tablep6465)
        Me.tablep66 = New p66DataTable()
        MyBase.Tables.Add(Me.tablep66)
        Me.tablep69 = New p69DataTable()
        MyBase.Tables.Add(Me.tablep69)
        Me.tablep71 = New p71DataTable()
        MyBase.Tables.Add(Me.tablep71)
        Me.tablep73 = New p73DataTable()
        MyBase.Tables.Add(Me.tablep73)
        Me.tablep75 = New p75DataTable()
        MyBase.Tables.Add(Me.tablep75)
        Me.tablep76 = New p76DataTable()
        MyBase.Tables.Add(Me.tablep76)
        Me.tablep78 = New p78DataTable()
        MyBase.Tables.Add(Me.tablep78)
        Me.tablep83 = New p83DataTable()
        MyBase.Tables.Add(Me.tablep83)
        Me.tablep85 = New p85DataTable()
        MyBase.Tables.Add(Me.tablep85)
        Me.tablep87 = New p87DataTable()
        MyBase.Tables.Add(Me.tablep87)
        Me.tablep88 = New p88DataTable()
        MyBase.Tables.Add(Me.tablep88)
        Me.tableP91 = New P91DataTable()
        MyBase.Tables.Add(Me.tableP91)
        Me.tablep94 = New p94DataTable()
        MyBase.Tables.Add(Me.tablep94)
        Me.tablep112 = New p112DataTable()
        MyBase.Tables.Add(Me.tablep112)
        Me.tablep127 = New p127DataTable()
        MyBase.Tables.Add(Me.tablep127)
        Me.tablep130 = New p130DataTable()
        MyBase.Tables.Add(Me.tablep130)
        Me.tablep131 = New p131DataTable()
        MyBase.Tables.Add(Me.tablep131)
        Me.tablep139 = New p139DataTable()
        MyBase.Tables.Add(Me.tablep139)
        Me.tablep151 = New p151DataTable()
        MyBase.Tables.Add(Me.tablep151)
        Me.tablep190 = New p190DataTable()
        MyBase.Tables.Add(Me.tablep190)
        Me.tablep195 = New p195DataTable()
        MyBase.Tables.Add(Me.tablep195)
        Me.tablep200 = New p200DataTable()
        MyBase.Tables.Add(Me.tablep200)
        Me.tablep207 = New p207DataTable()
        MyBase.Tables.Add(Me.tablep207)
        Me.tablep214 = New p214DataTable()
        MyBase.Tables.Add(Me.tablep214)
        Me.tablep139bkp = New p139bkpDataTable()
        MyBase.Tables.Add(Me.tablep139bkp)
        Me.tablep75b = New p75bDataTable()
        MyBase.Tables.Add(Me.tablep75b)
        Me.tablep1301 = New p1301DataTable()
        MyBase.Tables.Add(Me.tablep1301)
        Me.tablep214d = New p214dDataTable()
        MyBase.Tables.Add(Me.tablep214d)
        Me.tablep169 = New p169DataTable()
        MyBase.Tables.Add(Me.tablep169)
        Me.tablep170 = New p170DataTable()
        MyBase.Tables.Add(Me.tablep170)
        Me.tablep175 = New p175DataTable()
        MyBase.Tables.Add(Me.tablep175)
        Me.tablep175b = New p175bDataTable()
        MyBase.Tables.Add(Me.tablep175b)
        Me.tablep180 = New p180DataTable()
        MyBase.Tables.Add(Me.tablep180)
        Me.tablep185 = New p185DataTable()
        MyBase.Tables.Add(Me.tablep185)
        Me.tablep175c = New p175cDataTable()
        MyBase.Tables.Add(Me.tablep175c)
        Me.tableRazonS1 = New RazonS1DataTable()
        MyBase.Tables.Add(Me.tableRazonS1)
        Me.tablep131_1 = New p131_1DataTable()
        MyBase.Tables.Add(Me.tablep131_1)
        Me.tablep139_1 = New p139_1DataTable()
        MyBase.Tables.Add(Me.tablep139_1)
        Me.tablep151_1 = New p151_1DataTable()
        MyBase.Tables.Add(Me.tablep151_1)
        Me.tablep94_1 = New p94_1DataTable()
        MyBase.Tables.Add(Me.tablep94_1)
        Me.tablep53_1 = New p53_1DataTable()
        MyBase.Tables.Add(Me.tablep53_1)
        Me.tablep61_1 = New p61_1DataTable()
        MyBase.Tables.Add(Me.tablep61_1)
        Me.tablep127_1 = New p127_1DataTable()
        MyBase.Tables.Add(Me.tablep127_1)
        Me.tablep1301_1 = New p1301_1DataTable()
        MyBase.Tables.Add(Me.tablep1301_1)
        Me.tablep116 = New p116DataTable()
        MyBase.Tables.Add(Me.tablep116)
        Me.tablep116_1 = New p116_1DataTable()
        MyBase.Tables.Add(Me.tablep116_1)
        Me.tablep212 = New p212DataTable()
        MyBase.Tables.Add(Me.tablep212)
        Me.tablep222 = New p222DataTable()
        MyBase.Tables.Add(Me.tablep222)
        Me.tablep2001 = New p2001DataTable()
        MyBase.Tables.Add(Me.tablep2001)
        Me.tablep106 = New p106DataTable()
        MyBase.Tables.Add(Me.tablep106)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep39() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRazonS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep54() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep55() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep56() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep0() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep61() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep63() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep6465() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep66() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep69() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep71() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep73() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep75() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep76() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep78() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep83() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep85() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep87() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep88() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeP91() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep94() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep112() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep127() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep130() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep131() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep139() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep151() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep190() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep195() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep200() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep207() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep214() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep139bkp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep75b() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep1301() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep214d() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep169() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep170() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep175() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep175b() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep180() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep185() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep175c() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRazonS1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep131_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep139_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep151_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep94_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep53_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep61_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep127_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep1301_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Private tablep39 As p39DataTable
    
    Private tableRazonS As RazonSDataTable
    
    Private tablep54 As p54DataTable
    
    Private tablep55 As p55DataTable
    
    Private tablep56 As p56DataTable
    
    Private tablep0 As p0DataTable
    
    Private tablep61 As p61DataTable
    
    Private tablep63 As p63DataTable
    
    Private tablep6465 As p6465DataTable
    
    Private tablep66 As p66DataTable
    
    Private tablep69 As p69DataTable
    
    Private tablep71 As p71DataTable
    
    Private tablep73 As p73DataTable
    
    Private tablep75 As p75DataTable
    
    Private tablep76 As p76DataTable
    
    Private tablep78 As p78DataTable
    
    Private tablep83 As p83DataTable
    
    Private tablep85 As p85DataTable
    
    Private tablep87 As p87DataTable
    
    Private tablep88 As p88DataTable
    
    Private tableP91 As P91DataTable
    
    Private tablep94 As p94DataTable
    
    Private tablep112 As p112DataTable
    
    Private tablep127 As p127DataTable
    
    Private tablep130 As p130DataTable
    
    Private tablep131 As p131DataTable
    
    Private tablep139 As p139DataTable
    
    Private tablep151 As p151DataTable
    
    Private tablep190 As p190DataTable
    
    Private tablep195 As p195DataTable
    
    Private tablep200 As p200DataTable
    
    Private tablep207 As p207DataTable
    
    Private tablep214 As p214DataTable
    
    Private tablep139bkp As p139bkpDataTable
    
    Private tablep75b As p75bDataTable
    
    Private tablep1301 As p1301DataTable
    
    Private tablep214d As p214dDataTable
    
    Private tablep169 As p169DataTable
    
    Private tablep170 As p170DataTable
    
    Private tablep175 As p175DataTable
    
    Private tablep175b As p175bDataTable
    
    Private tablep180 As p180DataTable
    
    Private tablep185 As p185DataTable
    
    Private tablep175c As p175cDataTable
    
    Private tableRazonS1 As RazonS1DataTable
    
    Private tablep131_1 As p131_1DataTable
    
    Private tablep139_1 As p139_1DataTable
    
    Private tablep151_1 As p151_1DataTable
    
    Private tablep94_1 As p94_1DataTable
    
    Private tablep53_1 As p53_1DataTable
    
    Private tablep61_1 As p61_1DataTable
    
    Private tablep127_1 As p127_1DataTable
    
    Private tablep1301_1 As p1301_1DataTable
    
    Private tablep116 As p116DataTable
    
    Private tablep116_1 As p116_1DataTable
    
    Private tablep212 As p212DataTable
    
    Private tablep222 As p222DataTable
    
    Private tablep2001 As p2001DataTable
    
    Private tablep106 As p106DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property RazonS() As RazonSDataTable
        Get
            Return Me.tableRazonS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p54() As p54DataTable
        Get
            Return Me.tablep54
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p55() As p55DataTable
        Get
            Return Me.tablep55
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p56() As p56DataTable
        Get
            Return Me.tablep56
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p0() As p0DataTable
        Get
            Return Me.tablep0
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p61() As p61DataTable
        Get
            Return Me.tablep61
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p63() As p63DataTable
        Get
            Return Me.tablep63
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p6465() As p6465DataTable
        Get
            Return Me.tablep6465
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p66() As p66DataTable
        Get
            Return Me.tablep66
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p69() As p69DataTable
        Get
            Return Me.tablep69
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p71() As p71DataTable
        Get
            Return Me.tablep71
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p73() As p73DataTable
        Get
            Return Me.tablep73
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p75() As p75DataTable
        Get
            Return Me.tablep75
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p76() As p76DataTable
        Get
            Return Me.tablep76
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p78() As p78DataTable
        Get
            Return Me.tablep78
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p83() As p83DataTable
        Get
            Return Me.tablep83
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p85() As p85DataTable
        Get
            Return Me.tablep85
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p87() As p87DataTable
        Get
            Return Me.tablep87
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p88() As p88DataTable
        Get
            Return Me.tablep88
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property P91() As P91DataTable
        Get
            Return Me.tableP91
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p94() As p94DataTable
        Get
            Return Me.tablep94
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p112() As p112DataTable
        Get
            Return Me.tablep112
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p127() As p127DataTable
        Get
            Return Me.tablep127
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p130() As p130DataTable
        Get
            Return Me.tablep130
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p131() As p131DataTable
        Get
            Return Me.tablep131
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p139() As p139DataTable
        Get
            Return Me.tablep139
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p151() As p151DataTable
        Get
            Return Me.tablep151
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p190() As p190DataTable
        Get
            Return Me.tablep190
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p195() As p195DataTable
        Get
            Return Me.tablep195
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p200() As p200DataTable
        Get
            Return Me.tablep200
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p207() As p207DataTable
        Get
            Return Me.tablep207
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p214() As p214DataTable
        Get
            Return Me.tablep214
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p75b() As p75bDataTable
        Get
            Return Me.tablep75b
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p1301() As p1301DataTable
        Get
            Return Me.tablep1301
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p214d() As p214dDataTable
        Get
            Return Me.tablep214d
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p170() As p170DataTable
        Get
            Return Me.tablep170
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p175() As p175DataTable
        Get
            Return Me.tablep175
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p175b() As p175bDataTable
        Get
            Return Me.tablep175b
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p180() As p180DataTable
        Get
            Return Me.tablep180
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p185() As p185DataTable
        Get
            Return Me.tablep185
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p175c() As p175cDataTable
        Get
            Return Me.tablep175c
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property RazonS1() As RazonS1DataTable
        Get
            Return Me.tableRazonS1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p131_1() As p131_1DataTable
        Get
            Return Me.tablep131_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p139_1() As p139_1DataTable
        Get
            Return Me.tablep139_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p151_1() As p151_1DataTable
        Get
            Return Me.tablep151_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p94_1() As p94_1DataTable
        Get
            Return Me.tablep94_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p53_1() As p53_1DataTable
        Get
            Return Me.tablep53_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p61_1() As p61_1DataTable
        Get
            Return Me.tablep61_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p127_1() As p127_1DataTable
        Get
            Return Me.tablep127_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p1301_1() As p1301_1DataTable
        Get
            Return Me.tablep1301_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p116() As p116DataTable
        Get
            Return Me.tablep116
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p116_1() As p116_1DataTable
        Get
            Return Me.tablep116_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p212() As p212DataTable
        Get
            Return Me.tablep212
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p222() As p222DataTable
        Get
            Return Me.tablep222
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property p106() As p106DataTable
        Get
            Return Me.tablep106
        End Get
    End Property
    
    Partial Public Class p39DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p39"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
    End Class
    
    Partial Public Class RazonSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RazonS"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("RazonSocial", GetType(String))
        End Sub
    End Class
    
    Partial Public Class p54DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p54"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumClientes", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p55DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p55"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("SumOP", GetType(Double))
            MyBase.Columns.Add("SumIC", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p56DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p56"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("SumOP", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p0DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p0"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("Folio", GetType(Integer))
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cotizacion", GetType(Double))
            MyBase.Columns.Add("cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p61DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p61"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p63DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p63"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p6465DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p6465"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Sector", GetType(String))
        End Sub
    End Class
    
    Partial Public Class p66DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p66"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p69DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p69"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p71DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p71"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p73DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p73"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p75DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p75"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p76DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p76"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
        End Sub
    End Class
    
    Partial Public Class p78DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p78"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p83DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p83"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
        End Sub
    End Class
    
    Partial Public Class p85DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p85"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p87DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p87"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p88DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p88"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
        End Sub
    End Class
    
    Partial Public Class P91DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "P91"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Divisa", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p94DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p94"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Tipo", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p112DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p112"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p127DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p127"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p130DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p130"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
        End Sub
    End Class
    
    Partial Public Class p131DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p131"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p139DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p139"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("Divisa", GetType(String))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p151DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p151"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("Folio", GetType(Integer))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Tipo", GetType(String))
            MyBase.Columns.Add("Cantidad", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p190DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p190"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("InstMonet", GetType(String))
            MyBase.Columns.Add("NumDivisas", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p195DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p195"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("NumClientes", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p200DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p200"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p207DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p207"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p214DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p214"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("Folio", GetType(Integer))
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p139bkpDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p139bkp"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
    End Class
    
    Partial Public Class p75bDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p75b"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Divisa", GetType(String))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("Expr1", GetType(String))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p1301DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p1301"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("Extranjero", GetType(Integer))
            MyBase.Columns.Add("Fideicomiso", GetType(Integer))
            MyBase.Columns.Add("Hora", GetType(String))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p214dDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p214d"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p169DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p169"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
    End Class
    
    Partial Public Class p170DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p170"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("NumClientes", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p175DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p175"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p175bDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p175b"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p180DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p180"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p185DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p185"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p175cDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p175c"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumeroDivisa", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class RazonS1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RazonS1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("RazonSocial", GetType(String))
            MyBase.Columns.Add("RFC", GetType(String))
        End Sub
    End Class
    
    Partial Public Class p131_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p131_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Sector", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p139_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p139_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p151_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p151_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p94_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p94_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("Tipo", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p53_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p53_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumClientes", GetType(Integer))
        End Sub
    End Class
    
    Partial Public Class p61_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p61_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p127_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p127_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p1301_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p1301_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("mes", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
            MyBase.Columns.Add("ImporteCaptura", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p116DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p116"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Fecha", GetType(Date))
            MyBase.Columns.Add("Folio", GetType(Integer))
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p116_1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p116_1"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ClaveCliente", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p212DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p212"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("InstMonet", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p222DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p222"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Divisa", GetType(String))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad", GetType(Double))
        End Sub
    End Class
    
    Partial Public Class p2001DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p2001"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
    End Class
    
    Partial Public Class p106DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p106"
            Me.InitClass
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("PersonaMoral", GetType(Integer))
            MyBase.Columns.Add("NumOp", GetType(Integer))
            MyBase.Columns.Add("Cantidad2", GetType(Double))
        End Sub
    End Class
    
End Class
