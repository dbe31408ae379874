Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AgreementRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgreement As AgreementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ADFName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ADFNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ADFName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ADFNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ADLName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ADLNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ADLName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ADLNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ADBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ADBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ADBirth""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ADBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ADCell() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ADCellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ADCell""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ADCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ADDlicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ADDlicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ADDlicense""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ADDlicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ADExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ADExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ADExpDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ADExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PickupDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.PickupDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""PickupDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.PickupDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ReturnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ReturnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ReturnDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ReturnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PickupLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.PickupLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""PickupLocation""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.PickupLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ReturnLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ReturnLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ReturnLocation""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ReturnLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DepositMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.DepositMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""DepositMethod""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.DepositMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DepositAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.DepositAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""DepositAmount""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.DepositAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CreditCardType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CreditCardTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CreditCardType""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CreditCardTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CreditCardNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CreditCardNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CreditCardNr""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CreditCardNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DayR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.DayRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""DayR""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.DayRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HourlyR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.HourlyRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""HourlyR""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.HourlyRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeeklyR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.WeeklyRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""WeeklyR""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.WeeklyRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MonthlyR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.MonthlyRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""MonthlyR""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.MonthlyRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CheckoutFuel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CheckoutFuelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CheckoutFuel""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CheckoutFuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Odometer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.OdometerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""Odometer""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.OdometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FreeKperDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.FreeKperDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""FreeKperDay""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.FreeKperDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ExMiR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ExMiRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ExMiR""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ExMiRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ExTiR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ExTiRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ExTiR""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ExTiRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Totaldays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.TotaldaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""Totaldays""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.TotaldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property F1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.F1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""F1""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MonthRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.MonthRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""MonthRate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.MonthRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property F2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.F2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""F2""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeekRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.WeekRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""WeekRate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.WeekRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property F3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.F3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""F3""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.F3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DailyRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.DailyRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""DailyRate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.DailyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property F4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.F4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""F4""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HourlyRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.HourlyRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""HourlyRate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.HourlyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property F5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.F5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""F5""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.F5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InvoiceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.InvoiceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""InvoiceTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.InvoiceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AmountPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.AmountPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""AmountPaid""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.AmountPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AmountDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.AmountDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""AmountDue""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.AmountDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChangesTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ChangesTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ChangesTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ChangesTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.TaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""TaxTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.TaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.DiscountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""DiscountTotal""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.DiscountTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
