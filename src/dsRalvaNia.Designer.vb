Option Compare Text
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRalvaNia"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Private tableT_YardG1T0 As T_YardG1T0DataTable
    
    Private tableT_YardG1T1 As T_YardG1T1DataTable
    
    Private tableT_YardG1T2 As T_YardG1T2DataTable
    
    Private tableT_YardG1T3 As T_YardG1T3DataTable
    
    Private tableT_YardG2T0 As T_YardG2T0DataTable
    
    Private tableT_YardG2T1 As T_YardG2T1DataTable
    
    Private tableT_YardG2T2 As T_YardG2T2DataTable
    
    Private tableT_YardG2T3 As T_YardG2T3DataTable
    
    Private tableT_ClubPar As T_ClubParDataTable
    
    Private tableT_ClubHDCP As T_ClubHDCPDataTable
    
    Private tableT_PlayInfo As T_PlayInfoDataTable
    
    Private tableT_CourseRate As T_CourseRateDataTable
    
    Private tableT_PlayDetail As T_PlayDetailDataTable
    
    Private tableT_PlaySc As T_PlayScDataTable
    
    Private tableT_PlayPat As T_PlayPatDataTable
    
    Private tableT_CourseInfo As T_CourseInfoDataTable
    
    Private tableT_Init As T_InitDataTable
    
    Private tableT_PlayName As T_PlayNameDataTable
    
    Private tableT_Meibo As T_MeiboDataTable
    
    Private tableT_CompeParam As T_CompeParamDataTable
    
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
            If (Not (ds.Tables("T_YardG1T0")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T0DataTable(ds.Tables("T_YardG1T0")))
            End If
            If (Not (ds.Tables("T_YardG1T1")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T1DataTable(ds.Tables("T_YardG1T1")))
            End If
            If (Not (ds.Tables("T_YardG1T2")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T2DataTable(ds.Tables("T_YardG1T2")))
            End If
            If (Not (ds.Tables("T_YardG1T3")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T3DataTable(ds.Tables("T_YardG1T3")))
            End If
            If (Not (ds.Tables("T_YardG2T0")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T0DataTable(ds.Tables("T_YardG2T0")))
            End If
            If (Not (ds.Tables("T_YardG2T1")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T1DataTable(ds.Tables("T_YardG2T1")))
            End If
            If (Not (ds.Tables("T_YardG2T2")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T2DataTable(ds.Tables("T_YardG2T2")))
            End If
            If (Not (ds.Tables("T_YardG2T3")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T3DataTable(ds.Tables("T_YardG2T3")))
            End If
            If (Not (ds.Tables("T_ClubPar")) Is Nothing) Then
                MyBase.Tables.Add(New T_ClubParDataTable(ds.Tables("T_ClubPar")))
            End If
            If (Not (ds.Tables("T_ClubHDCP")) Is Nothing) Then
                MyBase.Tables.Add(New T_ClubHDCPDataTable(ds.Tables("T_ClubHDCP")))
            End If
            If (Not (ds.Tables("T_PlayInfo")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayInfoDataTable(ds.Tables("T_PlayInfo")))
            End If
            If (Not (ds.Tables("T_CourseRate")) Is Nothing) Then
                MyBase.Tables.Add(New T_CourseRateDataTable(ds.Tables("T_CourseRate")))
            End If
            If (Not (ds.Tables("T_PlayDetail")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayDetailDataTable(ds.Tables("T_PlayDetail")))
            End If
            If (Not (ds.Tables("T_PlaySc")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayScDataTable(ds.Tables("T_PlaySc")))
            End If
            If (Not (ds.Tables("T_PlayPat")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayPatDataTable(ds.Tables("T_PlayPat")))
            End If
            If (Not (ds.Tables("T_CourseInfo")) Is Nothing) Then
                MyBase.Tables.Add(New T_CourseInfoDataTable(ds.Tables("T_CourseInfo")))
            End If
            If (Not (ds.Tables("T_Init")) Is Nothing) Then
                MyBase.Tables.Add(New T_InitDataTable(ds.Tables("T_Init")))
            End If
            If (Not (ds.Tables("T_PlayName")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayNameDataTable(ds.Tables("T_PlayName")))
            End If
            If (Not (ds.Tables("T_Meibo")) Is Nothing) Then
                MyBase.Tables.Add(New T_MeiboDataTable(ds.Tables("T_Meibo")))
            End If
            If (Not (ds.Tables("T_CompeParam")) Is Nothing) Then
                MyBase.Tables.Add(New T_CompeParamDataTable(ds.Tables("T_CompeParam")))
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
    Public ReadOnly Property T_YardG1T0() As T_YardG1T0DataTable
        Get
            Return Me.tableT_YardG1T0
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG1T1() As T_YardG1T1DataTable
        Get
            Return Me.tableT_YardG1T1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG1T2() As T_YardG1T2DataTable
        Get
            Return Me.tableT_YardG1T2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG1T3() As T_YardG1T3DataTable
        Get
            Return Me.tableT_YardG1T3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG2T0() As T_YardG2T0DataTable
        Get
            Return Me.tableT_YardG2T0
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG2T1() As T_YardG2T1DataTable
        Get
            Return Me.tableT_YardG2T1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG2T2() As T_YardG2T2DataTable
        Get
            Return Me.tableT_YardG2T2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_YardG2T3() As T_YardG2T3DataTable
        Get
            Return Me.tableT_YardG2T3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ClubPar() As T_ClubParDataTable
        Get
            Return Me.tableT_ClubPar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_ClubHDCP() As T_ClubHDCPDataTable
        Get
            Return Me.tableT_ClubHDCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_PlayInfo() As T_PlayInfoDataTable
        Get
            Return Me.tableT_PlayInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_CourseRate() As T_CourseRateDataTable
        Get
            Return Me.tableT_CourseRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_PlayDetail() As T_PlayDetailDataTable
        Get
            Return Me.tableT_PlayDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_PlaySc() As T_PlayScDataTable
        Get
            Return Me.tableT_PlaySc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_PlayPat() As T_PlayPatDataTable
        Get
            Return Me.tableT_PlayPat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_CourseInfo() As T_CourseInfoDataTable
        Get
            Return Me.tableT_CourseInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Init() As T_InitDataTable
        Get
            Return Me.tableT_Init
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_PlayName() As T_PlayNameDataTable
        Get
            Return Me.tableT_PlayName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_Meibo() As T_MeiboDataTable
        Get
            Return Me.tableT_Meibo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T_CompeParam() As T_CompeParamDataTable
        Get
            Return Me.tableT_CompeParam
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
        Dim cln As dsRalvaNia = CType(MyBase.Clone,dsRalvaNia)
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
            If (Not (ds.Tables("T_YardG1T0")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T0DataTable(ds.Tables("T_YardG1T0")))
            End If
            If (Not (ds.Tables("T_YardG1T1")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T1DataTable(ds.Tables("T_YardG1T1")))
            End If
            If (Not (ds.Tables("T_YardG1T2")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T2DataTable(ds.Tables("T_YardG1T2")))
            End If
            If (Not (ds.Tables("T_YardG1T3")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG1T3DataTable(ds.Tables("T_YardG1T3")))
            End If
            If (Not (ds.Tables("T_YardG2T0")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T0DataTable(ds.Tables("T_YardG2T0")))
            End If
            If (Not (ds.Tables("T_YardG2T1")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T1DataTable(ds.Tables("T_YardG2T1")))
            End If
            If (Not (ds.Tables("T_YardG2T2")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T2DataTable(ds.Tables("T_YardG2T2")))
            End If
            If (Not (ds.Tables("T_YardG2T3")) Is Nothing) Then
                MyBase.Tables.Add(New T_YardG2T3DataTable(ds.Tables("T_YardG2T3")))
            End If
            If (Not (ds.Tables("T_ClubPar")) Is Nothing) Then
                MyBase.Tables.Add(New T_ClubParDataTable(ds.Tables("T_ClubPar")))
            End If
            If (Not (ds.Tables("T_ClubHDCP")) Is Nothing) Then
                MyBase.Tables.Add(New T_ClubHDCPDataTable(ds.Tables("T_ClubHDCP")))
            End If
            If (Not (ds.Tables("T_PlayInfo")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayInfoDataTable(ds.Tables("T_PlayInfo")))
            End If
            If (Not (ds.Tables("T_CourseRate")) Is Nothing) Then
                MyBase.Tables.Add(New T_CourseRateDataTable(ds.Tables("T_CourseRate")))
            End If
            If (Not (ds.Tables("T_PlayDetail")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayDetailDataTable(ds.Tables("T_PlayDetail")))
            End If
            If (Not (ds.Tables("T_PlaySc")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayScDataTable(ds.Tables("T_PlaySc")))
            End If
            If (Not (ds.Tables("T_PlayPat")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayPatDataTable(ds.Tables("T_PlayPat")))
            End If
            If (Not (ds.Tables("T_CourseInfo")) Is Nothing) Then
                MyBase.Tables.Add(New T_CourseInfoDataTable(ds.Tables("T_CourseInfo")))
            End If
            If (Not (ds.Tables("T_Init")) Is Nothing) Then
                MyBase.Tables.Add(New T_InitDataTable(ds.Tables("T_Init")))
            End If
            If (Not (ds.Tables("T_PlayName")) Is Nothing) Then
                MyBase.Tables.Add(New T_PlayNameDataTable(ds.Tables("T_PlayName")))
            End If
            If (Not (ds.Tables("T_Meibo")) Is Nothing) Then
                MyBase.Tables.Add(New T_MeiboDataTable(ds.Tables("T_Meibo")))
            End If
            If (Not (ds.Tables("T_CompeParam")) Is Nothing) Then
                MyBase.Tables.Add(New T_CompeParamDataTable(ds.Tables("T_CompeParam")))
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
    
End Class
