Namespace eCar2011DataSetTableAdapters
    
    Partial Public Class AgreementTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePaymentCancel(ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal agreementNr As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(19)
            If (AmountPaid.HasValue = true) Then
                command.Parameters(0).Value = CType(AmountPaid.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (agreementNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(agreementNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery(ByVal ActionType As String, ByVal ADFName As String, ByVal ADLName As String, ByVal ADBirth As Global.System.Nullable(Of Date), ByVal ADCell As String, ByVal ADDlicense As String, ByVal ADExpDate As Global.System.Nullable(Of Date), ByVal PickupDate As Global.System.Nullable(Of Date), ByVal ReturnDate As Global.System.Nullable(Of Date), ByVal PickupLocation As String, ByVal ReturnLocation As String, ByVal DepositMethod As String, ByVal CreditCardType As String, ByVal CreditCardNr As String, ByVal CheckoutFuel As String, ByVal Odometer As String, ByVal Totaldays As Global.System.Nullable(Of Integer), ByVal F1 As Global.System.Nullable(Of Decimal), ByVal MonthRate As String, ByVal F2 As Global.System.Nullable(Of Decimal), ByVal WeekRate As String, ByVal F3 As Global.System.Nullable(Of Decimal), ByVal DailyRate As String, ByVal F4 As Global.System.Nullable(Of Decimal), ByVal HourlyRate As String, ByVal F5 As Global.System.Nullable(Of Decimal), ByVal InvoiceTotal As Global.System.Nullable(Of Decimal), ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal ChangesTotal As Global.System.Nullable(Of Decimal), ByVal TaxTotal As Global.System.Nullable(Of Decimal), ByVal DiscountTotal As Global.System.Nullable(Of Decimal), ByVal agreementid As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(20)
            If (ActionType Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(ActionType,String)
            End If
            If (ADFName Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(ADFName,String)
            End If
            If (ADLName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(ADLName,String)
            End If
            If (ADBirth.HasValue = true) Then
                command.Parameters(3).Value = CType(ADBirth.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ADCell Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(ADCell,String)
            End If
            If (ADDlicense Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(ADDlicense,String)
            End If
            If (ADExpDate.HasValue = true) Then
                command.Parameters(6).Value = CType(ADExpDate.Value,Date)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (PickupDate.HasValue = true) Then
                command.Parameters(7).Value = CType(PickupDate.Value,Date)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ReturnDate.HasValue = true) Then
                command.Parameters(8).Value = CType(ReturnDate.Value,Date)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PickupLocation Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(PickupLocation,String)
            End If
            If (ReturnLocation Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(ReturnLocation,String)
            End If
            If (DepositMethod Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(DepositMethod,String)
            End If
            If (CreditCardType Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(CreditCardType,String)
            End If
            If (CreditCardNr Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(CreditCardNr,String)
            End If
            If (CheckoutFuel Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(CheckoutFuel,String)
            End If
            If (Odometer Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(Odometer,String)
            End If
            If (Totaldays.HasValue = true) Then
                command.Parameters(16).Value = CType(Totaldays.Value,Integer)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (F1.HasValue = true) Then
                command.Parameters(17).Value = CType(F1.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MonthRate Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(MonthRate,String)
            End If
            If (F2.HasValue = true) Then
                command.Parameters(19).Value = CType(F2.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (WeekRate Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(WeekRate,String)
            End If
            If (F3.HasValue = true) Then
                command.Parameters(21).Value = CType(F3.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DailyRate Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(DailyRate,String)
            End If
            If (F4.HasValue = true) Then
                command.Parameters(23).Value = CType(F4.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (HourlyRate Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(HourlyRate,String)
            End If
            If (F5.HasValue = true) Then
                command.Parameters(25).Value = CType(F5.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTotal.HasValue = true) Then
                command.Parameters(26).Value = CType(InvoiceTotal.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                command.Parameters(27).Value = CType(AmountPaid.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(28).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ChangesTotal.HasValue = true) Then
                command.Parameters(29).Value = CType(ChangesTotal.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TaxTotal.HasValue = true) Then
                command.Parameters(30).Value = CType(TaxTotal.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DiscountTotal.HasValue = true) Then
                command.Parameters(31).Value = CType(DiscountTotal.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            command.Parameters(32).Value = CType(agreementid,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery1(ByVal txm() As Byte, ByVal AgreementNr As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(21)
            If (txm Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(txm,Byte())
            End If
            If (AgreementNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(AgreementNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryAmount(ByVal Totaldays As Global.System.Nullable(Of Integer), ByVal F1 As Global.System.Nullable(Of Decimal), ByVal MonthRate As String, ByVal F2 As Global.System.Nullable(Of Decimal), ByVal WeekRate As String, ByVal F3 As Global.System.Nullable(Of Decimal), ByVal DailyRate As String, ByVal F4 As Global.System.Nullable(Of Decimal), ByVal HourlyRate As String, ByVal F5 As Global.System.Nullable(Of Decimal), ByVal InvoiceTotal As Global.System.Nullable(Of Decimal), ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal ChangesTotal As Global.System.Nullable(Of Decimal), ByVal DiscountTotal As Global.System.Nullable(Of Decimal), ByVal TaxTotal As Global.System.Nullable(Of Decimal), ByVal agreementid As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(22)
            If (Totaldays.HasValue = true) Then
                command.Parameters(0).Value = CType(Totaldays.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F1.HasValue = true) Then
                command.Parameters(1).Value = CType(F1.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (MonthRate Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(MonthRate,String)
            End If
            If (F2.HasValue = true) Then
                command.Parameters(3).Value = CType(F2.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (WeekRate Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(WeekRate,String)
            End If
            If (F3.HasValue = true) Then
                command.Parameters(5).Value = CType(F3.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DailyRate Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(DailyRate,String)
            End If
            If (F4.HasValue = true) Then
                command.Parameters(7).Value = CType(F4.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (HourlyRate Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(HourlyRate,String)
            End If
            If (F5.HasValue = true) Then
                command.Parameters(9).Value = CType(F5.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTotal.HasValue = true) Then
                command.Parameters(10).Value = CType(InvoiceTotal.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                command.Parameters(11).Value = CType(AmountPaid.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(12).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ChangesTotal.HasValue = true) Then
                command.Parameters(13).Value = CType(ChangesTotal.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DiscountTotal.HasValue = true) Then
                command.Parameters(14).Value = CType(DiscountTotal.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TaxTotal.HasValue = true) Then
                command.Parameters(15).Value = CType(TaxTotal.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            command.Parameters(16).Value = CType(agreementid,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryChangeVehicle(ByVal VeClass As String, ByVal VeYear As String, ByVal VeBrand As String, ByVal VeModel As String, ByVal VePlateNr As String, ByVal DepositAmount As Global.System.Nullable(Of Decimal), ByVal HourlyR As Global.System.Nullable(Of Decimal), ByVal WeeklyR As Global.System.Nullable(Of Decimal), ByVal MonthlyR As Global.System.Nullable(Of Decimal), ByVal FreeKperDay As String, ByVal ExMiR As String, ByVal ExTiR As String, ByVal agreementid As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(23)
            If (VeClass Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(VeClass,String)
            End If
            If (VeYear Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(VeYear,String)
            End If
            If (VeBrand Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(VeBrand,String)
            End If
            If (VeModel Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(VeModel,String)
            End If
            If (VePlateNr Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(VePlateNr,String)
            End If
            If (DepositAmount.HasValue = true) Then
                command.Parameters(5).Value = CType(DepositAmount.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (HourlyR.HasValue = true) Then
                command.Parameters(6).Value = CType(HourlyR.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (WeeklyR.HasValue = true) Then
                command.Parameters(7).Value = CType(WeeklyR.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MonthlyR.HasValue = true) Then
                command.Parameters(8).Value = CType(MonthlyR.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (FreeKperDay Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(FreeKperDay,String)
            End If
            If (ExMiR Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(ExMiR,String)
            End If
            If (ExTiR Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(ExTiR,String)
            End If
            command.Parameters(12).Value = CType(agreementid,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryCheckIn(ByVal Status As String, ByVal CheckinTime As String, ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal EM As String, ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EFuel As String, ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal ETH As String, ByVal OtherCharges As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal InvoiceTotal As Global.System.Nullable(Of Decimal), ByVal ReturnLocation As String, ByVal CheckinOdometer As Global.System.Nullable(Of Decimal), ByVal CheckinEFuel As Global.System.Nullable(Of Decimal), ByVal AgreementNr As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(24)
            If (Status Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Status,String)
            End If
            If (CheckinTime Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CheckinTime,String)
            End If
            If (EMCharges.HasValue = true) Then
                command.Parameters(2).Value = CType(EMCharges.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EM Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(EM,String)
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(4).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EFuel Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(EFuel,String)
            End If
            If (ETHCharges.HasValue = true) Then
                command.Parameters(6).Value = CType(ETHCharges.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ETH Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(ETH,String)
            End If
            If (OtherCharges.HasValue = true) Then
                command.Parameters(8).Value = CType(OtherCharges.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(9).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                command.Parameters(10).Value = CType(AmountPaid.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTotal.HasValue = true) Then
                command.Parameters(11).Value = CType(InvoiceTotal.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ReturnLocation Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(ReturnLocation,String)
            End If
            If (CheckinOdometer.HasValue = true) Then
                command.Parameters(13).Value = CType(CheckinOdometer.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CheckinEFuel.HasValue = true) Then
                command.Parameters(14).Value = CType(CheckinEFuel.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (AgreementNr Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(AgreementNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryCheckOut(ByVal Status As String, ByVal CheckoutTime As String, ByVal AgreementNr As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(25)
            If (Status Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Status,String)
            End If
            If (CheckoutTime Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CheckoutTime,String)
            End If
            If (AgreementNr Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(AgreementNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
