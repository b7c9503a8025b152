Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_YardG1T0 = CType(MyBase.Tables("T_YardG1T0"),T_YardG1T0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG1T0) Is Nothing) Then
                Me.tableT_YardG1T0.InitVars
            End If
        End If
        Me.tableT_YardG1T1 = CType(MyBase.Tables("T_YardG1T1"),T_YardG1T1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG1T1) Is Nothing) Then
                Me.tableT_YardG1T1.InitVars
            End If
        End If
        Me.tableT_YardG1T2 = CType(MyBase.Tables("T_YardG1T2"),T_YardG1T2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG1T2) Is Nothing) Then
                Me.tableT_YardG1T2.InitVars
            End If
        End If
        Me.tableT_YardG1T3 = CType(MyBase.Tables("T_YardG1T3"),T_YardG1T3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG1T3) Is Nothing) Then
                Me.tableT_YardG1T3.InitVars
            End If
        End If
        Me.tableT_YardG2T0 = CType(MyBase.Tables("T_YardG2T0"),T_YardG2T0DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG2T0) Is Nothing) Then
                Me.tableT_YardG2T0.InitVars
            End If
        End If
        Me.tableT_YardG2T1 = CType(MyBase.Tables("T_YardG2T1"),T_YardG2T1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG2T1) Is Nothing) Then
                Me.tableT_YardG2T1.InitVars
            End If
        End If
        Me.tableT_YardG2T2 = CType(MyBase.Tables("T_YardG2T2"),T_YardG2T2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG2T2) Is Nothing) Then
                Me.tableT_YardG2T2.InitVars
            End If
        End If
        Me.tableT_YardG2T3 = CType(MyBase.Tables("T_YardG2T3"),T_YardG2T3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_YardG2T3) Is Nothing) Then
                Me.tableT_YardG2T3.InitVars
            End If
        End If
        Me.tableT_ClubPar = CType(MyBase.Tables("T_ClubPar"),T_ClubParDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ClubPar) Is Nothing) Then
                Me.tableT_ClubPar.InitVars
            End If
        End If
        Me.tableT_ClubHDCP = CType(MyBase.Tables("T_ClubHDCP"),T_ClubHDCPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ClubHDCP) Is Nothing) Then
                Me.tableT_ClubHDCP.InitVars
            End If
        End If
        Me.tableT_PlayInfo = CType(MyBase.Tables("T_PlayInfo"),T_PlayInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PlayInfo) Is Nothing) Then
                Me.tableT_PlayInfo.InitVars
            End If
        End If
        Me.tableT_CourseRate = CType(MyBase.Tables("T_CourseRate"),T_CourseRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_CourseRate) Is Nothing) Then
                Me.tableT_CourseRate.InitVars
            End If
        End If
        Me.tableT_PlayDetail = CType(MyBase.Tables("T_PlayDetail"),T_PlayDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PlayDetail) Is Nothing) Then
                Me.tableT_PlayDetail.InitVars
            End If
        End If
        Me.tableT_PlaySc = CType(MyBase.Tables("T_PlaySc"),T_PlayScDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PlaySc) Is Nothing) Then
                Me.tableT_PlaySc.InitVars
            End If
        End If
        Me.tableT_PlayPat = CType(MyBase.Tables("T_PlayPat"),T_PlayPatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PlayPat) Is Nothing) Then
                Me.tableT_PlayPat.InitVars
            End If
        End If
        Me.tableT_CourseInfo = CType(MyBase.Tables("T_CourseInfo"),T_CourseInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_CourseInfo) Is Nothing) Then
                Me.tableT_CourseInfo.InitVars
            End If
        End If
        Me.tableT_Init = CType(MyBase.Tables("T_Init"),T_InitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Init) Is Nothing) Then
                Me.tableT_Init.InitVars
            End If
        End If
        Me.tableT_PlayName = CType(MyBase.Tables("T_PlayName"),T_PlayNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_PlayName) Is Nothing) Then
                Me.tableT_PlayName.InitVars
            End If
        End If
        Me.tableT_Meibo = CType(MyBase.Tables("T_Meibo"),T_MeiboDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_Meibo) Is Nothing) Then
                Me.tableT_Meibo.InitVars
            End If
        End If
        Me.tableT_CompeParam = CType(MyBase.Tables("T_CompeParam"),T_CompeParamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_CompeParam) Is Nothing) Then
                Me.tableT_CompeParam.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsRalvaNia"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/dsRalvaNia.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_YardG1T0 = New T_YardG1T0DataTable()
        MyBase.Tables.Add(Me.tableT_YardG1T0)
        Me.tableT_YardG1T1 = New T_YardG1T1DataTable()
        MyBase.Tables.Add(Me.tableT_YardG1T1)
        Me.tableT_YardG1T2 = New T_YardG1T2DataTable()
        MyBase.Tables.Add(Me.tableT_YardG1T2)
        Me.tableT_YardG1T3 = New T_YardG1T3DataTable()
        MyBase.Tables.Add(Me.tableT_YardG1T3)
        Me.tableT_YardG2T0 = New T_YardG2T0DataTable()
        MyBase.Tables.Add(Me.tableT_YardG2T0)
        Me.tableT_YardG2T1 = New T_YardG2T1DataTable()
        MyBase.Tables.Add(Me.tableT_YardG2T1)
        Me.tableT_YardG2T2 = New T_YardG2T2DataTable()
        MyBase.Tables.Add(Me.tableT_YardG2T2)
        Me.tableT_YardG2T3 = New T_YardG2T3DataTable()
        MyBase.Tables.Add(Me.tableT_YardG2T3)
        Me.tableT_ClubPar = New T_ClubParDataTable()
        MyBase.Tables.Add(Me.tableT_ClubPar)
        Me.tableT_ClubHDCP = New T_ClubHDCPDataTable()
        MyBase.Tables.Add(Me.tableT_ClubHDCP)
        Me.tableT_PlayInfo = New T_PlayInfoDataTable()
        MyBase.Tables.Add(Me.tableT_PlayInfo)
        Me.tableT_CourseRate = New T_CourseRateDataTable()
        MyBase.Tables.Add(Me.tableT_CourseRate)
        Me.tableT_PlayDetail = New T_PlayDetailDataTable()
        MyBase.Tables.Add(Me.tableT_PlayDetail)
        Me.tableT_PlaySc = New T_PlayScDataTable()
        MyBase.Tables.Add(Me.tableT_PlaySc)
        Me.tableT_PlayPat = New T_PlayPatDataTable()
        MyBase.Tables.Add(Me.tableT_PlayPat)
        Me.tableT_CourseInfo = New T_CourseInfoDataTable()
        MyBase.Tables.Add(Me.tableT_CourseInfo)
        Me.tableT_Init = New T_InitDataTable()
        MyBase.Tables.Add(Me.tableT_Init)
        Me.tableT_PlayName = New T_PlayNameDataTable()
        MyBase.Tables.Add(Me.tableT_PlayName)
        Me.tableT_Meibo = New T_MeiboDataTable()
        MyBase.Tables.Add(Me.tableT_Meibo)
        Me.tableT_CompeParam = New T_CompeParamDataTable()
        MyBase.Tables.Add(Me.tableT_CompeParam)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG1T0() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG1T1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG1T2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG1T3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG2T0() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG2T1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG2T2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_YardG2T3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ClubPar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ClubHDCP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_PlayInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_CourseRate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_PlayDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_PlaySc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_PlayPat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_CourseInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Init() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_PlayName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_Meibo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_CompeParam() As Boolean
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
        Dim ds As dsRalvaNia = New dsRalvaNia()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG1T0RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG1T0RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG1T1RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG1T1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG1T2RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG1T2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG1T3RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG1T3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG2T0RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG2T0RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG2T1RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG2T1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG2T2RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG2T2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_YardG2T3RowChangeEventHandler(ByVal sender As Object, ByVal e As T_YardG2T3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ClubParRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ClubParRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ClubHDCPRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ClubHDCPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_PlayInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PlayInfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_CourseRateRowChangeEventHandler(ByVal sender As Object, ByVal e As T_CourseRateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_PlayDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PlayDetailRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_PlayScRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PlayScRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_PlayPatRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PlayPatRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_CourseInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_CourseInfoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_InitRowChangeEventHandler(ByVal sender As Object, ByVal e As T_InitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_PlayNameRowChangeEventHandler(ByVal sender As Object, ByVal e As T_PlayNameRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_MeiboRowChangeEventHandler(ByVal sender As Object, ByVal e As T_MeiboRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_CompeParamRowChangeEventHandler(ByVal sender As Object, ByVal e As T_CompeParamRowChangeEvent)
    
    Partial Public Class T_YardG1T0DataTable
        Inherits Global.System.Data.TypedTableBase(Of T_YardG1T0Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_YardG1T0"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_YardG1T0Row
            Get
                Return CType(Me.Rows(index),T_YardG1T0Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_YardG1T0RowChanging As T_YardG1T0RowChangeEventHandler
    End Class
End Class
