Option Strict Off
Option Explicit On

Partial Public Class StaffDetailsDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeductionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeductionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDesignation = New Global.System.Data.DataColumn("Designation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesignation)
            Me.columnGpfNo = New Global.System.Data.DataColumn("GpfNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGpfNo)
            Me.columnFbsNo = New Global.System.Data.DataColumn("FbsNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbsNo)
            Me.columnHbaNo = New Global.System.Data.DataColumn("HbaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHbaNo)
            Me.columnGpfAmt = New Global.System.Data.DataColumn("GpfAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGpfAmt)
            Me.columnFbsAmt = New Global.System.Data.DataColumn("FbsAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbsAmt)
            Me.columnHbaAmt = New Global.System.Data.DataColumn("HbaAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHbaAmt)
            Me.columnGpfTotal = New Global.System.Data.DataColumn("GpfTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGpfTotal)
            Me.columnSliNo1 = New Global.System.Data.DataColumn("SliNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo1)
            Me.columnSliNo2 = New Global.System.Data.DataColumn("SliNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo2)
            Me.columnSliNo3 = New Global.System.Data.DataColumn("SliNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo3)
            Me.columnSliNo4 = New Global.System.Data.DataColumn("SliNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo4)
            Me.columnSliNo5 = New Global.System.Data.DataColumn("SliNo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo5)
            Me.columnSliNo6 = New Global.System.Data.DataColumn("SliNo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo6)
            Me.columnSliNo7 = New Global.System.Data.DataColumn("SliNo7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliNo7)
            Me.columnSliAmt1 = New Global.System.Data.DataColumn("SliAmt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt1)
            Me.columnSliAmt2 = New Global.System.Data.DataColumn("SliAmt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt2)
            Me.columnSliAmt3 = New Global.System.Data.DataColumn("SliAmt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt3)
            Me.columnSliAmt4 = New Global.System.Data.DataColumn("SliAmt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt4)
            Me.columnSliAmt5 = New Global.System.Data.DataColumn("SliAmt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt5)
            Me.columnSliAmt6 = New Global.System.Data.DataColumn("SliAmt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt6)
            Me.columnSliAmt7 = New Global.System.Data.DataColumn("SliAmt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliAmt7)
            Me.columnGisNo = New Global.System.Data.DataColumn("GisNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGisNo)
            Me.columnGisAmt = New Global.System.Data.DataColumn("GisAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGisAmt)
            Me.columnSliTotal = New Global.System.Data.DataColumn("SliTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSliTotal)
            Me.columnLicNo1 = New Global.System.Data.DataColumn("LicNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo1)
            Me.columnLicNo2 = New Global.System.Data.DataColumn("LicNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo2)
            Me.columnLicNo3 = New Global.System.Data.DataColumn("LicNo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo3)
            Me.columnLicNo4 = New Global.System.Data.DataColumn("LicNo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo4)
            Me.columnLicNo5 = New Global.System.Data.DataColumn("LicNo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo5)
            Me.columnLicNo6 = New Global.System.Data.DataColumn("LicNo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo6)
            Me.columnLicNo7 = New Global.System.Data.DataColumn("LicNo7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo7)
            Me.columnLicNo8 = New Global.System.Data.DataColumn("LicNo8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo8)
            Me.columnLicNo9 = New Global.System.Data.DataColumn("LicNo9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo9)
            Me.columnLicNo10 = New Global.System.Data.DataColumn("LicNo10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicNo10)
            Me.columnLicAmt1 = New Global.System.Data.DataColumn("LicAmt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt1)
            Me.columnLicAmt2 = New Global.System.Data.DataColumn("LicAmt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt2)
            Me.columnLicAmt3 = New Global.System.Data.DataColumn("LicAmt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt3)
            Me.columnLicAmt4 = New Global.System.Data.DataColumn("LicAmt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt4)
            Me.columnLicAmt5 = New Global.System.Data.DataColumn("LicAmt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt5)
            Me.columnLicAmt6 = New Global.System.Data.DataColumn("LicAmt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt6)
            Me.columnLicAmt7 = New Global.System.Data.DataColumn("LicAmt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt7)
            Me.columnLicAmt8 = New Global.System.Data.DataColumn("LicAmt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt8)
            Me.columnLicAmt9 = New Global.System.Data.DataColumn("LicAmt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt9)
            Me.columnLicAmt10 = New Global.System.Data.DataColumn("LicAmt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicAmt10)
            Me.columnLicTotal = New Global.System.Data.DataColumn("LicTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnId.MaxLength = 50
            Me.columnName.MaxLength = 50
            Me.columnDesignation.MaxLength = 50
            Me.columnGpfNo.MaxLength = 50
            Me.columnFbsNo.MaxLength = 50
            Me.columnHbaNo.MaxLength = 50
            Me.columnGpfAmt.MaxLength = 50
            Me.columnFbsAmt.MaxLength = 50
            Me.columnHbaAmt.MaxLength = 50
            Me.columnGpfTotal.MaxLength = 50
            Me.columnSliNo1.MaxLength = 50
            Me.columnSliNo2.MaxLength = 50
            Me.columnSliNo3.MaxLength = 50
            Me.columnSliNo4.MaxLength = 50
            Me.columnSliNo5.MaxLength = 50
            Me.columnSliNo6.MaxLength = 50
            Me.columnSliNo7.MaxLength = 50
            Me.columnSliAmt1.MaxLength = 50
            Me.columnSliAmt2.MaxLength = 50
            Me.columnSliAmt3.MaxLength = 50
            Me.columnSliAmt4.MaxLength = 50
            Me.columnSliAmt5.MaxLength = 50
            Me.columnSliAmt6.MaxLength = 50
            Me.columnSliAmt7.MaxLength = 50
            Me.columnGisNo.MaxLength = 50
            Me.columnGisAmt.MaxLength = 50
            Me.columnSliTotal.MaxLength = 50
            Me.columnLicNo1.MaxLength = 50
            Me.columnLicNo2.MaxLength = 50
            Me.columnLicNo3.MaxLength = 50
            Me.columnLicNo4.MaxLength = 50
            Me.columnLicNo5.MaxLength = 50
            Me.columnLicNo6.MaxLength = 50
            Me.columnLicNo7.MaxLength = 50
            Me.columnLicNo8.MaxLength = 50
            Me.columnLicNo9.MaxLength = 50
            Me.columnLicNo10.MaxLength = 50
            Me.columnLicAmt1.MaxLength = 50
            Me.columnLicAmt2.MaxLength = 50
            Me.columnLicAmt3.MaxLength = 50
            Me.columnLicAmt4.MaxLength = 50
            Me.columnLicAmt5.MaxLength = 50
            Me.columnLicAmt6.MaxLength = 50
            Me.columnLicAmt7.MaxLength = 50
            Me.columnLicAmt8.MaxLength = 50
            Me.columnLicAmt9.MaxLength = 50
            Me.columnLicAmt10.MaxLength = 50
            Me.columnLicTotal.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDeductionsRow() As DeductionsRow
            Return CType(Me.NewRow,DeductionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeductionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeductionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DeductionsRowChangedEvent) Is Nothing) Then
                RaiseEvent DeductionsRowChanged(Me, New DeductionsRowChangeEvent(CType(e.Row,DeductionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DeductionsRowChangingEvent) Is Nothing) Then
                RaiseEvent DeductionsRowChanging(Me, New DeductionsRowChangeEvent(CType(e.Row,DeductionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DeductionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DeductionsRowDeleted(Me, New DeductionsRowChangeEvent(CType(e.Row,DeductionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DeductionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DeductionsRowDeleting(Me, New DeductionsRowChangeEvent(CType(e.Row,DeductionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDeductionsRow(ByVal row As DeductionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StaffDetailsDataSet2 = New StaffDetailsDataSet2()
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
            attribute2.FixedValue = "DeductionsDataTable"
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
    Partial Public Class FamilyDataTable
        Inherits Global.System.Data.TypedTableBase(Of FamilyRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnDesignation As Global.System.Data.DataColumn
        
        Private columnFamily1 As Global.System.Data.DataColumn
        
        Private columnFamily2 As Global.System.Data.DataColumn
        
        Private columnFamily3 As Global.System.Data.DataColumn
        
        Private columnFamily4 As Global.System.Data.DataColumn
        
        Private columnFamily5 As Global.System.Data.DataColumn
        
        Private columnChildName1 As Global.System.Data.DataColumn
        
        Private columnChildName2 As Global.System.Data.DataColumn
        
        Private columnChildName3 As Global.System.Data.DataColumn
        
        Private columnChildName4 As Global.System.Data.DataColumn
        
        Private columnChildName5 As Global.System.Data.DataColumn
        
        Private columnChildAge1 As Global.System.Data.DataColumn
        
        Private columnChildAge2 As Global.System.Data.DataColumn
        
        Private columnChildAge3 As Global.System.Data.DataColumn
        
        Private columnChildAge4 As Global.System.Data.DataColumn
        
        Private columnChildAge5 As Global.System.Data.DataColumn
        
        Private columnChildEdn1 As Global.System.Data.DataColumn
        
        Private columnChildEdn2 As Global.System.Data.DataColumn
        
        Private columnChildEdn3 As Global.System.Data.DataColumn
        
        Private columnChildEdn4 As Global.System.Data.DataColumn
        
        Private columnChildEdn5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Family"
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
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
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
        Public ReadOnly Property DesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Family1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Family2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Family3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Family4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Family5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildAge1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildAge1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildAge2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildAge2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildAge3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildAge3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildAge4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildAge4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildAge5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildAge5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildEdn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildEdn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildEdn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildEdn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildEdn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildEdn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildEdn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildEdn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildEdn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildEdn5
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamilyRowChanging As FamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamilyRowChanged As FamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamilyRowDeleting As FamilyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamilyRowDeleted As FamilyRowChangeEventHandler
        
    End Class
    
End Class
