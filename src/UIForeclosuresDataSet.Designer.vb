Option Strict Off
Option Explicit On

Partial Public Class UIForeclosuresDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableInputTable As InputTableDataTable
    
    Private tableMailingLabels As MailingLabelsDataTable
    
    Private tableReportConfig As ReportConfigDataTable
    
    Private tableSavedSearches As SavedSearchesDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "UIForeclosuresDataSet"
        Me.Namespace = "http://tempuri.org/UIForeclosuresDataSet.xsd"
        Me.tableInputTable = New InputTableDataTable()
        MyBase.Tables.Add(Me.tableInputTable)
        Me.tableMailingLabels = New MailingLabelsDataTable()
        MyBase.Tables.Add(Me.tableMailingLabels)
        Me.tableReportConfig = New ReportConfigDataTable()
        MyBase.Tables.Add(Me.tableReportConfig)
        Me.tableSavedSearches = New SavedSearchesDataTable()
        MyBase.Tables.Add(Me.tableSavedSearches)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InputTableRowChangeEventHandler(ByVal sender As Object, ByVal e As InputTableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MailingLabelsRowChangeEventHandler(ByVal sender As Object, ByVal e As MailingLabelsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReportConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportConfigRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SavedSearchesRowChangeEventHandler(ByVal sender As Object, ByVal e As SavedSearchesRowChangeEvent)
    
    Partial Public Class MailingLabelsDataTable
        Inherits Global.System.Data.TypedTableBase(Of MailingLabelsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private column1stBarCoded As Global.System.Data.DataColumn
        
        Private column1stName As Global.System.Data.DataColumn
        
        Private column1stAddress As Global.System.Data.DataColumn
        
        Private column1stCSZip As Global.System.Data.DataColumn
        
        Private column2ndBarCoded As Global.System.Data.DataColumn
        
        Private column2ndName As Global.System.Data.DataColumn
        
        Private column2ndAddress As Global.System.Data.DataColumn
        
        Private column2ndCSZip As Global.System.Data.DataColumn
        
        Private column3rdBarCoded As Global.System.Data.DataColumn
        
        Private column3rdName As Global.System.Data.DataColumn
        
        Private column3rdAddress As Global.System.Data.DataColumn
        
        Private column3rdCSZip As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MailingLabels"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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
        Public ReadOnly Property _1stBarCodedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1stBarCoded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1stNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1stName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1stAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1stAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1stCSZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column1stCSZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2ndBarCodedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2ndBarCoded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2ndNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2ndName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2ndAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2ndAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2ndCSZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2ndCSZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _3rdBarCodedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3rdBarCoded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _3rdNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3rdName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _3rdAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3rdAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _3rdCSZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3rdCSZip
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MailingLabelsRowChanging As MailingLabelsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MailingLabelsRowChanged As MailingLabelsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MailingLabelsRowDeleting As MailingLabelsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MailingLabelsRowDeleted As MailingLabelsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.column1stBarCoded = New Global.System.Data.DataColumn("1stBarCoded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1stBarCoded.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1stBarCoded")
            Me.column1stBarCoded.ExtendedProperties.Add("Generator_UserColumnName", "1stBarCoded")
            MyBase.Columns.Add(Me.column1stBarCoded)
            Me.column1stName = New Global.System.Data.DataColumn("1stName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1stName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1stName")
            Me.column1stName.ExtendedProperties.Add("Generator_UserColumnName", "1stName")
            MyBase.Columns.Add(Me.column1stName)
            Me.column1stAddress = New Global.System.Data.DataColumn("1stAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1stAddress.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1stAddress")
            Me.column1stAddress.ExtendedProperties.Add("Generator_UserColumnName", "1stAddress")
            MyBase.Columns.Add(Me.column1stAddress)
            Me.column1stCSZip = New Global.System.Data.DataColumn("1stCSZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1stCSZip.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1stCSZip")
            Me.column1stCSZip.ExtendedProperties.Add("Generator_UserColumnName", "1stCSZip")
            MyBase.Columns.Add(Me.column1stCSZip)
            Me.column2ndBarCoded = New Global.System.Data.DataColumn("2ndBarCoded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2ndBarCoded.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2ndBarCoded")
            Me.column2ndBarCoded.ExtendedProperties.Add("Generator_UserColumnName", "2ndBarCoded")
            MyBase.Columns.Add(Me.column2ndBarCoded)
            Me.column2ndName = New Global.System.Data.DataColumn("2ndName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2ndName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2ndName")
            Me.column2ndName.ExtendedProperties.Add("Generator_UserColumnName", "2ndName")
            MyBase.Columns.Add(Me.column2ndName)
            Me.column2ndAddress = New Global.System.Data.DataColumn("2ndAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2ndAddress.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2ndAddress")
            Me.column2ndAddress.ExtendedProperties.Add("Generator_UserColumnName", "2ndAddress")
            MyBase.Columns.Add(Me.column2ndAddress)
            Me.column2ndCSZip = New Global.System.Data.DataColumn("2ndCSZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2ndCSZip.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2ndCSZip")
            Me.column2ndCSZip.ExtendedProperties.Add("Generator_UserColumnName", "2ndCSZip")
            MyBase.Columns.Add(Me.column2ndCSZip)
            Me.column3rdBarCoded = New Global.System.Data.DataColumn("3rdBarCoded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3rdBarCoded.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3rdBarCoded")
            Me.column3rdBarCoded.ExtendedProperties.Add("Generator_UserColumnName", "3rdBarCoded")
            MyBase.Columns.Add(Me.column3rdBarCoded)
            Me.column3rdName = New Global.System.Data.DataColumn("3rdName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3rdName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3rdName")
            Me.column3rdName.ExtendedProperties.Add("Generator_UserColumnName", "3rdName")
            MyBase.Columns.Add(Me.column3rdName)
            Me.column3rdAddress = New Global.System.Data.DataColumn("3rdAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3rdAddress.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3rdAddress")
            Me.column3rdAddress.ExtendedProperties.Add("Generator_UserColumnName", "3rdAddress")
            MyBase.Columns.Add(Me.column3rdAddress)
            Me.column3rdCSZip = New Global.System.Data.DataColumn("3rdCSZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3rdCSZip.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3rdCSZip")
            Me.column3rdCSZip.ExtendedProperties.Add("Generator_UserColumnName", "3rdCSZip")
            MyBase.Columns.Add(Me.column3rdCSZip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.column1stBarCoded.MaxLength = 20
            Me.column1stName.MaxLength = 255
            Me.column1stAddress.MaxLength = 255
            Me.column1stCSZip.MaxLength = 255
            Me.column2ndBarCoded.MaxLength = 20
            Me.column2ndName.MaxLength = 255
            Me.column2ndAddress.MaxLength = 255
            Me.column2ndCSZip.MaxLength = 255
            Me.column3rdBarCoded.MaxLength = 20
            Me.column3rdName.MaxLength = 255
            Me.column3rdAddress.MaxLength = 255
            Me.column3rdCSZip.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMailingLabelsRow() As MailingLabelsRow
            Return CType(Me.NewRow,MailingLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MailingLabelsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MailingLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MailingLabelsRowChangedEvent) Is Nothing) Then
                RaiseEvent MailingLabelsRowChanged(Me, New MailingLabelsRowChangeEvent(CType(e.Row,MailingLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MailingLabelsRowChangingEvent) Is Nothing) Then
                RaiseEvent MailingLabelsRowChanging(Me, New MailingLabelsRowChangeEvent(CType(e.Row,MailingLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MailingLabelsRowDeletedEvent) Is Nothing) Then
                RaiseEvent MailingLabelsRowDeleted(Me, New MailingLabelsRowChangeEvent(CType(e.Row,MailingLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MailingLabelsRowDeletingEvent) Is Nothing) Then
                RaiseEvent MailingLabelsRowDeleting(Me, New MailingLabelsRowChangeEvent(CType(e.Row,MailingLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMailingLabelsRow(ByVal row As MailingLabelsRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "MailingLabelsDataTable"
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
    Partial Public Class ReportConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportConfigRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnConfigName As Global.System.Data.DataColumn
        
        Private columnSelectedFields As Global.System.Data.DataColumn
        
        Private columnFlagDefault As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReportConfig"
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
        Public ReadOnly Property ConfigNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelectedFieldsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectedFields
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlagDefault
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReportConfigRow
            Get
                Return CType(Me.Rows(index),ReportConfigRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportConfigRowChanging As ReportConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportConfigRowChanged As ReportConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportConfigRowDeleting As ReportConfigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportConfigRowDeleted As ReportConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddReportConfigRow(ByVal row As ReportConfigRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddReportConfigRow(ByVal ConfigName As String, ByVal SelectedFields As String, ByVal FlagDefault As Boolean) As ReportConfigRow
            Dim rowReportConfigRow As ReportConfigRow = CType(Me.NewRow,ReportConfigRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ConfigName, SelectedFields, FlagDefault}
            rowReportConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportConfigRow)
            Return rowReportConfigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ReportConfigRow
            Return CType(Me.Rows.Find(New Object() {ID}),ReportConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportConfigDataTable = CType(MyBase.Clone,ReportConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportConfigDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnConfigName = MyBase.Columns("ConfigName")
            Me.columnSelectedFields = MyBase.Columns("SelectedFields")
            Me.columnFlagDefault = MyBase.Columns("FlagDefault")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnConfigName = New Global.System.Data.DataColumn("ConfigName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigName)
            Me.columnSelectedFields = New Global.System.Data.DataColumn("SelectedFields", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectedFields)
            Me.columnFlagDefault = New Global.System.Data.DataColumn("FlagDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlagDefault)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnConfigName.MaxLength = 255
            Me.columnSelectedFields.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewReportConfigRow() As ReportConfigRow
            Return CType(Me.NewRow,ReportConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportConfigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportConfigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReportConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent ReportConfigRowChanged(Me, New ReportConfigRowChangeEvent(CType(e.Row,ReportConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReportConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent ReportConfigRowChanging(Me, New ReportConfigRowChangeEvent(CType(e.Row,ReportConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReportConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReportConfigRowDeleted(Me, New ReportConfigRowChangeEvent(CType(e.Row,ReportConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReportConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReportConfigRowDeleting(Me, New ReportConfigRowChangeEvent(CType(e.Row,ReportConfigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveReportConfigRow(ByVal row As ReportConfigRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
