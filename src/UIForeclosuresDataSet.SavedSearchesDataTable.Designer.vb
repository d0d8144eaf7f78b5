Partial Public Class UIForeclosuresDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportConfigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UIForeclosuresDataSet = New UIForeclosuresDataSet()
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
            attribute2.FixedValue = "ReportConfigDataTable"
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
    Partial Public Class SavedSearchesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SavedSearchesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNameOfSearch As Global.System.Data.DataColumn
        
        Private columnDefaultSearch As Global.System.Data.DataColumn
        
        Private columnSavedSearch As Global.System.Data.DataColumn
        
        Private columnCounties As Global.System.Data.DataColumn
        
        Private columnSelections As Global.System.Data.DataColumn
        
        Private columnPropType As Global.System.Data.DataColumn
        
        Private columnPropCodes As Global.System.Data.DataColumn
        
        Private columnSaleFrom As Global.System.Data.DataColumn
        
        Private columnSaleTo As Global.System.Data.DataColumn
        
        Private columnActionSelected As Global.System.Data.DataColumn
        
        Private columnActionFrom As Global.System.Data.DataColumn
        
        Private columnActionTo As Global.System.Data.DataColumn
        
        Private columnValueFrom As Global.System.Data.DataColumn
        
        Private columnValueTo As Global.System.Data.DataColumn
        
        Private columnZips As Global.System.Data.DataColumn
        
        Private columnCities As Global.System.Data.DataColumn
        
        Private columnEquityPercent As Global.System.Data.DataColumn
        
        Private columnTrustee As Global.System.Data.DataColumn
        
        Private columnBldgMinSqFeet As Global.System.Data.DataColumn
        
        Private columnLotMinSqFeet As Global.System.Data.DataColumn
        
        Private columnReportDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SavedSearches"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameOfSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameOfSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SavedSearchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavedSearch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounties
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelections
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropCodesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropCodes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValueFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValueToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZips
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CitiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCities
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquityPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquityPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BldgMinSqFeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBldgMinSqFeet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotMinSqFeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLotMinSqFeet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SavedSearchesRow
            Get
                Return CType(Me.Rows(index),SavedSearchesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SavedSearchesRowChanging As SavedSearchesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SavedSearchesRowChanged As SavedSearchesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SavedSearchesRowDeleting As SavedSearchesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SavedSearchesRowDeleted As SavedSearchesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSavedSearchesRow(ByVal row As SavedSearchesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSavedSearchesRow( _
                    ByVal NameOfSearch As String,  _
                    ByVal DefaultSearch As Boolean,  _
                    ByVal SavedSearch As String,  _
                    ByVal Counties As String,  _
                    ByVal Selections As String,  _
                    ByVal PropType As String,  _
                    ByVal PropCodes As String,  _
                    ByVal SaleFrom As Date,  _
                    ByVal SaleTo As Date,  _
                    ByVal ActionSelected As Boolean,  _
                    ByVal ActionFrom As Date,  _
                    ByVal ActionTo As Date,  _
                    ByVal ValueFrom As Double,  _
                    ByVal ValueTo As Double,  _
                    ByVal Zips As String,  _
                    ByVal Cities As String,  _
                    ByVal EquityPercent As Double,  _
                    ByVal Trustee As String,  _
                    ByVal BldgMinSqFeet As Integer,  _
                    ByVal LotMinSqFeet As Integer,  _
                    ByVal ReportDate As Date) As SavedSearchesRow
            Dim rowSavedSearchesRow As SavedSearchesRow = CType(Me.NewRow,SavedSearchesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NameOfSearch, DefaultSearch, SavedSearch, Counties, Selections, PropType, PropCodes, SaleFrom, SaleTo, ActionSelected, ActionFrom, ActionTo, ValueFrom, ValueTo, Zips, Cities, EquityPercent, Trustee, BldgMinSqFeet, LotMinSqFeet, ReportDate}
            rowSavedSearchesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSavedSearchesRow)
            Return rowSavedSearchesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNameOfSearch(ByVal NameOfSearch As String) As SavedSearchesRow
            Return CType(Me.Rows.Find(New Object() {NameOfSearch}),SavedSearchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SavedSearchesDataTable = CType(MyBase.Clone,SavedSearchesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SavedSearchesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNameOfSearch = MyBase.Columns("NameOfSearch")
            Me.columnDefaultSearch = MyBase.Columns("DefaultSearch")
            Me.columnSavedSearch = MyBase.Columns("SavedSearch")
            Me.columnCounties = MyBase.Columns("Counties")
            Me.columnSelections = MyBase.Columns("Selections")
            Me.columnPropType = MyBase.Columns("PropType")
            Me.columnPropCodes = MyBase.Columns("PropCodes")
            Me.columnSaleFrom = MyBase.Columns("SaleFrom")
            Me.columnSaleTo = MyBase.Columns("SaleTo")
            Me.columnActionSelected = MyBase.Columns("ActionSelected")
            Me.columnActionFrom = MyBase.Columns("ActionFrom")
            Me.columnActionTo = MyBase.Columns("ActionTo")
            Me.columnValueFrom = MyBase.Columns("ValueFrom")
            Me.columnValueTo = MyBase.Columns("ValueTo")
            Me.columnZips = MyBase.Columns("Zips")
            Me.columnCities = MyBase.Columns("Cities")
            Me.columnEquityPercent = MyBase.Columns("EquityPercent")
            Me.columnTrustee = MyBase.Columns("Trustee")
            Me.columnBldgMinSqFeet = MyBase.Columns("BldgMinSqFeet")
            Me.columnLotMinSqFeet = MyBase.Columns("LotMinSqFeet")
            Me.columnReportDate = MyBase.Columns("ReportDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNameOfSearch = New Global.System.Data.DataColumn("NameOfSearch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOfSearch)
            Me.columnDefaultSearch = New Global.System.Data.DataColumn("DefaultSearch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSearch)
            Me.columnSavedSearch = New Global.System.Data.DataColumn("SavedSearch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavedSearch)
            Me.columnCounties = New Global.System.Data.DataColumn("Counties", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounties)
            Me.columnSelections = New Global.System.Data.DataColumn("Selections", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelections)
            Me.columnPropType = New Global.System.Data.DataColumn("PropType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropType)
            Me.columnPropCodes = New Global.System.Data.DataColumn("PropCodes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropCodes)
            Me.columnSaleFrom = New Global.System.Data.DataColumn("SaleFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleFrom)
            Me.columnSaleTo = New Global.System.Data.DataColumn("SaleTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleTo)
            Me.columnActionSelected = New Global.System.Data.DataColumn("ActionSelected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionSelected)
            Me.columnActionFrom = New Global.System.Data.DataColumn("ActionFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionFrom)
            Me.columnActionTo = New Global.System.Data.DataColumn("ActionTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionTo)
            Me.columnValueFrom = New Global.System.Data.DataColumn("ValueFrom", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueFrom)
            Me.columnValueTo = New Global.System.Data.DataColumn("ValueTo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueTo)
            Me.columnZips = New Global.System.Data.DataColumn("Zips", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZips)
            Me.columnCities = New Global.System.Data.DataColumn("Cities", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCities)
            Me.columnEquityPercent = New Global.System.Data.DataColumn("EquityPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityPercent)
            Me.columnTrustee = New Global.System.Data.DataColumn("Trustee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnBldgMinSqFeet = New Global.System.Data.DataColumn("BldgMinSqFeet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldgMinSqFeet)
            Me.columnLotMinSqFeet = New Global.System.Data.DataColumn("LotMinSqFeet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLotMinSqFeet)
            Me.columnReportDate = New Global.System.Data.DataColumn("ReportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNameOfSearch}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnNameOfSearch.AllowDBNull = false
            Me.columnNameOfSearch.Unique = true
            Me.columnNameOfSearch.MaxLength = 255
            Me.columnSavedSearch.MaxLength = 255
            Me.columnCounties.MaxLength = 15
            Me.columnSelections.MaxLength = 15
            Me.columnPropType.MaxLength = 15
            Me.columnPropCodes.MaxLength = 20
            Me.columnZips.MaxLength = 536870910
            Me.columnCities.MaxLength = 536870910
            Me.columnTrustee.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSavedSearchesRow() As SavedSearchesRow
            Return CType(Me.NewRow,SavedSearchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SavedSearchesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SavedSearchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SavedSearchesRowChangedEvent) Is Nothing) Then
                RaiseEvent SavedSearchesRowChanged(Me, New SavedSearchesRowChangeEvent(CType(e.Row,SavedSearchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SavedSearchesRowChangingEvent) Is Nothing) Then
                RaiseEvent SavedSearchesRowChanging(Me, New SavedSearchesRowChangeEvent(CType(e.Row,SavedSearchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SavedSearchesRowDeletedEvent) Is Nothing) Then
                RaiseEvent SavedSearchesRowDeleted(Me, New SavedSearchesRowChangeEvent(CType(e.Row,SavedSearchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SavedSearchesRowDeletingEvent) Is Nothing) Then
                RaiseEvent SavedSearchesRowDeleting(Me, New SavedSearchesRowChangeEvent(CType(e.Row,SavedSearchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSavedSearchesRow(ByVal row As SavedSearchesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
