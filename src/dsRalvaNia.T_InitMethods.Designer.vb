Option Compare Text

Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_InitDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_InitRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnColorAlbtrs = New Global.System.Data.DataColumn("ColorAlbtrs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorAlbtrs)
            Me.columnColorBirdie = New Global.System.Data.DataColumn("ColorBirdie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBirdie)
            Me.columnColorBogey = New Global.System.Data.DataColumn("ColorBogey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorBogey)
            Me.columnColorDblBgy = New Global.System.Data.DataColumn("ColorDblBgy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorDblBgy)
            Me.columnColorEagle = New Global.System.Data.DataColumn("ColorEagle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorEagle)
            Me.columnColorOthers = New Global.System.Data.DataColumn("ColorOthers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorOthers)
            Me.columnColorPar = New Global.System.Data.DataColumn("ColorPar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorPar)
            Me.columnColorTrplBgy = New Global.System.Data.DataColumn("ColorTrplBgy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorTrplBgy)
            Me.columnCourseHP = New Global.System.Data.DataColumn("CourseHP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseHP)
            Me.columnDbVerNo = New Global.System.Data.DataColumn("DbVerNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDbVerNo)
            Me.columnDefltRate0 = New Global.System.Data.DataColumn("DefltRate0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefltRate0)
            Me.columnDefltRate1 = New Global.System.Data.DataColumn("DefltRate1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefltRate1)
            Me.columnDefltRate2 = New Global.System.Data.DataColumn("DefltRate2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefltRate2)
            Me.columnDefltRate3 = New Global.System.Data.DataColumn("DefltRate3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefltRate3)
            Me.columnDetailExp0 = New Global.System.Data.DataColumn("DetailExp0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp0)
            Me.columnDetailExp1 = New Global.System.Data.DataColumn("DetailExp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp1)
            Me.columnDetailExp2 = New Global.System.Data.DataColumn("DetailExp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp2)
            Me.columnDetailExp3 = New Global.System.Data.DataColumn("DetailExp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp3)
            Me.columnDetailExp4 = New Global.System.Data.DataColumn("DetailExp4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp4)
            Me.columnDetailExp5 = New Global.System.Data.DataColumn("DetailExp5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp5)
            Me.columnDetailExp6 = New Global.System.Data.DataColumn("DetailExp6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp6)
            Me.columnDetailExp7 = New Global.System.Data.DataColumn("DetailExp7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailExp7)
            Me.columnDetailName0 = New Global.System.Data.DataColumn("DetailName0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName0)
            Me.columnDetailName1 = New Global.System.Data.DataColumn("DetailName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName1)
            Me.columnDetailName2 = New Global.System.Data.DataColumn("DetailName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName2)
            Me.columnDetailName3 = New Global.System.Data.DataColumn("DetailName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName3)
            Me.columnDetailName4 = New Global.System.Data.DataColumn("DetailName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName4)
            Me.columnDetailName5 = New Global.System.Data.DataColumn("DetailName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName5)
            Me.columnDetailName6 = New Global.System.Data.DataColumn("DetailName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName6)
            Me.columnDetailName7 = New Global.System.Data.DataColumn("DetailName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailName7)
            Me.columnGreenGrass1 = New Global.System.Data.DataColumn("GreenGrass1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGreenGrass1)
            Me.columnGreenGrass2 = New Global.System.Data.DataColumn("GreenGrass2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGreenGrass2)
            Me.columnGreenName1 = New Global.System.Data.DataColumn("GreenName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGreenName1)
            Me.columnGreenName2 = New Global.System.Data.DataColumn("GreenName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGreenName2)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJGAHP = New Global.System.Data.DataColumn("JGAHP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJGAHP)
            Me.columnKenmei0 = New Global.System.Data.DataColumn("Kenmei0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei0)
            Me.columnKenmei1 = New Global.System.Data.DataColumn("Kenmei1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei1)
            Me.columnKenmei2 = New Global.System.Data.DataColumn("Kenmei2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei2)
            Me.columnKenmei3 = New Global.System.Data.DataColumn("Kenmei3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei3)
            Me.columnKenmei4 = New Global.System.Data.DataColumn("Kenmei4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei4)
            Me.columnKenmei5 = New Global.System.Data.DataColumn("Kenmei5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei5)
            Me.columnKenmei6 = New Global.System.Data.DataColumn("Kenmei6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei6)
            Me.columnKenmei7 = New Global.System.Data.DataColumn("Kenmei7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei7)
            Me.columnKenmei8 = New Global.System.Data.DataColumn("Kenmei8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei8)
            Me.columnKenmei9 = New Global.System.Data.DataColumn("Kenmei9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenmei9)
            Me.columnMUN = New Global.System.Data.DataColumn("MUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUN)
            Me.columnPlayDetail = New Global.System.Data.DataColumn("PlayDetail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayDetail)
            Me.columnTeeName0 = New Global.System.Data.DataColumn("TeeName0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName0)
            Me.columnTeeName1 = New Global.System.Data.DataColumn("TeeName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName1)
            Me.columnTeeName2 = New Global.System.Data.DataColumn("TeeName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName2)
            Me.columnTeeName3 = New Global.System.Data.DataColumn("TeeName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName3)
            Me.columnIniOpt1 = New Global.System.Data.DataColumn("IniOpt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt1)
            Me.columnIniOpt2 = New Global.System.Data.DataColumn("IniOpt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt2)
            Me.columnIniOpt3 = New Global.System.Data.DataColumn("IniOpt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt3)
            Me.columnIniOpt4 = New Global.System.Data.DataColumn("IniOpt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt4)
            Me.columnIniOpt5 = New Global.System.Data.DataColumn("IniOpt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt5)
            Me.columnIniOpt6 = New Global.System.Data.DataColumn("IniOpt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt6)
            Me.columnIniOpt7 = New Global.System.Data.DataColumn("IniOpt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt7)
            Me.columnIniOpt8 = New Global.System.Data.DataColumn("IniOpt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt8)
            Me.columnIniOpt9 = New Global.System.Data.DataColumn("IniOpt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt9)
            Me.columnIniOpt10 = New Global.System.Data.DataColumn("IniOpt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt10)
            Me.columnIniOpt11 = New Global.System.Data.DataColumn("IniOpt11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt11)
            Me.columnIniOpt12 = New Global.System.Data.DataColumn("IniOpt12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt12)
            Me.columnIniOpt13 = New Global.System.Data.DataColumn("IniOpt13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt13)
            Me.columnIniOpt14 = New Global.System.Data.DataColumn("IniOpt14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt14)
            Me.columnIniOpt15 = New Global.System.Data.DataColumn("IniOpt15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt15)
            Me.columnIniOpt16 = New Global.System.Data.DataColumn("IniOpt16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt16)
            Me.columnIniOpt17 = New Global.System.Data.DataColumn("IniOpt17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt17)
            Me.columnIniOpt18 = New Global.System.Data.DataColumn("IniOpt18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt18)
            Me.columnIniOpt19 = New Global.System.Data.DataColumn("IniOpt19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt19)
            Me.columnIniOpt20 = New Global.System.Data.DataColumn("IniOpt20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIniOpt20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnIniOpt1.MaxLength = 50
            Me.columnIniOpt2.MaxLength = 50
            Me.columnIniOpt3.MaxLength = 50
            Me.columnIniOpt4.MaxLength = 50
            Me.columnIniOpt5.MaxLength = 50
            Me.columnIniOpt6.MaxLength = 50
            Me.columnIniOpt7.MaxLength = 50
            Me.columnIniOpt8.MaxLength = 50
            Me.columnIniOpt9.MaxLength = 50
            Me.columnIniOpt10.MaxLength = 50
            Me.columnIniOpt11.MaxLength = 50
            Me.columnIniOpt12.MaxLength = 50
            Me.columnIniOpt13.MaxLength = 50
            Me.columnIniOpt14.MaxLength = 50
            Me.columnIniOpt15.MaxLength = 50
            Me.columnIniOpt16.MaxLength = 50
            Me.columnIniOpt17.MaxLength = 50
            Me.columnIniOpt18.MaxLength = 50
            Me.columnIniOpt19.MaxLength = 50
            Me.columnIniOpt20.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_InitRow() As T_InitRow
            Return CType(Me.NewRow,T_InitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_InitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_InitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_InitRowChangedEvent) Is Nothing) Then
                RaiseEvent T_InitRowChanged(Me, New T_InitRowChangeEvent(CType(e.Row,T_InitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_InitRowChangingEvent) Is Nothing) Then
                RaiseEvent T_InitRowChanging(Me, New T_InitRowChangeEvent(CType(e.Row,T_InitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_InitRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_InitRowDeleted(Me, New T_InitRowChangeEvent(CType(e.Row,T_InitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_InitRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_InitRowDeleting(Me, New T_InitRowChangeEvent(CType(e.Row,T_InitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_InitRow(ByVal row As T_InitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRalvaNia = New dsRalvaNia()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_InitDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_PlayNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PlayNameRow)
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnPlayInfoID As Global.System.Data.DataColumn
        
        Private columnTeeN As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt1 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt2 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt3 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt4 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt5 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt6 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt7 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt8 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt9 As Global.System.Data.DataColumn
        
        Private columnPlyNmOpt10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_PlayName"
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
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayInfoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayInfoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeeNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeeN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlyNmOpt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlyNmOpt10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PlayNameRow
            Get
                Return CType(Me.Rows(index),T_PlayNameRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayNameRowChanging As T_PlayNameRowChangeEventHandler
        
    End Class
    
End Class
