Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_CourseInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_CourseInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_CourseInfoRow(ByVal row As T_CourseInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_CourseInfoRow(ByVal _27Hall As Boolean, ByVal _2Green As Boolean, ByVal Address As String, ByVal ClubName As String, ByVal ClubNote As String, ByVal CourseNameC1 As String, ByVal CourseNameC2 As String, ByVal CourseNameC3 As String, ByVal Deleted As Boolean, ByVal Fax As String, ByVal Furigana As String, ByVal G1Grass As String, ByVal G1Name As String, ByVal G2Grass As String, ByVal G2Name As String, ByVal HomePage As String, ByVal ID As Integer, ByVal TeeName0 As String, ByVal TeeName1 As String, ByVal TeeName2 As String, ByVal TeeName3 As String, ByVal Tel As String, ByVal YubinNo As String, ByVal CourseOpt1 As String, ByVal CourseOpt2 As String, ByVal CourseOpt3 As String, ByVal CourseOpt4 As String, ByVal CourseOpt5 As String, ByVal CourseOpt6 As String, ByVal CourseOpt7 As String, ByVal CourseOpt8 As String, ByVal CourseOpt9 As String, ByVal CourseOpt10 As String) As T_CourseInfoRow
            Dim rowT_CourseInfoRow As T_CourseInfoRow = CType(Me.NewRow,T_CourseInfoRow)
            Dim columnValuesArray() As Object = New Object() {_27Hall, _2Green, Address, ClubName, ClubNote, CourseNameC1, CourseNameC2, CourseNameC3, Deleted, Fax, Furigana, G1Grass, G1Name, G2Grass, G2Name, HomePage, ID, TeeName0, TeeName1, TeeName2, TeeName3, Tel, YubinNo, CourseOpt1, CourseOpt2, CourseOpt3, CourseOpt4, CourseOpt5, CourseOpt6, CourseOpt7, CourseOpt8, CourseOpt9, CourseOpt10}
            rowT_CourseInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_CourseInfoRow)
            Return rowT_CourseInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As T_CourseInfoRow
            Return CType(Me.Rows.Find(New Object() {ID}),T_CourseInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_CourseInfoDataTable = CType(MyBase.Clone,T_CourseInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_CourseInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column27Hall = MyBase.Columns("27Hall")
            Me.column2Green = MyBase.Columns("2Green")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnClubName = MyBase.Columns("ClubName")
            Me.columnClubNote = MyBase.Columns("ClubNote")
            Me.columnCourseNameC1 = MyBase.Columns("CourseNameC1")
            Me.columnCourseNameC2 = MyBase.Columns("CourseNameC2")
            Me.columnCourseNameC3 = MyBase.Columns("CourseNameC3")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnG1Grass = MyBase.Columns("G1Grass")
            Me.columnG1Name = MyBase.Columns("G1Name")
            Me.columnG2Grass = MyBase.Columns("G2Grass")
            Me.columnG2Name = MyBase.Columns("G2Name")
            Me.columnHomePage = MyBase.Columns("HomePage")
            Me.columnID = MyBase.Columns("ID")
            Me.columnTeeName0 = MyBase.Columns("TeeName0")
            Me.columnTeeName1 = MyBase.Columns("TeeName1")
            Me.columnTeeName2 = MyBase.Columns("TeeName2")
            Me.columnTeeName3 = MyBase.Columns("TeeName3")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnYubinNo = MyBase.Columns("YubinNo")
            Me.columnCourseOpt1 = MyBase.Columns("CourseOpt1")
            Me.columnCourseOpt2 = MyBase.Columns("CourseOpt2")
            Me.columnCourseOpt3 = MyBase.Columns("CourseOpt3")
            Me.columnCourseOpt4 = MyBase.Columns("CourseOpt4")
            Me.columnCourseOpt5 = MyBase.Columns("CourseOpt5")
            Me.columnCourseOpt6 = MyBase.Columns("CourseOpt6")
            Me.columnCourseOpt7 = MyBase.Columns("CourseOpt7")
            Me.columnCourseOpt8 = MyBase.Columns("CourseOpt8")
            Me.columnCourseOpt9 = MyBase.Columns("CourseOpt9")
            Me.columnCourseOpt10 = MyBase.Columns("CourseOpt10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column27Hall = New Global.System.Data.DataColumn("27Hall", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.column27Hall.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column27Hall")
            Me.column27Hall.ExtendedProperties.Add("Generator_UserColumnName", "27Hall")
            MyBase.Columns.Add(Me.column27Hall)
            Me.column2Green = New Global.System.Data.DataColumn("2Green", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.column2Green.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2Green")
            Me.column2Green.ExtendedProperties.Add("Generator_UserColumnName", "2Green")
            MyBase.Columns.Add(Me.column2Green)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnClubName = New Global.System.Data.DataColumn("ClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubName)
            Me.columnClubNote = New Global.System.Data.DataColumn("ClubNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNote)
            Me.columnCourseNameC1 = New Global.System.Data.DataColumn("CourseNameC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseNameC1)
            Me.columnCourseNameC2 = New Global.System.Data.DataColumn("CourseNameC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseNameC2)
            Me.columnCourseNameC3 = New Global.System.Data.DataColumn("CourseNameC3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseNameC3)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnFurigana = New Global.System.Data.DataColumn("Furigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurigana)
            Me.columnG1Grass = New Global.System.Data.DataColumn("G1Grass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1Grass)
            Me.columnG1Name = New Global.System.Data.DataColumn("G1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1Name)
            Me.columnG2Grass = New Global.System.Data.DataColumn("G2Grass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2Grass)
            Me.columnG2Name = New Global.System.Data.DataColumn("G2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2Name)
            Me.columnHomePage = New Global.System.Data.DataColumn("HomePage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePage)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTeeName0 = New Global.System.Data.DataColumn("TeeName0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName0)
            Me.columnTeeName1 = New Global.System.Data.DataColumn("TeeName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName1)
            Me.columnTeeName2 = New Global.System.Data.DataColumn("TeeName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName2)
            Me.columnTeeName3 = New Global.System.Data.DataColumn("TeeName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeeName3)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnYubinNo = New Global.System.Data.DataColumn("YubinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYubinNo)
            Me.columnCourseOpt1 = New Global.System.Data.DataColumn("CourseOpt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt1)
            Me.columnCourseOpt2 = New Global.System.Data.DataColumn("CourseOpt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt2)
            Me.columnCourseOpt3 = New Global.System.Data.DataColumn("CourseOpt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt3)
            Me.columnCourseOpt4 = New Global.System.Data.DataColumn("CourseOpt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt4)
            Me.columnCourseOpt5 = New Global.System.Data.DataColumn("CourseOpt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt5)
            Me.columnCourseOpt6 = New Global.System.Data.DataColumn("CourseOpt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt6)
            Me.columnCourseOpt7 = New Global.System.Data.DataColumn("CourseOpt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt7)
            Me.columnCourseOpt8 = New Global.System.Data.DataColumn("CourseOpt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt8)
            Me.columnCourseOpt9 = New Global.System.Data.DataColumn("CourseOpt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt9)
            Me.columnCourseOpt10 = New Global.System.Data.DataColumn("CourseOpt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseOpt10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCourseOpt1.MaxLength = 50
            Me.columnCourseOpt2.MaxLength = 50
            Me.columnCourseOpt3.MaxLength = 50
            Me.columnCourseOpt4.MaxLength = 50
            Me.columnCourseOpt5.MaxLength = 50
            Me.columnCourseOpt6.MaxLength = 50
            Me.columnCourseOpt7.MaxLength = 50
            Me.columnCourseOpt8.MaxLength = 50
            Me.columnCourseOpt9.MaxLength = 50
            Me.columnCourseOpt10.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_CourseInfoRow() As T_CourseInfoRow
            Return CType(Me.NewRow,T_CourseInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_CourseInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_CourseInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_CourseInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent T_CourseInfoRowChanged(Me, New T_CourseInfoRowChangeEvent(CType(e.Row,T_CourseInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_CourseInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent T_CourseInfoRowChanging(Me, New T_CourseInfoRowChangeEvent(CType(e.Row,T_CourseInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_CourseInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_CourseInfoRowDeleted(Me, New T_CourseInfoRowChangeEvent(CType(e.Row,T_CourseInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_CourseInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_CourseInfoRowDeleting(Me, New T_CourseInfoRowChangeEvent(CType(e.Row,T_CourseInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_CourseInfoRow(ByVal row As T_CourseInfoRow)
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
            attribute2.FixedValue = "T_CourseInfoDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_InitDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_InitRow)
        
        Private columnColorAlbtrs As Global.System.Data.DataColumn
        
        Private columnColorBirdie As Global.System.Data.DataColumn
        
        Private columnColorBogey As Global.System.Data.DataColumn
        
        Private columnColorDblBgy As Global.System.Data.DataColumn
        
        Private columnColorEagle As Global.System.Data.DataColumn
        
        Private columnColorOthers As Global.System.Data.DataColumn
        
        Private columnColorPar As Global.System.Data.DataColumn
        
        Private columnColorTrplBgy As Global.System.Data.DataColumn
        
        Private columnCourseHP As Global.System.Data.DataColumn
        
        Private columnDbVerNo As Global.System.Data.DataColumn
        
        Private columnDefltRate0 As Global.System.Data.DataColumn
        
        Private columnDefltRate1 As Global.System.Data.DataColumn
        
        Private columnDefltRate2 As Global.System.Data.DataColumn
        
        Private columnDefltRate3 As Global.System.Data.DataColumn
        
        Private columnDetailExp0 As Global.System.Data.DataColumn
        
        Private columnDetailExp1 As Global.System.Data.DataColumn
        
        Private columnDetailExp2 As Global.System.Data.DataColumn
        
        Private columnDetailExp3 As Global.System.Data.DataColumn
        
        Private columnDetailExp4 As Global.System.Data.DataColumn
        
        Private columnDetailExp5 As Global.System.Data.DataColumn
        
        Private columnDetailExp6 As Global.System.Data.DataColumn
        
        Private columnDetailExp7 As Global.System.Data.DataColumn
        
        Private columnDetailName0 As Global.System.Data.DataColumn
        
        Private columnDetailName1 As Global.System.Data.DataColumn
        
        Private columnDetailName2 As Global.System.Data.DataColumn
        
        Private columnDetailName3 As Global.System.Data.DataColumn
        
        Private columnDetailName4 As Global.System.Data.DataColumn
        
        Private columnDetailName5 As Global.System.Data.DataColumn
        
        Private columnDetailName6 As Global.System.Data.DataColumn
        
        Private columnDetailName7 As Global.System.Data.DataColumn
        
        Private columnGreenGrass1 As Global.System.Data.DataColumn
        
        Private columnGreenGrass2 As Global.System.Data.DataColumn
        
        Private columnGreenName1 As Global.System.Data.DataColumn
        
        Private columnGreenName2 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJGAHP As Global.System.Data.DataColumn
        
        Private columnKenmei0 As Global.System.Data.DataColumn
        
        Private columnKenmei1 As Global.System.Data.DataColumn
        
        Private columnKenmei2 As Global.System.Data.DataColumn
        
        Private columnKenmei3 As Global.System.Data.DataColumn
        
        Private columnKenmei4 As Global.System.Data.DataColumn
        
        Private columnKenmei5 As Global.System.Data.DataColumn
        
        Private columnKenmei6 As Global.System.Data.DataColumn
        
        Private columnKenmei7 As Global.System.Data.DataColumn
        
        Private columnKenmei8 As Global.System.Data.DataColumn
        
        Private columnKenmei9 As Global.System.Data.DataColumn
        
        Private columnMUN As Global.System.Data.DataColumn
        
        Private columnPlayDetail As Global.System.Data.DataColumn
        
        Private columnTeeName0 As Global.System.Data.DataColumn
        
        Private columnTeeName1 As Global.System.Data.DataColumn
        
        Private columnTeeName2 As Global.System.Data.DataColumn
        
        Private columnTeeName3 As Global.System.Data.DataColumn
        
        Private columnIniOpt1 As Global.System.Data.DataColumn
        
        Private columnIniOpt2 As Global.System.Data.DataColumn
        
        Private columnIniOpt3 As Global.System.Data.DataColumn
        
        Private columnIniOpt4 As Global.System.Data.DataColumn
        
        Private columnIniOpt5 As Global.System.Data.DataColumn
        
        Private columnIniOpt6 As Global.System.Data.DataColumn
        
        Private columnIniOpt7 As Global.System.Data.DataColumn
        
        Private columnIniOpt8 As Global.System.Data.DataColumn
        
        Private columnIniOpt9 As Global.System.Data.DataColumn
        
        Private columnIniOpt10 As Global.System.Data.DataColumn
        
        Private columnIniOpt11 As Global.System.Data.DataColumn
        
        Private columnIniOpt12 As Global.System.Data.DataColumn
        
        Private columnIniOpt13 As Global.System.Data.DataColumn
        
        Private columnIniOpt14 As Global.System.Data.DataColumn
        
        Private columnIniOpt15 As Global.System.Data.DataColumn
        
        Private columnIniOpt16 As Global.System.Data.DataColumn
        
        Private columnIniOpt17 As Global.System.Data.DataColumn
        
        Private columnIniOpt18 As Global.System.Data.DataColumn
        
        Private columnIniOpt19 As Global.System.Data.DataColumn
        
        Private columnIniOpt20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Init"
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
        Public ReadOnly Property ColorAlbtrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorAlbtrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorBirdieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorBirdie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorBogeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorBogey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorDblBgyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorDblBgy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorEagleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorEagle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorOthersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorOthers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorPar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorTrplBgyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorTrplBgy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CourseHPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourseHP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DbVerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDbVerNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefltRate0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefltRate0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefltRate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefltRate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefltRate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefltRate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefltRate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefltRate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetailExp0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailExp0
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_InitRowChanging As T_InitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_InitRowChanged As T_InitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_InitRowDeleting As T_InitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_InitRowDeleted As T_InitRowChangeEventHandler
        
    End Class
    
End Class
