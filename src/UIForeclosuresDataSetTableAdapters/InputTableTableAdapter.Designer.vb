Option Strict Off
Option Explicit On

Namespace UIForeclosuresDataSetTableAdapters
    
    Partial Public Class InputTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Status As String, ByVal ReportDate As Global.System.Nullable(Of Date), ByVal County As String, ByVal FileDate As Global.System.Nullable(Of Date), ByVal FileNumber As String, ByVal Parcel As String, ByVal ParcelCount As Global.System.Nullable(Of Short), ByVal MultiParcels As String, ByVal PropertyType As String, ByVal MortgageDate As Global.System.Nullable(Of Date), ByVal MortgageFileNumber As String, ByVal MortgageAmount As Global.System.Nullable(Of Decimal), ByVal FhaVa As String, ByVal TrustorLast As String, ByVal TrustorFirst As String, ByVal CurrentOwnerLast As String, ByVal CurrentOwnerFirst As String, ByVal PropertyAddress As String, ByVal PropertyCity As String, ByVal PropertyState As String, ByVal PropertyZip As String, ByVal PropertyPlus4 As String, ByVal MailingAddress As String, ByVal MailingCity As String, ByVal MailingState As String, ByVal MailingZip As String, ByVal MailingPlus4 As String, ByVal Beneficiary As String, ByVal BeneficiaryAddress As String, ByVal BeneficiaryCity As String, ByVal BeneficiaryState As String, ByVal BeneficiaryZip As String, ByVal TrusteeSaleNumber As String, ByVal Trustee As String, ByVal TrusteePhone As String, ByVal TrusteeAddress As String, ByVal TrusteeCity As String, ByVal TrusteeState As String, ByVal TrusteeZip As String, ByVal TrusteePlus4 As String, ByVal Subdivision As String, ByVal Lot As String, ByVal MCRNum As String, ByVal SaleDate As Global.System.Nullable(Of Date), ByVal SaleTime As Global.System.Nullable(Of Date), ByVal SalePlace As String, ByVal PropertyUseCode As String, ByVal DeedDate As Global.System.Nullable(Of Date), ByVal DeedFileNumber As String, ByVal DeedSalePrice As Global.System.Nullable(Of Decimal), ByVal AssessorFCV As Global.System.Nullable(Of Decimal), ByVal BldgSquareFeet As Global.System.Nullable(Of Integer), ByVal Pool As String, ByVal YearBuilt As String, ByVal TaxYear As String, ByVal LotSquareFeet As Global.System.Nullable(Of Integer), ByVal LotAcres As Global.System.Nullable(Of Double), ByVal CompValue As Global.System.Nullable(Of Decimal), ByVal EstEquity As Global.System.Nullable(Of Decimal), ByVal EquityPercent As Global.System.Nullable(Of Double), ByVal ActionDate As Global.System.Nullable(Of Date), ByVal Interested As Boolean, ByVal MailTo As Boolean, ByVal Comments As String, ByVal PType As String, ByVal PCode As String, ByVal CancelDate As Global.System.Nullable(Of Date), ByVal CancelFileNumber As String, ByVal Latitude As Global.System.Nullable(Of Double), ByVal Longitude As Global.System.Nullable(Of Double)) As Integer
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Status,String)
            End If
            If (ReportDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ReportDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (County Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(County,String)
            End If
            If (FileDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(FileDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (FileNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(FileNumber,String)
            End If
            If (Parcel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Parcel,String)
            End If
            If (ParcelCount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ParcelCount.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MultiParcels Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MultiParcels,String)
            End If
            If (PropertyType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PropertyType,String)
            End If
            If (MortgageDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MortgageDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MortgageFileNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MortgageFileNumber,String)
            End If
            If (MortgageAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MortgageAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (FhaVa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FhaVa,String)
            End If
            If (TrustorLast Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(TrustorLast,String)
            End If
            If (TrustorFirst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(TrustorFirst,String)
            End If
            If (CurrentOwnerLast Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CurrentOwnerLast,String)
            End If
            If (CurrentOwnerFirst Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CurrentOwnerFirst,String)
            End If
            If (PropertyAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PropertyAddress,String)
            End If
            If (PropertyCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PropertyCity,String)
            End If
            If (PropertyState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PropertyState,String)
            End If
            If (PropertyZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PropertyZip,String)
            End If
            If (PropertyPlus4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PropertyPlus4,String)
            End If
            If (MailingAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MailingAddress,String)
            End If
            If (MailingCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MailingCity,String)
            End If
            If (MailingState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MailingState,String)
            End If
            If (MailingZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MailingZip,String)
            End If
            If (MailingPlus4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MailingPlus4,String)
            End If
            If (Beneficiary Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Beneficiary,String)
            End If
            If (BeneficiaryAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(BeneficiaryAddress,String)
            End If
            If (BeneficiaryCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(BeneficiaryCity,String)
            End If
            If (BeneficiaryState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BeneficiaryState,String)
            End If
            If (BeneficiaryZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BeneficiaryZip,String)
            End If
            If (TrusteeSaleNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TrusteeSaleNumber,String)
            End If
            If (Trustee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Trustee,String)
            End If
            If (TrusteePhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(TrusteePhone,String)
            End If
            If (TrusteeAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TrusteeAddress,String)
            End If
            If (TrusteeCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(TrusteeCity,String)
            End If
            If (TrusteeState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(TrusteeState,String)
            End If
            If (TrusteeZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(TrusteeZip,String)
            End If
            If (TrusteePlus4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(TrusteePlus4,String)
            End If
            If (Subdivision Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Subdivision,String)
            End If
            If (Lot Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Lot,String)
            End If
            If (MCRNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MCRNum,String)
            End If
            If (SaleDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SaleDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SaleTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SaleTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SalePlace Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SalePlace,String)
            End If
            If (PropertyUseCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PropertyUseCode,String)
            End If
            If (DeedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DeedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (DeedFileNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DeedFileNumber,String)
            End If
            If (DeedSalePrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DeedSalePrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (AssessorFCV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(AssessorFCV.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (BldgSquareFeet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(BldgSquareFeet.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Pool Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Pool,String)
            End If
            If (YearBuilt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(YearBuilt,String)
            End If
            If (TaxYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TaxYear,String)
            End If
            If (LotSquareFeet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(LotSquareFeet.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (LotAcres.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(LotAcres.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (CompValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CompValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (EstEquity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(EstEquity.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (EquityPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(EquityPercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ActionDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ActionDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Interested,Boolean)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(MailTo,Boolean)
            If (Comments Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Comments,String)
            End If
            If (PType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PType,String)
            End If
            If (PCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PCode,String)
            End If
            If (CancelDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CancelDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (CancelFileNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CancelFileNumber,String)
            End If
            If (Latitude.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Latitude.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Longitude.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Longitude.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
