Namespace UIForeclosuresDataSetTableAdapters
    
    Partial Public Class InputTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Status As String,  _
                    ByVal ReportDate As Global.System.Nullable(Of Date),  _
                    ByVal FileDate As Global.System.Nullable(Of Date),  _
                    ByVal Parcel As String,  _
                    ByVal ParcelCount As Global.System.Nullable(Of Short),  _
                    ByVal MultiParcels As String,  _
                    ByVal PropertyType As String,  _
                    ByVal MortgageDate As Global.System.Nullable(Of Date),  _
                    ByVal MortgageFileNumber As String,  _
                    ByVal MortgageAmount As Global.System.Nullable(Of Decimal),  _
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
                    ByVal SaleDate As Global.System.Nullable(Of Date),  _
                    ByVal SaleTime As Global.System.Nullable(Of Date),  _
                    ByVal SalePlace As String,  _
                    ByVal PropertyUseCode As String,  _
                    ByVal DeedDate As Global.System.Nullable(Of Date),  _
                    ByVal DeedFileNumber As String,  _
                    ByVal DeedSalePrice As Global.System.Nullable(Of Decimal),  _
                    ByVal AssessorFCV As Global.System.Nullable(Of Decimal),  _
                    ByVal BldgSquareFeet As Global.System.Nullable(Of Integer),  _
                    ByVal Pool As String,  _
                    ByVal YearBuilt As String,  _
                    ByVal TaxYear As String,  _
                    ByVal LotSquareFeet As Global.System.Nullable(Of Integer),  _
                    ByVal LotAcres As Global.System.Nullable(Of Double),  _
                    ByVal CompValue As Global.System.Nullable(Of Decimal),  _
                    ByVal EstEquity As Global.System.Nullable(Of Decimal),  _
                    ByVal EquityPercent As Global.System.Nullable(Of Double),  _
                    ByVal ActionDate As Global.System.Nullable(Of Date),  _
                    ByVal Interested As Boolean,  _
                    ByVal MailTo As Boolean,  _
                    ByVal Comments As String,  _
                    ByVal PType As String,  _
                    ByVal PCode As String,  _
                    ByVal CancelDate As Global.System.Nullable(Of Date),  _
                    ByVal CancelFileNumber As String,  _
                    ByVal Latitude As Global.System.Nullable(Of Double),  _
                    ByVal Longitude As Global.System.Nullable(Of Double),  _
                    ByVal Original_Status As String,  _
                    ByVal Original_ReportDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_County As String,  _
                    ByVal Original_FileDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_FileNumber As String,  _
                    ByVal Original_Parcel As String,  _
                    ByVal Original_ParcelCount As Global.System.Nullable(Of Short),  _
                    ByVal Original_PropertyType As String,  _
                    ByVal Original_MortgageDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MortgageFileNumber As String,  _
                    ByVal Original_MortgageAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FhaVa As String,  _
                    ByVal Original_TrustorLast As String,  _
                    ByVal Original_TrustorFirst As String,  _
                    ByVal Original_CurrentOwnerLast As String,  _
                    ByVal Original_CurrentOwnerFirst As String,  _
                    ByVal Original_PropertyAddress As String,  _
                    ByVal Original_PropertyCity As String,  _
                    ByVal Original_PropertyState As String,  _
                    ByVal Original_PropertyZip As String,  _
                    ByVal Original_PropertyPlus4 As String,  _
                    ByVal Original_MailingAddress As String,  _
                    ByVal Original_MailingCity As String,  _
                    ByVal Original_MailingState As String,  _
                    ByVal Original_MailingZip As String,  _
                    ByVal Original_MailingPlus4 As String,  _
                    ByVal Original_Beneficiary As String,  _
                    ByVal Original_BeneficiaryAddress As String,  _
                    ByVal Original_BeneficiaryCity As String,  _
                    ByVal Original_BeneficiaryState As String,  _
                    ByVal Original_BeneficiaryZip As String,  _
                    ByVal Original_TrusteeSaleNumber As String,  _
                    ByVal Original_Trustee As String,  _
                    ByVal Original_TrusteePhone As String,  _
                    ByVal Original_TrusteeAddress As String,  _
                    ByVal Original_TrusteeCity As String,  _
                    ByVal Original_TrusteeState As String,  _
                    ByVal Original_TrusteeZip As String,  _
                    ByVal Original_TrusteePlus4 As String,  _
                    ByVal Original_Subdivision As String,  _
                    ByVal Original_Lot As String,  _
                    ByVal Original_MCRNum As String,  _
                    ByVal Original_SaleDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SaleTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_SalePlace As String,  _
                    ByVal Original_PropertyUseCode As String,  _
                    ByVal Original_DeedDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_DeedFileNumber As String,  _
                    ByVal Original_DeedSalePrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AssessorFCV As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BldgSquareFeet As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Pool As String,  _
                    ByVal Original_YearBuilt As String,  _
                    ByVal Original_TaxYear As String,  _
                    ByVal Original_LotSquareFeet As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LotAcres As Global.System.Nullable(Of Double),  _
                    ByVal Original_CompValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_EstEquity As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_EquityPercent As Global.System.Nullable(Of Double),  _
                    ByVal Original_ActionDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Interested As Boolean,  _
                    ByVal Original_MailTo As Boolean,  _
                    ByVal Original_PType As String,  _
                    ByVal Original_PCode As String,  _
                    ByVal Original_CancelDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_CancelFileNumber As String,  _
                    ByVal Original_Latitude As Global.System.Nullable(Of Double),  _
                    ByVal Original_Longitude As Global.System.Nullable(Of Double)) As Integer
            Return Me.Update(Status, ReportDate, Original_County, FileDate, Original_FileNumber, Parcel, ParcelCount, MultiParcels, PropertyType, MortgageDate, MortgageFileNumber, MortgageAmount, FhaVa, TrustorLast, TrustorFirst, CurrentOwnerLast, CurrentOwnerFirst, PropertyAddress, PropertyCity, PropertyState, PropertyZip, PropertyPlus4, MailingAddress, MailingCity, MailingState, MailingZip, MailingPlus4, Beneficiary, BeneficiaryAddress, BeneficiaryCity, BeneficiaryState, BeneficiaryZip, TrusteeSaleNumber, Trustee, TrusteePhone, TrusteeAddress, TrusteeCity, TrusteeState, TrusteeZip, TrusteePlus4, Subdivision, Lot, MCRNum, SaleDate, SaleTime, SalePlace, PropertyUseCode, DeedDate, DeedFileNumber, DeedSalePrice, AssessorFCV, BldgSquareFeet, Pool, YearBuilt, TaxYear, LotSquareFeet, LotAcres, CompValue, EstEquity, EquityPercent, ActionDate, Interested, MailTo, Comments, PType, PCode, CancelDate, CancelFileNumber, Latitude, Longitude, Original_Status, Original_ReportDate, Original_County, Original_FileDate, Original_FileNumber, Original_Parcel, Original_ParcelCount, Original_PropertyType, Original_MortgageDate, Original_MortgageFileNumber, Original_MortgageAmount, Original_FhaVa, Original_TrustorLast, Original_TrustorFirst, Original_CurrentOwnerLast, Original_CurrentOwnerFirst, Original_PropertyAddress, Original_PropertyCity, Original_PropertyState, Original_PropertyZip, Original_PropertyPlus4, Original_MailingAddress, Original_MailingCity, Original_MailingState, Original_MailingZip, Original_MailingPlus4, Original_Beneficiary, Original_BeneficiaryAddress, Original_BeneficiaryCity, Original_BeneficiaryState, Original_BeneficiaryZip, Original_TrusteeSaleNumber, Original_Trustee, Original_TrusteePhone, Original_TrusteeAddress, Original_TrusteeCity, Original_TrusteeState, Original_TrusteeZip, Original_TrusteePlus4, Original_Subdivision, Original_Lot, Original_MCRNum, Original_SaleDate, Original_SaleTime, Original_SalePlace, Original_PropertyUseCode, Original_DeedDate, Original_DeedFileNumber, Original_DeedSalePrice, Original_AssessorFCV, Original_BldgSquareFeet, Original_Pool, Original_YearBuilt, Original_TaxYear, Original_LotSquareFeet, Original_LotAcres, Original_CompValue, Original_EstEquity, Original_EquityPercent, Original_ActionDate, Original_Interested, Original_MailTo, Original_PType, Original_PCode, Original_CancelDate, Original_CancelFileNumber, Original_Latitude, Original_Longitude)
        End Function
    End Class
    
End Namespace
