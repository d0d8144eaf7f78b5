Option Strict Off
Option Explicit On

Partial Public Class UIForeclosuresDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InputTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of InputTableRow)
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnReportDate As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnFileDate As Global.System.Data.DataColumn
        
        Private columnFileNumber As Global.System.Data.DataColumn
        
        Private columnParcel As Global.System.Data.DataColumn
        
        Private columnParcelCount As Global.System.Data.DataColumn
        
        Private columnMultiParcels As Global.System.Data.DataColumn
        
        Private columnPropertyType As Global.System.Data.DataColumn
        
        Private columnMortgageDate As Global.System.Data.DataColumn
        
        Private columnMortgageFileNumber As Global.System.Data.DataColumn
        
        Private columnMortgageAmount As Global.System.Data.DataColumn
        
        Private columnFhaVa As Global.System.Data.DataColumn
        
        Private columnTrustorLast As Global.System.Data.DataColumn
        
        Private columnTrustorFirst As Global.System.Data.DataColumn
        
        Private columnCurrentOwnerLast As Global.System.Data.DataColumn
        
        Private columnCurrentOwnerFirst As Global.System.Data.DataColumn
        
        Private columnPropertyAddress As Global.System.Data.DataColumn
        
        Private columnPropertyCity As Global.System.Data.DataColumn
        
        Private columnPropertyState As Global.System.Data.DataColumn
        
        Private columnPropertyZip As Global.System.Data.DataColumn
        
        Private columnPropertyPlus4 As Global.System.Data.DataColumn
        
        Private columnMailingAddress As Global.System.Data.DataColumn
        
        Private columnMailingCity As Global.System.Data.DataColumn
        
        Private columnMailingState As Global.System.Data.DataColumn
        
        Private columnMailingZip As Global.System.Data.DataColumn
        
        Private columnMailingPlus4 As Global.System.Data.DataColumn
        
        Private columnBeneficiary As Global.System.Data.DataColumn
        
        Private columnBeneficiaryAddress As Global.System.Data.DataColumn
        
        Private columnBeneficiaryCity As Global.System.Data.DataColumn
        
        Private columnBeneficiaryState As Global.System.Data.DataColumn
        
        Private columnBeneficiaryZip As Global.System.Data.DataColumn
        
        Private columnTrusteeSaleNumber As Global.System.Data.DataColumn
        
        Private columnTrustee As Global.System.Data.DataColumn
        
        Private columnTrusteePhone As Global.System.Data.DataColumn
        
        Private columnTrusteeAddress As Global.System.Data.DataColumn
        
        Private columnTrusteeCity As Global.System.Data.DataColumn
        
        Private columnTrusteeState As Global.System.Data.DataColumn
        
        Private columnTrusteeZip As Global.System.Data.DataColumn
        
        Private columnTrusteePlus4 As Global.System.Data.DataColumn
        
        Private columnSubdivision As Global.System.Data.DataColumn
        
        Private columnLot As Global.System.Data.DataColumn
        
        Private columnMCRNum As Global.System.Data.DataColumn
        
        Private columnSaleDate As Global.System.Data.DataColumn
        
        Private columnSaleTime As Global.System.Data.DataColumn
        
        Private columnSalePlace As Global.System.Data.DataColumn
        
        Private columnPropertyUseCode As Global.System.Data.DataColumn
        
        Private columnDeedDate As Global.System.Data.DataColumn
        
        Private columnDeedFileNumber As Global.System.Data.DataColumn
        
        Private columnDeedSalePrice As Global.System.Data.DataColumn
        
        Private columnAssessorFCV As Global.System.Data.DataColumn
        
        Private columnBldgSquareFeet As Global.System.Data.DataColumn
        
        Private columnPool As Global.System.Data.DataColumn
        
        Private columnYearBuilt As Global.System.Data.DataColumn
        
        Private columnTaxYear As Global.System.Data.DataColumn
        
        Private columnLotSquareFeet As Global.System.Data.DataColumn
        
        Private columnLotAcres As Global.System.Data.DataColumn
        
        Private columnCompValue As Global.System.Data.DataColumn
        
        Private columnEstEquity As Global.System.Data.DataColumn
        
        Private columnEquityPercent As Global.System.Data.DataColumn
        
        Private columnActionDate As Global.System.Data.DataColumn
        
        Private columnInterested As Global.System.Data.DataColumn
        
        Private columnMailTo As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnPType As Global.System.Data.DataColumn
        
        Private columnPCode As Global.System.Data.DataColumn
        
        Private columnCancelDate As Global.System.Data.DataColumn
        
        Private columnCancelFileNumber As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InputTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParcelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParcelCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MultiParcelsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiParcels
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MortgageDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMortgageDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MortgageFileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMortgageFileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MortgageAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMortgageAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FhaVaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhaVa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrustorLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustorLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrustorFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustorFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrentOwnerLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentOwnerLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CurrentOwnerFirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrentOwnerFirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyPlus4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyPlus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailingCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailingStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailingZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailingPlus4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingPlus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficiaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficiaryAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiaryAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficiaryCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiaryCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficiaryStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiaryState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BeneficiaryZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiaryZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteeSaleNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeSaleNumber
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
        Public ReadOnly Property TrusteePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteeAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrusteePlus4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteePlus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubdivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MCRNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCRNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalePlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalePlace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PropertyUseCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropertyUseCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeedFileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeedFileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeedSalePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeedSalePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AssessorFCVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessorFCV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BldgSquareFeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBldgSquareFeet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearBuiltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearBuilt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotSquareFeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLotSquareFeet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotAcresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLotAcres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstEquityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstEquity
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
        Public ReadOnly Property ActionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InterestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CancelFileNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelFileNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InputTableRowChanging As InputTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InputTableRowChanged As InputTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InputTableRowDeleting As InputTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InputTableRowDeleted As InputTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInputTableRow(ByVal row As InputTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInputTableRow( _
                    ByVal Status As String,  _
                    ByVal ReportDate As Date,  _
                    ByVal County As String,  _
                    ByVal FileDate As Date,  _
                    ByVal FileNumber As String,  _
                    ByVal Parcel As String,  _
                    ByVal ParcelCount As Short,  _
                    ByVal MultiParcels As String,  _
                    ByVal PropertyType As String,  _
                    ByVal MortgageDate As Date,  _
                    ByVal MortgageFileNumber As String,  _
                    ByVal MortgageAmount As Decimal,  _
                    ByVal FhaVa As String,  _
                    ByVal TrustorLast As String,  _
                    ByVal TrustorFirst As String,  _
                    ByVal CurrentOwnerLast As String,  _
                    ByVal CurrentOwnerFirst As String,  _
                    ByVal PropertyAddress As String,  _
                    ByVal PropertyCity As String,  _
                    ByVal PropertyState As String,  _
                    ByVal PropertyZip As String,  _
                    ByVal PropertyPlus4 As String,  _
                    ByVal MailingAddress As String,  _
                    ByVal MailingCity As String,  _
                    ByVal MailingState As String,  _
                    ByVal MailingZip As String,  _
                    ByVal MailingPlus4 As String,  _
                    ByVal Beneficiary As String,  _
                    ByVal BeneficiaryAddress As String,  _
                    ByVal BeneficiaryCity As String,  _
                    ByVal BeneficiaryState As String,  _
                    ByVal BeneficiaryZip As String,  _
                    ByVal TrusteeSaleNumber As String,  _
                    ByVal Trustee As String,  _
                    ByVal TrusteePhone As String,  _
                    ByVal TrusteeAddress As String,  _
                    ByVal TrusteeCity As String,  _
                    ByVal TrusteeState As String,  _
                    ByVal TrusteeZip As String,  _
                    ByVal TrusteePlus4 As String,  _
                    ByVal Subdivision As String,  _
                    ByVal Lot As String,  _
                    ByVal MCRNum As String,  _
                    ByVal SaleDate As Date,  _
                    ByVal SaleTime As Date,  _
                    ByVal SalePlace As String,  _
                    ByVal PropertyUseCode As String,  _
                    ByVal DeedDate As Date,  _
                    ByVal DeedFileNumber As String,  _
                    ByVal DeedSalePrice As Decimal,  _
                    ByVal AssessorFCV As Decimal,  _
                    ByVal BldgSquareFeet As Integer,  _
                    ByVal Pool As String,  _
                    ByVal YearBuilt As String,  _
                    ByVal TaxYear As String,  _
                    ByVal LotSquareFeet As Integer,  _
                    ByVal LotAcres As Double,  _
                    ByVal CompValue As Decimal,  _
                    ByVal EstEquity As Decimal,  _
                    ByVal EquityPercent As Double,  _
                    ByVal ActionDate As Date,  _
                    ByVal Interested As Boolean,  _
                    ByVal MailTo As Boolean,  _
                    ByVal Comments As String,  _
                    ByVal PType As String,  _
                    ByVal PCode As String,  _
                    ByVal CancelDate As Date,  _
                    ByVal CancelFileNumber As String,  _
                    ByVal Latitude As Double,  _
                    ByVal Longitude As Double) As InputTableRow
            Dim rowInputTableRow As InputTableRow = CType(Me.NewRow,InputTableRow)
            Dim columnValuesArray() As Object = New Object() {Status, ReportDate, County, FileDate, FileNumber, Parcel, ParcelCount, MultiParcels, PropertyType, MortgageDate, MortgageFileNumber, MortgageAmount, FhaVa, TrustorLast, TrustorFirst, CurrentOwnerLast, CurrentOwnerFirst, PropertyAddress, PropertyCity, PropertyState, PropertyZip, PropertyPlus4, MailingAddress, MailingCity, MailingState, MailingZip, MailingPlus4, Beneficiary, BeneficiaryAddress, BeneficiaryCity, BeneficiaryState, BeneficiaryZip, TrusteeSaleNumber, Trustee, TrusteePhone, TrusteeAddress, TrusteeCity, TrusteeState, TrusteeZip, TrusteePlus4, Subdivision, Lot, MCRNum, SaleDate, SaleTime, SalePlace, PropertyUseCode, DeedDate, DeedFileNumber, DeedSalePrice, AssessorFCV, BldgSquareFeet, Pool, YearBuilt, TaxYear, LotSquareFeet, LotAcres, CompValue, EstEquity, EquityPercent, ActionDate, Interested, MailTo, Comments, PType, PCode, CancelDate, CancelFileNumber, Latitude, Longitude}
            rowInputTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInputTableRow)
            Return rowInputTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCountyFileNumber(ByVal County As String, ByVal FileNumber As String) As InputTableRow
            Return CType(Me.Rows.Find(New Object() {County, FileNumber}),InputTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InputTableDataTable = CType(MyBase.Clone,InputTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InputTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnReportDate = MyBase.Columns("ReportDate")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnFileDate = MyBase.Columns("FileDate")
            Me.columnFileNumber = MyBase.Columns("FileNumber")
            Me.columnParcel = MyBase.Columns("Parcel")
            Me.columnParcelCount = MyBase.Columns("ParcelCount")
            Me.columnMultiParcels = MyBase.Columns("MultiParcels")
            Me.columnPropertyType = MyBase.Columns("PropertyType")
            Me.columnMortgageDate = MyBase.Columns("MortgageDate")
            Me.columnMortgageFileNumber = MyBase.Columns("MortgageFileNumber")
            Me.columnMortgageAmount = MyBase.Columns("MortgageAmount")
            Me.columnFhaVa = MyBase.Columns("FhaVa")
            Me.columnTrustorLast = MyBase.Columns("TrustorLast")
            Me.columnTrustorFirst = MyBase.Columns("TrustorFirst")
            Me.columnCurrentOwnerLast = MyBase.Columns("CurrentOwnerLast")
            Me.columnCurrentOwnerFirst = MyBase.Columns("CurrentOwnerFirst")
            Me.columnPropertyAddress = MyBase.Columns("PropertyAddress")
            Me.columnPropertyCity = MyBase.Columns("PropertyCity")
            Me.columnPropertyState = MyBase.Columns("PropertyState")
            Me.columnPropertyZip = MyBase.Columns("PropertyZip")
            Me.columnPropertyPlus4 = MyBase.Columns("PropertyPlus4")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnMailingCity = MyBase.Columns("MailingCity")
            Me.columnMailingState = MyBase.Columns("MailingState")
            Me.columnMailingZip = MyBase.Columns("MailingZip")
            Me.columnMailingPlus4 = MyBase.Columns("MailingPlus4")
            Me.columnBeneficiary = MyBase.Columns("Beneficiary")
            Me.columnBeneficiaryAddress = MyBase.Columns("BeneficiaryAddress")
            Me.columnBeneficiaryCity = MyBase.Columns("BeneficiaryCity")
            Me.columnBeneficiaryState = MyBase.Columns("BeneficiaryState")
            Me.columnBeneficiaryZip = MyBase.Columns("BeneficiaryZip")
            Me.columnTrusteeSaleNumber = MyBase.Columns("TrusteeSaleNumber")
            Me.columnTrustee = MyBase.Columns("Trustee")
            Me.columnTrusteePhone = MyBase.Columns("TrusteePhone")
            Me.columnTrusteeAddress = MyBase.Columns("TrusteeAddress")
            Me.columnTrusteeCity = MyBase.Columns("TrusteeCity")
            Me.columnTrusteeState = MyBase.Columns("TrusteeState")
            Me.columnTrusteeZip = MyBase.Columns("TrusteeZip")
            Me.columnTrusteePlus4 = MyBase.Columns("TrusteePlus4")
            Me.columnSubdivision = MyBase.Columns("Subdivision")
            Me.columnLot = MyBase.Columns("Lot")
            Me.columnMCRNum = MyBase.Columns("MCRNum")
            Me.columnSaleDate = MyBase.Columns("SaleDate")
            Me.columnSaleTime = MyBase.Columns("SaleTime")
            Me.columnSalePlace = MyBase.Columns("SalePlace")
            Me.columnPropertyUseCode = MyBase.Columns("PropertyUseCode")
            Me.columnDeedDate = MyBase.Columns("DeedDate")
            Me.columnDeedFileNumber = MyBase.Columns("DeedFileNumber")
            Me.columnDeedSalePrice = MyBase.Columns("DeedSalePrice")
            Me.columnAssessorFCV = MyBase.Columns("AssessorFCV")
            Me.columnBldgSquareFeet = MyBase.Columns("BldgSquareFeet")
            Me.columnPool = MyBase.Columns("Pool")
            Me.columnYearBuilt = MyBase.Columns("YearBuilt")
            Me.columnTaxYear = MyBase.Columns("TaxYear")
            Me.columnLotSquareFeet = MyBase.Columns("LotSquareFeet")
            Me.columnLotAcres = MyBase.Columns("LotAcres")
            Me.columnCompValue = MyBase.Columns("CompValue")
            Me.columnEstEquity = MyBase.Columns("EstEquity")
            Me.columnEquityPercent = MyBase.Columns("EquityPercent")
            Me.columnActionDate = MyBase.Columns("ActionDate")
            Me.columnInterested = MyBase.Columns("Interested")
            Me.columnMailTo = MyBase.Columns("MailTo")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnPType = MyBase.Columns("PType")
            Me.columnPCode = MyBase.Columns("PCode")
            Me.columnCancelDate = MyBase.Columns("CancelDate")
            Me.columnCancelFileNumber = MyBase.Columns("CancelFileNumber")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnReportDate = New Global.System.Data.DataColumn("ReportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportDate)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnFileDate = New Global.System.Data.DataColumn("FileDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileDate)
            Me.columnFileNumber = New Global.System.Data.DataColumn("FileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileNumber)
            Me.columnParcel = New Global.System.Data.DataColumn("Parcel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcel)
            Me.columnParcelCount = New Global.System.Data.DataColumn("ParcelCount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelCount)
            Me.columnMultiParcels = New Global.System.Data.DataColumn("MultiParcels", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiParcels)
            Me.columnPropertyType = New Global.System.Data.DataColumn("PropertyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyType)
            Me.columnMortgageDate = New Global.System.Data.DataColumn("MortgageDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMortgageDate)
            Me.columnMortgageFileNumber = New Global.System.Data.DataColumn("MortgageFileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMortgageFileNumber)
            Me.columnMortgageAmount = New Global.System.Data.DataColumn("MortgageAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMortgageAmount)
            Me.columnFhaVa = New Global.System.Data.DataColumn("FhaVa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhaVa)
            Me.columnTrustorLast = New Global.System.Data.DataColumn("TrustorLast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustorLast)
            Me.columnTrustorFirst = New Global.System.Data.DataColumn("TrustorFirst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustorFirst)
            Me.columnCurrentOwnerLast = New Global.System.Data.DataColumn("CurrentOwnerLast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentOwnerLast)
            Me.columnCurrentOwnerFirst = New Global.System.Data.DataColumn("CurrentOwnerFirst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentOwnerFirst)
            Me.columnPropertyAddress = New Global.System.Data.DataColumn("PropertyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyAddress)
            Me.columnPropertyCity = New Global.System.Data.DataColumn("PropertyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyCity)
            Me.columnPropertyState = New Global.System.Data.DataColumn("PropertyState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyState)
            Me.columnPropertyZip = New Global.System.Data.DataColumn("PropertyZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyZip)
            Me.columnPropertyPlus4 = New Global.System.Data.DataColumn("PropertyPlus4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyPlus4)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnMailingCity = New Global.System.Data.DataColumn("MailingCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingCity)
            Me.columnMailingState = New Global.System.Data.DataColumn("MailingState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingState)
            Me.columnMailingZip = New Global.System.Data.DataColumn("MailingZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingZip)
            Me.columnMailingPlus4 = New Global.System.Data.DataColumn("MailingPlus4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingPlus4)
            Me.columnBeneficiary = New Global.System.Data.DataColumn("Beneficiary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiary)
            Me.columnBeneficiaryAddress = New Global.System.Data.DataColumn("BeneficiaryAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryAddress)
            Me.columnBeneficiaryCity = New Global.System.Data.DataColumn("BeneficiaryCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryCity)
            Me.columnBeneficiaryState = New Global.System.Data.DataColumn("BeneficiaryState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryState)
            Me.columnBeneficiaryZip = New Global.System.Data.DataColumn("BeneficiaryZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiaryZip)
            Me.columnTrusteeSaleNumber = New Global.System.Data.DataColumn("TrusteeSaleNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeSaleNumber)
            Me.columnTrustee = New Global.System.Data.DataColumn("Trustee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnTrusteePhone = New Global.System.Data.DataColumn("TrusteePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteePhone)
            Me.columnTrusteeAddress = New Global.System.Data.DataColumn("TrusteeAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeAddress)
            Me.columnTrusteeCity = New Global.System.Data.DataColumn("TrusteeCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeCity)
            Me.columnTrusteeState = New Global.System.Data.DataColumn("TrusteeState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeState)
            Me.columnTrusteeZip = New Global.System.Data.DataColumn("TrusteeZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeZip)
            Me.columnTrusteePlus4 = New Global.System.Data.DataColumn("TrusteePlus4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteePlus4)
            Me.columnSubdivision = New Global.System.Data.DataColumn("Subdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdivision)
            Me.columnLot = New Global.System.Data.DataColumn("Lot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLot)
            Me.columnMCRNum = New Global.System.Data.DataColumn("MCRNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCRNum)
            Me.columnSaleDate = New Global.System.Data.DataColumn("SaleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleDate)
            Me.columnSaleTime = New Global.System.Data.DataColumn("SaleTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleTime)
            Me.columnSalePlace = New Global.System.Data.DataColumn("SalePlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalePlace)
            Me.columnPropertyUseCode = New Global.System.Data.DataColumn("PropertyUseCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyUseCode)
            Me.columnDeedDate = New Global.System.Data.DataColumn("DeedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeedDate)
            Me.columnDeedFileNumber = New Global.System.Data.DataColumn("DeedFileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeedFileNumber)
            Me.columnDeedSalePrice = New Global.System.Data.DataColumn("DeedSalePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeedSalePrice)
            Me.columnAssessorFCV = New Global.System.Data.DataColumn("AssessorFCV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessorFCV)
            Me.columnBldgSquareFeet = New Global.System.Data.DataColumn("BldgSquareFeet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldgSquareFeet)
            Me.columnPool = New Global.System.Data.DataColumn("Pool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPool)
            Me.columnYearBuilt = New Global.System.Data.DataColumn("YearBuilt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearBuilt)
            Me.columnTaxYear = New Global.System.Data.DataColumn("TaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxYear)
            Me.columnLotSquareFeet = New Global.System.Data.DataColumn("LotSquareFeet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLotSquareFeet)
            Me.columnLotAcres = New Global.System.Data.DataColumn("LotAcres", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLotAcres)
            Me.columnCompValue = New Global.System.Data.DataColumn("CompValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompValue)
            Me.columnEstEquity = New Global.System.Data.DataColumn("EstEquity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstEquity)
            Me.columnEquityPercent = New Global.System.Data.DataColumn("EquityPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityPercent)
            Me.columnActionDate = New Global.System.Data.DataColumn("ActionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionDate)
            Me.columnInterested = New Global.System.Data.DataColumn("Interested", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterested)
            Me.columnMailTo = New Global.System.Data.DataColumn("MailTo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailTo)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnPType = New Global.System.Data.DataColumn("PType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPType)
            Me.columnPCode = New Global.System.Data.DataColumn("PCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode)
            Me.columnCancelDate = New Global.System.Data.DataColumn("CancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDate)
            Me.columnCancelFileNumber = New Global.System.Data.DataColumn("CancelFileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelFileNumber)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCounty, Me.columnFileNumber}, true))
            Me.columnStatus.MaxLength = 255
            Me.columnCounty.AllowDBNull = false
            Me.columnCounty.MaxLength = 30
            Me.columnFileNumber.AllowDBNull = false
            Me.columnFileNumber.MaxLength = 25
            Me.columnParcel.MaxLength = 20
            Me.columnMultiParcels.MaxLength = 536870910
            Me.columnPropertyType.MaxLength = 255
            Me.columnMortgageFileNumber.MaxLength = 25
            Me.columnFhaVa.MaxLength = 20
            Me.columnTrustorLast.MaxLength = 255
            Me.columnTrustorFirst.MaxLength = 255
            Me.columnCurrentOwnerLast.MaxLength = 255
            Me.columnCurrentOwnerFirst.MaxLength = 255
            Me.columnPropertyAddress.MaxLength = 255
            Me.columnPropertyCity.MaxLength = 255
            Me.columnPropertyState.MaxLength = 50
            Me.columnPropertyZip.MaxLength = 20
            Me.columnPropertyPlus4.MaxLength = 10
            Me.columnMailingAddress.MaxLength = 255
            Me.columnMailingCity.MaxLength = 255
            Me.columnMailingState.MaxLength = 50
            Me.columnMailingZip.MaxLength = 20
            Me.columnMailingPlus4.MaxLength = 10
            Me.columnBeneficiary.MaxLength = 255
            Me.columnBeneficiaryAddress.MaxLength = 100
            Me.columnBeneficiaryCity.MaxLength = 50
            Me.columnBeneficiaryState.MaxLength = 5
            Me.columnBeneficiaryZip.MaxLength = 10
            Me.columnTrusteeSaleNumber.MaxLength = 255
            Me.columnTrustee.MaxLength = 255
            Me.columnTrusteePhone.MaxLength = 255
            Me.columnTrusteeAddress.MaxLength = 255
            Me.columnTrusteeCity.MaxLength = 255
            Me.columnTrusteeState.MaxLength = 50
            Me.columnTrusteeZip.MaxLength = 20
            Me.columnTrusteePlus4.MaxLength = 10
            Me.columnSubdivision.MaxLength = 255
            Me.columnLot.MaxLength = 50
            Me.columnMCRNum.MaxLength = 50
            Me.columnSalePlace.MaxLength = 255
            Me.columnPropertyUseCode.MaxLength = 255
            Me.columnDeedFileNumber.MaxLength = 255
            Me.columnPool.MaxLength = 10
            Me.columnYearBuilt.MaxLength = 10
            Me.columnTaxYear.MaxLength = 10
            Me.columnComments.MaxLength = 536870910
            Me.columnPType.MaxLength = 50
            Me.columnPCode.MaxLength = 1
            Me.columnCancelFileNumber.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInputTableRow() As InputTableRow
            Return CType(Me.NewRow,InputTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InputTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InputTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InputTableRowChangedEvent) Is Nothing) Then
                RaiseEvent InputTableRowChanged(Me, New InputTableRowChangeEvent(CType(e.Row,InputTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InputTableRowChangingEvent) Is Nothing) Then
                RaiseEvent InputTableRowChanging(Me, New InputTableRowChangeEvent(CType(e.Row,InputTableRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
