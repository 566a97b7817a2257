Option Strict Off
Option Explicit On

Partial Public Class MyDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AP")) Is Nothing) Then
                MyBase.Tables.Add(New APDataTable(ds.Tables("AP")))
            End If
            If (Not (ds.Tables("AR")) Is Nothing) Then
                MyBase.Tables.Add(New ARDataTable(ds.Tables("AR")))
            End If
            If (Not (ds.Tables("BRANCH")) Is Nothing) Then
                MyBase.Tables.Add(New BRANCHDataTable(ds.Tables("BRANCH")))
            End If
            If (Not (ds.Tables("CI_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New CI_DETAILSDataTable(ds.Tables("CI_DETAILS")))
            End If
            If (Not (ds.Tables("CI_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New CI_MASTERDataTable(ds.Tables("CI_MASTER")))
            End If
            If (Not (ds.Tables("CN_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New CN_DETAILSDataTable(ds.Tables("CN_DETAILS")))
            End If
            If (Not (ds.Tables("CN_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New CN_MASTERDataTable(ds.Tables("CN_MASTER")))
            End If
            If (Not (ds.Tables("COA")) Is Nothing) Then
                MyBase.Tables.Add(New COADataTable(ds.Tables("COA")))
            End If
            If (Not (ds.Tables("CUST_MATCH")) Is Nothing) Then
                MyBase.Tables.Add(New CUST_MATCHDataTable(ds.Tables("CUST_MATCH")))
            End If
            If (Not (ds.Tables("DEPT")) Is Nothing) Then
                MyBase.Tables.Add(New DEPTDataTable(ds.Tables("DEPT")))
            End If
            If (Not (ds.Tables("DN_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New DN_DETAILSDataTable(ds.Tables("DN_DETAILS")))
            End If
            If (Not (ds.Tables("DN_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New DN_MASTERDataTable(ds.Tables("DN_MASTER")))
            End If
            If (Not (ds.Tables("FA")) Is Nothing) Then
                MyBase.Tables.Add(New FADataTable(ds.Tables("FA")))
            End If
            If (Not (ds.Tables("GL")) Is Nothing) Then
                MyBase.Tables.Add(New GLDataTable(ds.Tables("GL")))
            End If
            If (Not (ds.Tables("GL_REP")) Is Nothing) Then
                MyBase.Tables.Add(New GL_REPDataTable(ds.Tables("GL_REP")))
            End If
            If (Not (ds.Tables("JV_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New JV_DETAILSDataTable(ds.Tables("JV_DETAILS")))
            End If
            If (Not (ds.Tables("JV_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New JV_MASTERDataTable(ds.Tables("JV_MASTER")))
            End If
            If (Not (ds.Tables("PV_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New PV_DETAILSDataTable(ds.Tables("PV_DETAILS")))
            End If
            If (Not (ds.Tables("PV_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New PV_MASTERDataTable(ds.Tables("PV_MASTER")))
            End If
            If (Not (ds.Tables("ReportDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDetailsDataTable(ds.Tables("ReportDetails")))
            End If
            If (Not (ds.Tables("RV_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New RV_DETAILSDataTable(ds.Tables("RV_DETAILS")))
            End If
            If (Not (ds.Tables("RV_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New RV_MASTERDataTable(ds.Tables("RV_MASTER")))
            End If
            If (Not (ds.Tables("SI_DETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New SI_DETAILSDataTable(ds.Tables("SI_DETAILS")))
            End If
            If (Not (ds.Tables("SI_MASTER")) Is Nothing) Then
                MyBase.Tables.Add(New SI_MASTERDataTable(ds.Tables("SI_MASTER")))
            End If
            If (Not (ds.Tables("SUPP_MATCH")) Is Nothing) Then
                MyBase.Tables.Add(New SUPP_MATCHDataTable(ds.Tables("SUPP_MATCH")))
            End If
            If (Not (ds.Tables("TB_REP")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REPDataTable(ds.Tables("TB_REP")))
            End If
            If (Not (ds.Tables("TB_REP_CLONE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REP_CLONEDataTable(ds.Tables("TB_REP_CLONE")))
            End If
            If (Not (ds.Tables("USER")) Is Nothing) Then
                MyBase.Tables.Add(New USERDataTable(ds.Tables("USER")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAP = CType(MyBase.Tables("AP"),APDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAP) Is Nothing) Then
                Me.tableAP.InitVars
            End If
        End If
        Me.tableAR = CType(MyBase.Tables("AR"),ARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAR) Is Nothing) Then
                Me.tableAR.InitVars
            End If
        End If
        Me.tableBRANCH = CType(MyBase.Tables("BRANCH"),BRANCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBRANCH) Is Nothing) Then
                Me.tableBRANCH.InitVars
            End If
        End If
        Me.tableCI_DETAILS = CType(MyBase.Tables("CI_DETAILS"),CI_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCI_DETAILS) Is Nothing) Then
                Me.tableCI_DETAILS.InitVars
            End If
        End If
        Me.tableCI_MASTER = CType(MyBase.Tables("CI_MASTER"),CI_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCI_MASTER) Is Nothing) Then
                Me.tableCI_MASTER.InitVars
            End If
        End If
        Me.tableCN_DETAILS = CType(MyBase.Tables("CN_DETAILS"),CN_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCN_DETAILS) Is Nothing) Then
                Me.tableCN_DETAILS.InitVars
            End If
        End If
        Me.tableCN_MASTER = CType(MyBase.Tables("CN_MASTER"),CN_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCN_MASTER) Is Nothing) Then
                Me.tableCN_MASTER.InitVars
            End If
        End If
        Me.tableCOA = CType(MyBase.Tables("COA"),COADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOA) Is Nothing) Then
                Me.tableCOA.InitVars
            End If
        End If
        Me.tableCUST_MATCH = CType(MyBase.Tables("CUST_MATCH"),CUST_MATCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUST_MATCH) Is Nothing) Then
                Me.tableCUST_MATCH.InitVars
            End If
        End If
        Me.tableDEPT = CType(MyBase.Tables("DEPT"),DEPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEPT) Is Nothing) Then
                Me.tableDEPT.InitVars
            End If
        End If
        Me.tableDN_DETAILS = CType(MyBase.Tables("DN_DETAILS"),DN_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDN_DETAILS) Is Nothing) Then
                Me.tableDN_DETAILS.InitVars
            End If
        End If
        Me.tableDN_MASTER = CType(MyBase.Tables("DN_MASTER"),DN_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDN_MASTER) Is Nothing) Then
                Me.tableDN_MASTER.InitVars
            End If
        End If
        Me.tableFA = CType(MyBase.Tables("FA"),FADataTable)
        If (initTable = true) Then
            If (Not (Me.tableFA) Is Nothing) Then
                Me.tableFA.InitVars
            End If
        End If
        Me.tableGL = CType(MyBase.Tables("GL"),GLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGL) Is Nothing) Then
                Me.tableGL.InitVars
            End If
        End If
        Me.tableGL_REP = CType(MyBase.Tables("GL_REP"),GL_REPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGL_REP) Is Nothing) Then
                Me.tableGL_REP.InitVars
            End If
        End If
        Me.tableJV_DETAILS = CType(MyBase.Tables("JV_DETAILS"),JV_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJV_DETAILS) Is Nothing) Then
                Me.tableJV_DETAILS.InitVars
            End If
        End If
        Me.tableJV_MASTER = CType(MyBase.Tables("JV_MASTER"),JV_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJV_MASTER) Is Nothing) Then
                Me.tableJV_MASTER.InitVars
            End If
        End If
        Me.tablePV_DETAILS = CType(MyBase.Tables("PV_DETAILS"),PV_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePV_DETAILS) Is Nothing) Then
                Me.tablePV_DETAILS.InitVars
            End If
        End If
        Me.tablePV_MASTER = CType(MyBase.Tables("PV_MASTER"),PV_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePV_MASTER) Is Nothing) Then
                Me.tablePV_MASTER.InitVars
            End If
        End If
        Me.tableReportDetails = CType(MyBase.Tables("ReportDetails"),ReportDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportDetails) Is Nothing) Then
                Me.tableReportDetails.InitVars
            End If
        End If
        Me.tableRV_DETAILS = CType(MyBase.Tables("RV_DETAILS"),RV_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRV_DETAILS) Is Nothing) Then
                Me.tableRV_DETAILS.InitVars
            End If
        End If
        Me.tableRV_MASTER = CType(MyBase.Tables("RV_MASTER"),RV_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRV_MASTER) Is Nothing) Then
                Me.tableRV_MASTER.InitVars
            End If
        End If
        Me.tableSI_DETAILS = CType(MyBase.Tables("SI_DETAILS"),SI_DETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSI_DETAILS) Is Nothing) Then
                Me.tableSI_DETAILS.InitVars
            End If
        End If
        Me.tableSI_MASTER = CType(MyBase.Tables("SI_MASTER"),SI_MASTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSI_MASTER) Is Nothing) Then
                Me.tableSI_MASTER.InitVars
            End If
        End If
        Me.tableSUPP_MATCH = CType(MyBase.Tables("SUPP_MATCH"),SUPP_MATCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSUPP_MATCH) Is Nothing) Then
                Me.tableSUPP_MATCH.InitVars
            End If
        End If
        Me.tableTB_REP = CType(MyBase.Tables("TB_REP"),TB_REPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_REP) Is Nothing) Then
                Me.tableTB_REP.InitVars
            End If
        End If
        Me.tableTB_REP_CLONE = CType(MyBase.Tables("TB_REP_CLONE"),TB_REP_CLONEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_REP_CLONE) Is Nothing) Then
                Me.tableTB_REP_CLONE.InitVars
            End If
        End If
        Me.tableUSER = CType(MyBase.Tables("USER"),USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUSER) Is Nothing) Then
                Me.tableUSER.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MyDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MyDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAP = New APDataTable()
        MyBase.Tables.Add(Me.tableAP)
        Me.tableAR = New ARDataTable()
        MyBase.Tables.Add(Me.tableAR)
        Me.tableBRANCH = New BRANCHDataTable()
        MyBase.Tables.Add(Me.tableBRANCH)
        Me.tableCI_DETAILS = New CI_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableCI_DETAILS)
        Me.tableCI_MASTER = New CI_MASTERDataTable()
        MyBase.Tables.Add(Me.tableCI_MASTER)
        Me.tableCN_DETAILS = New CN_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableCN_DETAILS)
        Me.tableCN_MASTER = New CN_MASTERDataTable()
        MyBase.Tables.Add(Me.tableCN_MASTER)
        Me.tableCOA = New COADataTable()
        MyBase.Tables.Add(Me.tableCOA)
        Me.tableCUST_MATCH = New CUST_MATCHDataTable()
        MyBase.Tables.Add(Me.tableCUST_MATCH)
        Me.tableDEPT = New DEPTDataTable()
        MyBase.Tables.Add(Me.tableDEPT)
        Me.tableDN_DETAILS = New DN_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableDN_DETAILS)
        Me.tableDN_MASTER = New DN_MASTERDataTable()
        MyBase.Tables.Add(Me.tableDN_MASTER)
        Me.tableFA = New FADataTable()
        MyBase.Tables.Add(Me.tableFA)
        Me.tableGL = New GLDataTable()
        MyBase.Tables.Add(Me.tableGL)
        Me.tableGL_REP = New GL_REPDataTable()
        MyBase.Tables.Add(Me.tableGL_REP)
        Me.tableJV_DETAILS = New JV_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableJV_DETAILS)
        Me.tableJV_MASTER = New JV_MASTERDataTable()
        MyBase.Tables.Add(Me.tableJV_MASTER)
        Me.tablePV_DETAILS = New PV_DETAILSDataTable()
        MyBase.Tables.Add(Me.tablePV_DETAILS)
        Me.tablePV_MASTER = New PV_MASTERDataTable()
        MyBase.Tables.Add(Me.tablePV_MASTER)
        Me.tableReportDetails = New ReportDetailsDataTable()
        MyBase.Tables.Add(Me.tableReportDetails)
        Me.tableRV_DETAILS = New RV_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableRV_DETAILS)
        Me.tableRV_MASTER = New RV_MASTERDataTable()
        MyBase.Tables.Add(Me.tableRV_MASTER)
        Me.tableSI_DETAILS = New SI_DETAILSDataTable()
        MyBase.Tables.Add(Me.tableSI_DETAILS)
        Me.tableSI_MASTER = New SI_MASTERDataTable()
        MyBase.Tables.Add(Me.tableSI_MASTER)
        Me.tableSUPP_MATCH = New SUPP_MATCHDataTable()
        MyBase.Tables.Add(Me.tableSUPP_MATCH)
        Me.tableTB_REP = New TB_REPDataTable()
        MyBase.Tables.Add(Me.tableTB_REP)
        Me.tableTB_REP_CLONE = New TB_REP_CLONEDataTable()
        MyBase.Tables.Add(Me.tableTB_REP_CLONE)
        Me.tableUSER = New USERDataTable()
        MyBase.Tables.Add(Me.tableUSER)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBRANCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCI_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCI_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCN_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCN_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCOA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCUST_MATCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDEPT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDN_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDN_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGL_REP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJV_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJV_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePV_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePV_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReportDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRV_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRV_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSI_DETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSI_MASTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSUPP_MATCH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_REP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_REP_CLONE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUSER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MyDatabaseDataSet = New MyDatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class APDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnACC_CODE As Global.System.Data.DataColumn
        
        Private columnADDRESS As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnPOSTAL_ADDRESS As Global.System.Data.DataColumn
        
        Private columnREMARKS As Global.System.Data.DataColumn
        
        Private columnCREDIT_PERIOD As Global.System.Data.DataColumn
        
        Private columnBRANCH As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APRowChanging As APRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APRowChanged As APRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APRowDeleting As APRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event APRowDeleted As APRowChangeEventHandler
        
    End Class
    
End Class
