Option Strict Off
Option Explicit On

Partial Public Class UIForeclosuresDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InputTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableInputTable As InputTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInputTable = CType(Me.Table,InputTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.ReportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportDate' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.ReportDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property County() As String
            Get
                Return CType(Me(Me.tableInputTable.CountyColumn),String)
            End Get
            Set
                Me(Me.tableInputTable.CountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.FileDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileDate' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.FileDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileNumber() As String
            Get
                Return CType(Me(Me.tableInputTable.FileNumberColumn),String)
            End Get
            Set
                Me(Me.tableInputTable.FileNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parcel() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.ParcelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parcel' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.ParcelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ParcelCount() As Short
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.ParcelCountColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelCount' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.ParcelCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MultiParcels() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MultiParcelsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MultiParcels' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MultiParcelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.PropertyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyType' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.PropertyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MortgageDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MortgageDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MortgageDate' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MortgageDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MortgageFileNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MortgageFileNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MortgageFileNumber' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MortgageFileNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MortgageAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MortgageAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MortgageAmount' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MortgageAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FhaVa() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.FhaVaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FhaVa' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.FhaVaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrustorLast() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrustorLastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrustorLast' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrustorLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrustorFirst() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrustorFirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrustorFirst' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrustorFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentOwnerLast() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.CurrentOwnerLastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentOwnerLast' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.CurrentOwnerLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentOwnerFirst() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.CurrentOwnerFirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentOwnerFirst' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.CurrentOwnerFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.PropertyAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyAddress' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.PropertyAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.PropertyCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyCity' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.PropertyCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.PropertyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyState' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.PropertyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.PropertyZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyZip' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.PropertyZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PropertyPlus4() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.PropertyPlus4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropertyPlus4' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.PropertyPlus4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailingAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MailingAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailingAddress' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MailingAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailingCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MailingCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailingCity' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MailingCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailingState() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MailingStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailingState' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MailingStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailingZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MailingZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailingZip' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MailingZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailingPlus4() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.MailingPlus4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailingPlus4' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.MailingPlus4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beneficiary() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.BeneficiaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Beneficiary' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.BeneficiaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeneficiaryAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.BeneficiaryAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficiaryAddress' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.BeneficiaryAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeneficiaryCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.BeneficiaryCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficiaryCity' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.BeneficiaryCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeneficiaryState() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.BeneficiaryStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficiaryState' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.BeneficiaryStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BeneficiaryZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.BeneficiaryZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficiaryZip' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.BeneficiaryZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrusteeSaleNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteeSaleNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeSaleNumber' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteeSaleNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trustee() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trustee' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrusteePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteePhone' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrusteeAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteeAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeAddress' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteeAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrusteeCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteeCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeCity' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteeCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrusteeState() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteeStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeState' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteeStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrusteeZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableInputTable.TrusteeZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeZip' in table 'InputTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInputTable.TrusteeZipColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
