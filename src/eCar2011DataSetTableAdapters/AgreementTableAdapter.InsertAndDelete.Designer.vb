Option Strict Off
Option Explicit On

Namespace eCar2011DataSetTableAdapters
    
    Partial Public Class AgreementTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AgreementNr As String, ByVal ActionType As String, ByVal VeClass As String, ByVal VeYear As String, ByVal VeBrand As String, ByVal VeModel As String, ByVal VePlateNr As String, ByVal CusNr As String, ByVal FName As String, ByVal LName As String, ByVal CusBirth As Global.System.Nullable(Of Date), ByVal Cell As String, ByVal Address As String, ByVal DLicense As String, ByVal ExpDate As Global.System.Nullable(Of Date), ByVal ADFName As String, ByVal ADLName As String, ByVal ADBirth As Global.System.Nullable(Of Date), ByVal ADCell As String, ByVal ADDlicense As String, ByVal ADExpDate As Global.System.Nullable(Of Date), ByVal PickupDate As Global.System.Nullable(Of Date), ByVal ReturnDate As Global.System.Nullable(Of Date), ByVal PickupLocation As String, ByVal ReturnLocation As String, ByVal DepositMethod As String, ByVal DepositAmount As Global.System.Nullable(Of Decimal), ByVal CreditCardType As String, ByVal CreditCardNr As String, ByVal DayR As Global.System.Nullable(Of Decimal), ByVal HourlyR As Global.System.Nullable(Of Decimal), ByVal WeeklyR As Global.System.Nullable(Of Decimal), ByVal MonthlyR As Global.System.Nullable(Of Decimal), ByVal CheckoutFuel As String, ByVal Odometer As String, ByVal FreeKperDay As String, ByVal ExMiR As String, ByVal ExTiR As String, ByVal Totaldays As Global.System.Nullable(Of Integer), ByVal F1 As Global.System.Nullable(Of Decimal), ByVal MonthRate As String, ByVal F2 As Global.System.Nullable(Of Decimal), ByVal WeekRate As String, ByVal F3 As Global.System.Nullable(Of Decimal), ByVal DailyRate As String, ByVal F4 As Global.System.Nullable(Of Decimal), ByVal HourlyRate As String, ByVal F5 As Global.System.Nullable(Of Decimal), ByVal ChangesTotal As Global.System.Nullable(Of Decimal), ByVal TaxTotal As Global.System.Nullable(Of Decimal), ByVal DiscountTotal As Global.System.Nullable(Of Decimal), ByVal InvoiceTotal As Global.System.Nullable(Of Decimal), ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal Status As String, ByVal RefuelOption As String, ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal EM As String, ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EFuel As String, ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal ETH As String, ByVal CheckoutTime As String, ByVal CheckinTime As String, ByVal OtherCharges As Global.System.Nullable(Of Decimal), ByVal CheckinOdometer As Global.System.Nullable(Of Decimal), ByVal CheckinEFuel As Global.System.Nullable(Of Decimal)) As Integer
            If (AgreementNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AgreementNr,String)
            End If
            If (ActionType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ActionType,String)
            End If
            If (VeClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(VeClass,String)
            End If
            If (VeYear Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(VeYear,String)
            End If
            If (VeBrand Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(VeBrand,String)
            End If
            If (VeModel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(VeModel,String)
            End If
            If (VePlateNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(VePlateNr,String)
            End If
            If (CusNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CusNr,String)
            End If
            If (FName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FName,String)
            End If
            If (LName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(LName,String)
            End If
            If (CusBirth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CusBirth.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Cell Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cell,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Address,String)
            End If
            If (DLicense Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DLicense,String)
            End If
            If (ExpDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ExpDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ADFName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ADFName,String)
            End If
            If (ADLName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ADLName,String)
            End If
            If (ADBirth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ADBirth.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ADCell Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ADCell,String)
            End If
            If (ADDlicense Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ADDlicense,String)
            End If
            If (ADExpDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ADExpDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PickupDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PickupDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ReturnDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ReturnDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PickupLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PickupLocation,String)
            End If
            If (ReturnLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ReturnLocation,String)
            End If
            If (DepositMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DepositMethod,String)
            End If
            If (DepositAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DepositAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CreditCardType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CreditCardType,String)
            End If
            If (CreditCardNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CreditCardNr,String)
            End If
            If (DayR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DayR.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (HourlyR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(HourlyR.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (WeeklyR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(WeeklyR.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MonthlyR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MonthlyR.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CheckoutFuel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CheckoutFuel,String)
            End If
            If (Odometer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Odometer,String)
            End If
            If (FreeKperDay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FreeKperDay,String)
            End If
            If (ExMiR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ExMiR,String)
            End If
            If (ExTiR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ExTiR,String)
            End If
            If (Totaldays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Totaldays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(F1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MonthRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MonthRate,String)
            End If
            If (F2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(F2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (WeekRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(WeekRate,String)
            End If
            If (F3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(F3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DailyRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DailyRate,String)
            End If
            If (F4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(F4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (HourlyRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(HourlyRate,String)
            End If
            If (F5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(F5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ChangesTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ChangesTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(TaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (DiscountTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DiscountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(InvoiceTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(AmountPaid.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(AmountDue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Status,String)
            End If
            If (RefuelOption Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(RefuelOption,String)
            End If
            If (EMCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(EMCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (EM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(EM,String)
            End If
            If (EFuelCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(EFuelCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (EFuel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(EFuel,String)
            End If
            If (ETHCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ETHCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ETH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ETH,String)
            End If
            If (CheckoutTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(CheckoutTime,String)
            End If
            If (CheckinTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CheckinTime,String)
            End If
            If (OtherCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(OtherCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CheckinOdometer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CheckinOdometer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (CheckinEFuel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CheckinEFuel.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal Agreementid As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Agreementid,Decimal)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal AgreementNr As String, ByVal ActionType As String, ByVal VeClass As String, ByVal VeYear As String, ByVal VeBrand As String, ByVal VeModel As String, ByVal VePlateNr As String, ByVal CusNr As String, ByVal FName As String, ByVal LName As String, ByVal CusBirth As Global.System.Nullable(Of Date), ByVal Cell As String, ByVal Address As String, ByVal DLicense As String, ByVal ExpDate As Global.System.Nullable(Of Date), ByVal ADFName As String, ByVal ADLName As String, ByVal ADBirth As Global.System.Nullable(Of Date), ByVal ADCell As String, ByVal ADDlicense As String, ByVal ADExpDate As Global.System.Nullable(Of Date), ByVal PickupDate As Global.System.Nullable(Of Date), ByVal ReturnDate As Global.System.Nullable(Of Date), ByVal PickupLocation As String, ByVal ReturnLocation As String, ByVal DepositMethod As String, ByVal DepositAmount As Global.System.Nullable(Of Decimal), ByVal CreditCardType As String, ByVal CreditCardNr As String, ByVal DayR As Global.System.Nullable(Of Decimal), ByVal HourlyR As Global.System.Nullable(Of Decimal), ByVal WeeklyR As Global.System.Nullable(Of Decimal), ByVal MonthlyR As Global.System.Nullable(Of Decimal), ByVal CheckoutFuel As String, ByVal Odometer As String, ByVal FreeKperDay As String, ByVal ExMiR As String, ByVal ExTiR As String, ByVal Totaldays As Global.System.Nullable(Of Integer), ByVal F1 As Global.System.Nullable(Of Decimal), ByVal MonthRate As String, ByVal F2 As Global.System.Nullable(Of Decimal), ByVal WeekRate As String, ByVal F3 As Global.System.Nullable(Of Decimal), ByVal DailyRate As String, ByVal F4 As Global.System.Nullable(Of Decimal), ByVal HourlyRate As String, ByVal F5 As Global.System.Nullable(Of Decimal), ByVal InvoiceTotal As Global.System.Nullable(Of Decimal), ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal DiscountTotal As Global.System.Nullable(Of Decimal), ByVal TaxTotal As Global.System.Nullable(Of Decimal), ByVal ChangesTotal As Global.System.Nullable(Of Decimal), ByVal RefuelOption As String, ByVal EFuel As String, ByVal EFuelCharges As Global.System.Nullable(Of Decimal)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(17)
            If (AgreementNr Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(AgreementNr,String)
            End If
            If (ActionType Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(ActionType,String)
            End If
            If (VeClass Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(VeClass,String)
            End If
            If (VeYear Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(VeYear,String)
            End If
            If (VeBrand Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(VeBrand,String)
            End If
            If (VeModel Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(VeModel,String)
            End If
            If (VePlateNr Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(VePlateNr,String)
            End If
            If (CusNr Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(CusNr,String)
            End If
            If (FName Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(FName,String)
            End If
            If (LName Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(LName,String)
            End If
            If (CusBirth.HasValue = true) Then
                command.Parameters(10).Value = CType(CusBirth.Value,Date)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Cell Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Cell,String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(Address,String)
            End If
            If (DLicense Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(DLicense,String)
            End If
            If (ExpDate.HasValue = true) Then
                command.Parameters(14).Value = CType(ExpDate.Value,Date)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ADFName Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(ADFName,String)
            End If
            If (ADLName Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(ADLName,String)
            End If
            If (ADBirth.HasValue = true) Then
                command.Parameters(17).Value = CType(ADBirth.Value,Date)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ADCell Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(ADCell,String)
            End If
            If (ADDlicense Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(ADDlicense,String)
            End If
            If (ADExpDate.HasValue = true) Then
                command.Parameters(20).Value = CType(ADExpDate.Value,Date)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (PickupDate.HasValue = true) Then
                command.Parameters(21).Value = CType(PickupDate.Value,Date)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ReturnDate.HasValue = true) Then
                command.Parameters(22).Value = CType(ReturnDate.Value,Date)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PickupLocation Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(PickupLocation,String)
            End If
            If (ReturnLocation Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(ReturnLocation,String)
            End If
            If (DepositMethod Is Nothing) Then
                command.Parameters(25).Value = Global.System.DBNull.Value
            Else
                command.Parameters(25).Value = CType(DepositMethod,String)
            End If
            If (DepositAmount.HasValue = true) Then
                command.Parameters(26).Value = CType(DepositAmount.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CreditCardType Is Nothing) Then
                command.Parameters(27).Value = Global.System.DBNull.Value
            Else
                command.Parameters(27).Value = CType(CreditCardType,String)
            End If
            If (CreditCardNr Is Nothing) Then
                command.Parameters(28).Value = Global.System.DBNull.Value
            Else
                command.Parameters(28).Value = CType(CreditCardNr,String)
            End If
            If (DayR.HasValue = true) Then
                command.Parameters(29).Value = CType(DayR.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (HourlyR.HasValue = true) Then
                command.Parameters(30).Value = CType(HourlyR.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (WeeklyR.HasValue = true) Then
                command.Parameters(31).Value = CType(WeeklyR.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MonthlyR.HasValue = true) Then
                command.Parameters(32).Value = CType(MonthlyR.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (CheckoutFuel Is Nothing) Then
                command.Parameters(33).Value = Global.System.DBNull.Value
            Else
                command.Parameters(33).Value = CType(CheckoutFuel,String)
            End If
            If (Odometer Is Nothing) Then
                command.Parameters(34).Value = Global.System.DBNull.Value
            Else
                command.Parameters(34).Value = CType(Odometer,String)
            End If
            If (FreeKperDay Is Nothing) Then
                command.Parameters(35).Value = Global.System.DBNull.Value
            Else
                command.Parameters(35).Value = CType(FreeKperDay,String)
            End If
            If (ExMiR Is Nothing) Then
                command.Parameters(36).Value = Global.System.DBNull.Value
            Else
                command.Parameters(36).Value = CType(ExMiR,String)
            End If
            If (ExTiR Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(ExTiR,String)
            End If
            If (Totaldays.HasValue = true) Then
                command.Parameters(38).Value = CType(Totaldays.Value,Integer)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (F1.HasValue = true) Then
                command.Parameters(39).Value = CType(F1.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MonthRate Is Nothing) Then
                command.Parameters(40).Value = Global.System.DBNull.Value
            Else
                command.Parameters(40).Value = CType(MonthRate,String)
            End If
            If (F2.HasValue = true) Then
                command.Parameters(41).Value = CType(F2.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (WeekRate Is Nothing) Then
                command.Parameters(42).Value = Global.System.DBNull.Value
            Else
                command.Parameters(42).Value = CType(WeekRate,String)
            End If
            If (F3.HasValue = true) Then
                command.Parameters(43).Value = CType(F3.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DailyRate Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(DailyRate,String)
            End If
            If (F4.HasValue = true) Then
                command.Parameters(45).Value = CType(F4.Value,Decimal)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (HourlyRate Is Nothing) Then
                command.Parameters(46).Value = Global.System.DBNull.Value
            Else
                command.Parameters(46).Value = CType(HourlyRate,String)
            End If
            If (F5.HasValue = true) Then
                command.Parameters(47).Value = CType(F5.Value,Decimal)
            Else
                command.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTotal.HasValue = true) Then
                command.Parameters(48).Value = CType(InvoiceTotal.Value,Decimal)
            Else
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (AmountPaid.HasValue = true) Then
                command.Parameters(49).Value = CType(AmountPaid.Value,Decimal)
            Else
                command.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(50).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DiscountTotal.HasValue = true) Then
                command.Parameters(51).Value = CType(DiscountTotal.Value,Decimal)
            Else
                command.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TaxTotal.HasValue = true) Then
                command.Parameters(52).Value = CType(TaxTotal.Value,Decimal)
            Else
                command.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (ChangesTotal.HasValue = true) Then
                command.Parameters(53).Value = CType(ChangesTotal.Value,Decimal)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (RefuelOption Is Nothing) Then
                command.Parameters(54).Value = Global.System.DBNull.Value
            Else
                command.Parameters(54).Value = CType(RefuelOption,String)
            End If
            If (EFuel Is Nothing) Then
                command.Parameters(55).Value = Global.System.DBNull.Value
            Else
                command.Parameters(55).Value = CType(EFuel,String)
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(56).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function UpdatePayment(ByVal AmountPaid As Global.System.Nullable(Of Decimal), ByVal agreementNr As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(18)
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
    End Class
    
End Namespace
