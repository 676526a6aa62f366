'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sqlserver_local"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class sqlserver_local
    Inherits Global.System.Data.DataSet
    
    Private tabletblGSUserSetup As tblGSUserSetupDataTable
    
    Private tabletblGsUserPermissions As tblGsUserPermissionsDataTable
    
    Private tabletblGSCompInfo As tblGSCompInfoDataTable
    
    Private tabletblGSUserSetup1 As tblGSUserSetup1DataTable
    
    Private tabletblGSUserSetup2 As tblGSUserSetup2DataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tabletblGSUserSetup3 As tblGSUserSetup3DataTable
    
    Private tabletblPaDepartment As tblPaDepartmentDataTable
    
    Private tabletblSrvIssueCategory As tblSrvIssueCategoryDataTable
    
    Private tabletblZENBEVIATaskCategory As tblZENBEVIATaskCategoryDataTable
    
    Private tabletblSrvCallLog As tblSrvCallLogDataTable
    
    Private tabletblSrvCallLog1 As tblSrvCallLog1DataTable
    
    Private tabletblSrvAssistants As tblSrvAssistantsDataTable
    
    Private tableTblZenbeviaTaskRequest As TblZenbeviaTaskRequestDataTable
    
    Private tableTblZenbeviaTask As TblZenbeviaTaskDataTable
    
    Private tableTblZenbeviaTaskDetail As TblZenbeviaTaskDetailDataTable
    
    Private tabletblGSUserSetup4 As tblGSUserSetup4DataTable
    
    Private relationFK_TblZenbeviaTask_TblZenbeviaTaskRequest As Global.System.Data.DataRelation
    
    Private relationFK_TblZenbeviaTaskDetail_TblZenbeviaTask As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblGSUserSetup")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetupDataTable(ds.Tables("tblGSUserSetup")))
            End If
            If (Not (ds.Tables("tblGsUserPermissions")) Is Nothing) Then
                MyBase.Tables.Add(New tblGsUserPermissionsDataTable(ds.Tables("tblGsUserPermissions")))
            End If
            If (Not (ds.Tables("tblGSCompInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSCompInfoDataTable(ds.Tables("tblGSCompInfo")))
            End If
            If (Not (ds.Tables("tblGSUserSetup1")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup1DataTable(ds.Tables("tblGSUserSetup1")))
            End If
            If (Not (ds.Tables("tblGSUserSetup2")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup2DataTable(ds.Tables("tblGSUserSetup2")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("tblGSUserSetup3")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup3DataTable(ds.Tables("tblGSUserSetup3")))
            End If
            If (Not (ds.Tables("tblPaDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblPaDepartmentDataTable(ds.Tables("tblPaDepartment")))
            End If
            If (Not (ds.Tables("tblSrvIssueCategory")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvIssueCategoryDataTable(ds.Tables("tblSrvIssueCategory")))
            End If
            If (Not (ds.Tables("tblZENBEVIATaskCategory")) Is Nothing) Then
                MyBase.Tables.Add(New tblZENBEVIATaskCategoryDataTable(ds.Tables("tblZENBEVIATaskCategory")))
            End If
            If (Not (ds.Tables("tblSrvCallLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvCallLogDataTable(ds.Tables("tblSrvCallLog")))
            End If
            If (Not (ds.Tables("tblSrvCallLog1")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvCallLog1DataTable(ds.Tables("tblSrvCallLog1")))
            End If
            If (Not (ds.Tables("tblSrvAssistants")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvAssistantsDataTable(ds.Tables("tblSrvAssistants")))
            End If
            If (Not (ds.Tables("TblZenbeviaTaskRequest")) Is Nothing) Then
                MyBase.Tables.Add(New TblZenbeviaTaskRequestDataTable(ds.Tables("TblZenbeviaTaskRequest")))
            End If
            If (Not (ds.Tables("TblZenbeviaTask")) Is Nothing) Then
                MyBase.Tables.Add(New TblZenbeviaTaskDataTable(ds.Tables("TblZenbeviaTask")))
            End If
            If (Not (ds.Tables("TblZenbeviaTaskDetail")) Is Nothing) Then
                MyBase.Tables.Add(New TblZenbeviaTaskDetailDataTable(ds.Tables("TblZenbeviaTaskDetail")))
            End If
            If (Not (ds.Tables("tblGSUserSetup4")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup4DataTable(ds.Tables("tblGSUserSetup4")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGSUserSetup() As tblGSUserSetupDataTable
        Get
            Return Me.tabletblGSUserSetup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGsUserPermissions() As tblGsUserPermissionsDataTable
        Get
            Return Me.tabletblGsUserPermissions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGSCompInfo() As tblGSCompInfoDataTable
        Get
            Return Me.tabletblGSCompInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGSUserSetup1() As tblGSUserSetup1DataTable
        Get
            Return Me.tabletblGSUserSetup1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGSUserSetup2() As tblGSUserSetup2DataTable
        Get
            Return Me.tabletblGSUserSetup2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGSUserSetup3() As tblGSUserSetup3DataTable
        Get
            Return Me.tabletblGSUserSetup3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPaDepartment() As tblPaDepartmentDataTable
        Get
            Return Me.tabletblPaDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSrvIssueCategory() As tblSrvIssueCategoryDataTable
        Get
            Return Me.tabletblSrvIssueCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblZENBEVIATaskCategory() As tblZENBEVIATaskCategoryDataTable
        Get
            Return Me.tabletblZENBEVIATaskCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSrvCallLog() As tblSrvCallLogDataTable
        Get
            Return Me.tabletblSrvCallLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSrvCallLog1() As tblSrvCallLog1DataTable
        Get
            Return Me.tabletblSrvCallLog1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSrvAssistants() As tblSrvAssistantsDataTable
        Get
            Return Me.tabletblSrvAssistants
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblZenbeviaTaskRequest() As TblZenbeviaTaskRequestDataTable
        Get
            Return Me.tableTblZenbeviaTaskRequest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblZenbeviaTask() As TblZenbeviaTaskDataTable
        Get
            Return Me.tableTblZenbeviaTask
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblZenbeviaTaskDetail() As TblZenbeviaTaskDetailDataTable
        Get
            Return Me.tableTblZenbeviaTaskDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblGSUserSetup4() As tblGSUserSetup4DataTable
        Get
            Return Me.tabletblGSUserSetup4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As sqlserver_local = CType(MyBase.Clone,sqlserver_local)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblGSUserSetup")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetupDataTable(ds.Tables("tblGSUserSetup")))
            End If
            If (Not (ds.Tables("tblGsUserPermissions")) Is Nothing) Then
                MyBase.Tables.Add(New tblGsUserPermissionsDataTable(ds.Tables("tblGsUserPermissions")))
            End If
            If (Not (ds.Tables("tblGSCompInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSCompInfoDataTable(ds.Tables("tblGSCompInfo")))
            End If
            If (Not (ds.Tables("tblGSUserSetup1")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup1DataTable(ds.Tables("tblGSUserSetup1")))
            End If
            If (Not (ds.Tables("tblGSUserSetup2")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup2DataTable(ds.Tables("tblGSUserSetup2")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("tblGSUserSetup3")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup3DataTable(ds.Tables("tblGSUserSetup3")))
            End If
            If (Not (ds.Tables("tblPaDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New tblPaDepartmentDataTable(ds.Tables("tblPaDepartment")))
            End If
            If (Not (ds.Tables("tblSrvIssueCategory")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvIssueCategoryDataTable(ds.Tables("tblSrvIssueCategory")))
            End If
            If (Not (ds.Tables("tblZENBEVIATaskCategory")) Is Nothing) Then
                MyBase.Tables.Add(New tblZENBEVIATaskCategoryDataTable(ds.Tables("tblZENBEVIATaskCategory")))
            End If
            If (Not (ds.Tables("tblSrvCallLog")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvCallLogDataTable(ds.Tables("tblSrvCallLog")))
            End If
            If (Not (ds.Tables("tblSrvCallLog1")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvCallLog1DataTable(ds.Tables("tblSrvCallLog1")))
            End If
            If (Not (ds.Tables("tblSrvAssistants")) Is Nothing) Then
                MyBase.Tables.Add(New tblSrvAssistantsDataTable(ds.Tables("tblSrvAssistants")))
            End If
            If (Not (ds.Tables("TblZenbeviaTaskRequest")) Is Nothing) Then
                MyBase.Tables.Add(New TblZenbeviaTaskRequestDataTable(ds.Tables("TblZenbeviaTaskRequest")))
            End If
            If (Not (ds.Tables("TblZenbeviaTask")) Is Nothing) Then
                MyBase.Tables.Add(New TblZenbeviaTaskDataTable(ds.Tables("TblZenbeviaTask")))
            End If
            If (Not (ds.Tables("TblZenbeviaTaskDetail")) Is Nothing) Then
                MyBase.Tables.Add(New TblZenbeviaTaskDetailDataTable(ds.Tables("TblZenbeviaTaskDetail")))
            End If
            If (Not (ds.Tables("tblGSUserSetup4")) Is Nothing) Then
                MyBase.Tables.Add(New tblGSUserSetup4DataTable(ds.Tables("tblGSUserSetup4")))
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
        Me.tabletblGSUserSetup = CType(MyBase.Tables("tblGSUserSetup"),tblGSUserSetupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGSUserSetup) Is Nothing) Then
                Me.tabletblGSUserSetup.InitVars
            End If
        End If
        Me.tabletblGsUserPermissions = CType(MyBase.Tables("tblGsUserPermissions"),tblGsUserPermissionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGsUserPermissions) Is Nothing) Then
                Me.tabletblGsUserPermissions.InitVars
            End If
        End If
        Me.tabletblGSCompInfo = CType(MyBase.Tables("tblGSCompInfo"),tblGSCompInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGSCompInfo) Is Nothing) Then
                Me.tabletblGSCompInfo.InitVars
            End If
        End If
        Me.tabletblGSUserSetup1 = CType(MyBase.Tables("tblGSUserSetup1"),tblGSUserSetup1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGSUserSetup1) Is Nothing) Then
                Me.tabletblGSUserSetup1.InitVars
            End If
        End If
        Me.tabletblGSUserSetup2 = CType(MyBase.Tables("tblGSUserSetup2"),tblGSUserSetup2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGSUserSetup2) Is Nothing) Then
                Me.tabletblGSUserSetup2.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tabletblGSUserSetup3 = CType(MyBase.Tables("tblGSUserSetup3"),tblGSUserSetup3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGSUserSetup3) Is Nothing) Then
                Me.tabletblGSUserSetup3.InitVars
            End If
        End If
        Me.tabletblPaDepartment = CType(MyBase.Tables("tblPaDepartment"),tblPaDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPaDepartment) Is Nothing) Then
                Me.tabletblPaDepartment.InitVars
            End If
        End If
        Me.tabletblSrvIssueCategory = CType(MyBase.Tables("tblSrvIssueCategory"),tblSrvIssueCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSrvIssueCategory) Is Nothing) Then
                Me.tabletblSrvIssueCategory.InitVars
            End If
        End If
        Me.tabletblZENBEVIATaskCategory = CType(MyBase.Tables("tblZENBEVIATaskCategory"),tblZENBEVIATaskCategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblZENBEVIATaskCategory) Is Nothing) Then
                Me.tabletblZENBEVIATaskCategory.InitVars
            End If
        End If
        Me.tabletblSrvCallLog = CType(MyBase.Tables("tblSrvCallLog"),tblSrvCallLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSrvCallLog) Is Nothing) Then
                Me.tabletblSrvCallLog.InitVars
            End If
        End If
        Me.tabletblSrvCallLog1 = CType(MyBase.Tables("tblSrvCallLog1"),tblSrvCallLog1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSrvCallLog1) Is Nothing) Then
                Me.tabletblSrvCallLog1.InitVars
            End If
        End If
        Me.tabletblSrvAssistants = CType(MyBase.Tables("tblSrvAssistants"),tblSrvAssistantsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSrvAssistants) Is Nothing) Then
                Me.tabletblSrvAssistants.InitVars
            End If
        End If
        Me.tableTblZenbeviaTaskRequest = CType(MyBase.Tables("TblZenbeviaTaskRequest"),TblZenbeviaTaskRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblZenbeviaTaskRequest) Is Nothing) Then
                Me.tableTblZenbeviaTaskRequest.InitVars
            End If
        End If
        Me.tableTblZenbeviaTask = CType(MyBase.Tables("TblZenbeviaTask"),TblZenbeviaTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblZenbeviaTask) Is Nothing) Then
                Me.tableTblZenbeviaTask.InitVars
            End If
        End If
        Me.tableTblZenbeviaTaskDetail = CType(MyBase.Tables("TblZenbeviaTaskDetail"),TblZenbeviaTaskDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblZenbeviaTaskDetail) Is Nothing) Then
                Me.tableTblZenbeviaTaskDetail.InitVars
            End If
        End If
        Me.tabletblGSUserSetup4 = CType(MyBase.Tables("tblGSUserSetup4"),tblGSUserSetup4DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGSUserSetup4) Is Nothing) Then
                Me.tabletblGSUserSetup4.InitVars
            End If
        End If
        Me.relationFK_TblZenbeviaTask_TblZenbeviaTaskRequest = Me.Relations("FK_TblZenbeviaTask_TblZenbeviaTaskRequest")
        Me.relationFK_TblZenbeviaTaskDetail_TblZenbeviaTask = Me.Relations("FK_TblZenbeviaTaskDetail_TblZenbeviaTask")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "sqlserver_local"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sqlserver_local.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblGSUserSetup = New tblGSUserSetupDataTable()
        MyBase.Tables.Add(Me.tabletblGSUserSetup)
        Me.tabletblGsUserPermissions = New tblGsUserPermissionsDataTable()
        MyBase.Tables.Add(Me.tabletblGsUserPermissions)
        Me.tabletblGSCompInfo = New tblGSCompInfoDataTable()
        MyBase.Tables.Add(Me.tabletblGSCompInfo)
        Me.tabletblGSUserSetup1 = New tblGSUserSetup1DataTable()
        MyBase.Tables.Add(Me.tabletblGSUserSetup1)
        Me.tabletblGSUserSetup2 = New tblGSUserSetup2DataTable()
        MyBase.Tables.Add(Me.tabletblGSUserSetup2)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tabletblGSUserSetup3 = New tblGSUserSetup3DataTable()
        MyBase.Tables.Add(Me.tabletblGSUserSetup3)
        Me.tabletblPaDepartment = New tblPaDepartmentDataTable()
        MyBase.Tables.Add(Me.tabletblPaDepartment)
        Me.tabletblSrvIssueCategory = New tblSrvIssueCategoryDataTable()
        MyBase.Tables.Add(Me.tabletblSrvIssueCategory)
        Me.tabletblZENBEVIATaskCategory = New tblZENBEVIATaskCategoryDataTable()
        MyBase.Tables.Add(Me.tabletblZENBEVIATaskCategory)
        Me.tabletblSrvCallLog = New tblSrvCallLogDataTable()
        MyBase.Tables.Add(Me.tabletblSrvCallLog)
        Me.tabletblSrvCallLog1 = New tblSrvCallLog1DataTable()
        MyBase.Tables.Add(Me.tabletblSrvCallLog1)
        Me.tabletblSrvAssistants = New tblSrvAssistantsDataTable()
        MyBase.Tables.Add(Me.tabletblSrvAssistants)
        Me.tableTblZenbeviaTaskRequest = New TblZenbeviaTaskRequestDataTable()
        MyBase.Tables.Add(Me.tableTblZenbeviaTaskRequest)
        Me.tableTblZenbeviaTask = New TblZenbeviaTaskDataTable()
        MyBase.Tables.Add(Me.tableTblZenbeviaTask)
        Me.tableTblZenbeviaTaskDetail = New TblZenbeviaTaskDetailDataTable()
        MyBase.Tables.Add(Me.tableTblZenbeviaTaskDetail)
        Me.tabletblGSUserSetup4 = New tblGSUserSetup4DataTable()
        MyBase.Tables.Add(Me.tabletblGSUserSetup4)
        Me.relationFK_TblZenbeviaTask_TblZenbeviaTaskRequest = New Global.System.Data.DataRelation("FK_TblZenbeviaTask_TblZenbeviaTaskRequest", New Global.System.Data.DataColumn() {Me.tableTblZenbeviaTaskRequest.TaskIdColumn}, New Global.System.Data.DataColumn() {Me.tableTblZenbeviaTask.TaskRequestIdColumn}, false)
        Me.Relations.Add(Me.relationFK_TblZenbeviaTask_TblZenbeviaTaskRequest)
        Me.relationFK_TblZenbeviaTaskDetail_TblZenbeviaTask = New Global.System.Data.DataRelation("FK_TblZenbeviaTaskDetail_TblZenbeviaTask", New Global.System.Data.DataColumn() {Me.tableTblZenbeviaTask.TaskIdColumn}, New Global.System.Data.DataColumn() {Me.tableTblZenbeviaTaskDetail.TaskIdColumn}, false)
        Me.Relations.Add(Me.relationFK_TblZenbeviaTaskDetail_TblZenbeviaTask)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ' Row classes, row event arguments and row event handlers of the tables.
    Public Class tblGSUserSetupRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblGsUserPermissionsRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblGSCompInfoRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblGSUserSetup1Row
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblGSUserSetup2Row
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblGSUserSetup3Row
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblPaDepartmentRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblSrvIssueCategoryRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblZENBEVIATaskCategoryRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblSrvCallLogRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblSrvCallLog1Row
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblSrvAssistantsRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Class tblGSUserSetup4Row
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    Public Delegate Sub tblGsUserPermissionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGsUserPermissionsRowChangeEvent)
    Public Class tblGsUserPermissionsRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblGsUserPermissionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblGSCompInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGSCompInfoRowChangeEvent)
    Public Class tblGSCompInfoRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblGSCompInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblGSUserSetup1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblGSUserSetup1RowChangeEvent)
    Public Class tblGSUserSetup1RowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblGSUserSetup1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblSrvIssueCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSrvIssueCategoryRowChangeEvent)
    Public Class tblSrvIssueCategoryRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblSrvIssueCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblZENBEVIATaskCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblZENBEVIATaskCategoryRowChangeEvent)
    Public Class tblZENBEVIATaskCategoryRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblZENBEVIATaskCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblSrvCallLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSrvCallLogRowChangeEvent)
    Public Class tblSrvCallLogRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblSrvCallLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblSrvCallLog1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSrvCallLog1RowChangeEvent)
    Public Class tblSrvCallLog1RowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblSrvCallLog1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblSrvAssistantsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSrvAssistantsRowChangeEvent)
    Public Class tblSrvAssistantsRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblSrvAssistantsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub TblZenbeviaTaskRequestRowChangeEventHandler(ByVal sender As Object, ByVal e As TblZenbeviaTaskRequestRowChangeEvent)
    Public Class TblZenbeviaTaskRequestRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As TblZenbeviaTaskRequestRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub TblZenbeviaTaskRowChangeEventHandler(ByVal sender As Object, ByVal e As TblZenbeviaTaskRowChangeEvent)
    Public Class TblZenbeviaTaskRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As TblZenbeviaTaskRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub TblZenbeviaTaskDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As TblZenbeviaTaskDetailRowChangeEvent)
    Public Class TblZenbeviaTaskDetailRowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As TblZenbeviaTaskDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    Public Delegate Sub tblGSUserSetup4RowChangeEventHandler(ByVal sender As Object, ByVal e As tblGSUserSetup4RowChangeEvent)
    Public Class tblGSUserSetup4RowChangeEvent
        Inherits Global.System.Data.DataRowChangeEventArgs
        Public Sub New(ByVal row As tblGSUserSetup4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
    
End Class
