Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AgreementRow
        Inherits Global.System.Data.DataRow
        
        Private tableAgreement As AgreementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAgreement = CType(Me.Table,AgreementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AgreementID() As Decimal
            Get
                Return CType(Me(Me.tableAgreement.AgreementIDColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgreement.AgreementIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AgreementNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.AgreementNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""AgreementNr""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.AgreementNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ActionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ActionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ActionType""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ActionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VeClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.VeClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""VeClass""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.VeClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VeYear() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.VeYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""VeYear""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.VeYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VeBrand() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.VeBrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""VeBrand""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.VeBrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VeModel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.VeModelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""VeModel""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.VeModelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VePlateNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.VePlateNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""VePlateNr""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.VePlateNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CusNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CusNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CusNr""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CusNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.FNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""FName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.FNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.LNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""LName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.LNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CusBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CusBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CusBirth""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CusBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""Cell""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""Address""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DLicense() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.DLicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""DLicense""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.DLicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ExpDate""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ExpDateColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""Status""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RefuelOption() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.RefuelOptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""RefuelOption""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.RefuelOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EMCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.EMChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""EMCharges""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.EMChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.EMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""EM""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.EMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EFuelCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.EFuelChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""EFuelCharges""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.EFuelChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EFuel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.EFuelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""EFuel""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.EFuelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ETHCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ETHChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ETHCharges""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ETHChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ETH() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.ETHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""ETH""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.ETHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CheckoutTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CheckoutTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CheckoutTime""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CheckoutTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CheckinTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CheckinTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CheckinTime""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CheckinTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OtherCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.OtherChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""OtherCharges""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.OtherChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CheckinOdometer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CheckinOdometerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CheckinOdometer""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CheckinOdometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CheckinEFuel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgreement.CheckinEFuelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""Agreement""中列""CheckinEFuel""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAgreement.CheckinEFuelColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class AgreementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AgreementRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AgreementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As AgreementRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
