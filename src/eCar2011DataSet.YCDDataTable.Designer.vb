Option Strict Off
Option Explicit On

Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class YCDDataTable
        Inherits Global.System.Data.TypedTableBase(Of YCDRow)
        
        Private columnYCDID As Global.System.Data.DataColumn

        Private columnSN As Global.System.Data.DataColumn

        Private columnHTBH As Global.System.Data.DataColumn

        Private columnCName As Global.System.Data.DataColumn

        Private columnPhone As Global.System.Data.DataColumn

        Private columnFGLS As Global.System.Data.DataColumn

        Private columnHGLS As Global.System.Data.DataColumn

        Private columnFYL As Global.System.Data.DataColumn

        Private columnHYL As Global.System.Data.DataColumn

        Private columnFSM As Global.System.Data.DataColumn

        Private columnHSM As Global.System.Data.DataColumn

        Private columnFQL As Global.System.Data.DataColumn

        Private columnHQL As Global.System.Data.DataColumn

        Private columnFHL As Global.System.Data.DataColumn

        Private columnHHL As Global.System.Data.DataColumn

        Private columnFFDBL As Global.System.Data.DataColumn

        Private columnHFDBL As Global.System.Data.DataColumn

        Private columnFYSQ As Global.System.Data.DataColumn

        Private columnHYSQ As Global.System.Data.DataColumn

        Private columnFFGJ As Global.System.Data.DataColumn

        Private columnHFGJ As Global.System.Data.DataColumn

        Private columnFCMBS As Global.System.Data.DataColumn

        Private columnHCMBS As Global.System.Data.DataColumn

        Private columnFCCBL As Global.System.Data.DataColumn

        Private columnHCCBL As Global.System.Data.DataColumn

        Private columnFTC As Global.System.Data.DataColumn

        Private columnHTC As Global.System.Data.DataColumn

        Private columnFCD As Global.System.Data.DataColumn

        Private columnHCD As Global.System.Data.DataColumn

        Private columnFLB As Global.System.Data.DataColumn

        Private columnHLB As Global.System.Data.DataColumn

        Private columnFCDKG As Global.System.Data.DataColumn

        Private columnHCDKG As Global.System.Data.DataColumn

        Private columnFYSQKG As Global.System.Data.DataColumn

        Private columnHYSQKG As Global.System.Data.DataColumn

        Private columnFSS As Global.System.Data.DataColumn

        Private columnHSS As Global.System.Data.DataColumn

        Private columnFSC As Global.System.Data.DataColumn

        Private columnHSC As Global.System.Data.DataColumn

        Private columnFKT As Global.System.Data.DataColumn

        Private columnHKT As Global.System.Data.DataColumn

        Private columnFYX As Global.System.Data.DataColumn

        Private columnHYX As Global.System.Data.DataColumn

        Private columnFDYQ As Global.System.Data.DataColumn

        Private columnHDYQ As Global.System.Data.DataColumn

        Private columnFZYB As Global.System.Data.DataColumn

        Private columnHZYB As Global.System.Data.DataColumn

        Private columnFTCKG As Global.System.Data.DataColumn

        Private columnHTCKG As Global.System.Data.DataColumn

        Private columnFZYKG As Global.System.Data.DataColumn

        Private columnHZYKG As Global.System.Data.DataColumn

        Private columnFNS As Global.System.Data.DataColumn

        Private columnHNS As Global.System.Data.DataColumn

        Private columnFJD As Global.System.Data.DataColumn

        Private columnHJD As Global.System.Data.DataColumn

        Private columnFTB As Global.System.Data.DataColumn

        Private columnHTB As Global.System.Data.DataColumn

        Private columnFGPS As Global.System.Data.DataColumn

        Private columnHGPS As Global.System.Data.DataColumn

        Private columnFETZY As Global.System.Data.DataColumn

        Private columnHETZY As Global.System.Data.DataColumn

        Private columnFCYS As Global.System.Data.DataColumn

        Private columnHCYS As Global.System.Data.DataColumn

        Private columnFGJB As Global.System.Data.DataColumn

        Private columnHGJB As Global.System.Data.DataColumn

        Private columnFJSP As Global.System.Data.DataColumn

        Private columnHJSP As Global.System.Data.DataColumn

        Private columnFBT As Global.System.Data.DataColumn

        Private columnHBT As Global.System.Data.DataColumn

        Private columnFMHQ As Global.System.Data.DataColumn

        Private columnHMHQ As Global.System.Data.DataColumn

        Private columnFYBP As Global.System.Data.DataColumn

        Private columnHYBP As Global.System.Data.DataColumn

        Private columnFSND As Global.System.Data.DataColumn

        Private columnHSND As Global.System.Data.DataColumn

        Private columnFZXD As Global.System.Data.DataColumn

        Private columnHZXD As Global.System.Data.DataColumn

        Private columnFFXP As Global.System.Data.DataColumn

        Private columnHFXP As Global.System.Data.DataColumn

        Private columnFAQD As Global.System.Data.DataColumn

        Private columnHAQD As Global.System.Data.DataColumn

        Private columnFHSJ As Global.System.Data.DataColumn

        Private columnHHSJ As Global.System.Data.DataColumn

        Private columnFCCSJ As Global.System.Data.DataColumn

        Private columnHCCSJ As Global.System.Data.DataColumn

        Private columnFXSZ As Global.System.Data.DataColumn

        Private columnHXSZ As Global.System.Data.DataColumn

        Private columnFSCSC As Global.System.Data.DataColumn

        Private columnHSCSC As Global.System.Data.DataColumn

        Private columnFYHG As Global.System.Data.DataColumn

        Private columnHYHG As Global.System.Data.DataColumn

        Private columnFCWH As Global.System.Data.DataColumn

        Private columnHCWH As Global.System.Data.DataColumn

        Private columnFQJD As Global.System.Data.DataColumn

        Private columnHQJD As Global.System.Data.DataColumn

        Private columnStatus As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "YCD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YCDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYCDID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HTBHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTBH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FGLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFGLS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HGLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHGLS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FYLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFYL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HYLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHYL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FSMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HSMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFQL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FHLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFHL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HHLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHHL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FFDBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFDBL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HFDBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFDBL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FYSQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFYSQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HYSQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHYSQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FFGJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFGJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HFGJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFGJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCMBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCMBS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCMBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCMBS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCCBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCCBL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCCBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCCBL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FLBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HLBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHLB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCDKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCDKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCDKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCDKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FYSQKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFYSQKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HYSQKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHYSQKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFKT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FYXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFYX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HYXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHYX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FDYQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFDYQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HDYQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDYQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FZYBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFZYB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HZYBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHZYB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FTCKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTCKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HTCKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTCKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FZYKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFZYKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HZYKGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHZYKG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFNS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHNS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FJDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFJD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HJDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHJD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HTBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFGPS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHGPS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FETZYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFETZY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HETZYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHETZY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCYS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCYS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FGJBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFGJB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HGJBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHGJB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FJSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFJSP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HJSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHJSP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FBTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFBT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HBTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHBT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FMHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HMHQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHMHQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FYBPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFYBP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HYBPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHYBP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FSNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSND
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HSNDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSND
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FZXDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFZXD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HZXDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHZXD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FFXPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFXP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HFXPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFXP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FAQDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAQD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HAQDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHAQD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FHSJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFHSJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HHSJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHHSJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCCSJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCCSJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCCSJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCCSJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FXSZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXSZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HXSZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHXSZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FSCSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSCSC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HSCSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSCSC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FYHGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFYHG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HYHGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHYHG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FCWHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCWH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HCWHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCWH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FQJDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFQJD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HQJDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHQJD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As YCDRow
            Get
                Return CType(Me.Rows(index),YCDRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event YCDRowChanging As YCDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event YCDRowChanged As YCDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event YCDRowDeleting As YCDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event YCDRowDeleted As YCDRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddYCDRow(ByVal row As YCDRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddYCDRow( _
                    ByVal SN As String,  _
                    ByVal HTBH As String,  _
                    ByVal CName As String,  _
                    ByVal Phone As String,  _
                    ByVal FGLS As String,  _
                    ByVal HGLS As String,  _
                    ByVal FYL As String,  _
                    ByVal HYL As String,  _
                    ByVal FSM As String,  _
                    ByVal HSM As String,  _
                    ByVal FQL As String,  _
                    ByVal HQL As String,  _
                    ByVal FHL As String,  _
                    ByVal HHL As String,  _
                    ByVal FFDBL As String,  _
                    ByVal HFDBL As String,  _
                    ByVal FYSQ As String,  _
                    ByVal HYSQ As String,  _
                    ByVal FFGJ As String,  _
                    ByVal HFGJ As String,  _
                    ByVal FCMBS As String,  _
                    ByVal HCMBS As String,  _
                    ByVal FCCBL As String,  _
                    ByVal HCCBL As String,  _
                    ByVal FTC As String,  _
                    ByVal HTC As String,  _
                    ByVal FCD As String,  _
                    ByVal HCD As String,  _
                    ByVal FLB As String,  _
                    ByVal HLB As String,  _
                    ByVal FCDKG As String,  _
                    ByVal HCDKG As String,  _
                    ByVal FYSQKG As String,  _
                    ByVal HYSQKG As String,  _
                    ByVal FSS As String,  _
                    ByVal HSS As String,  _
                    ByVal FSC As String,  _
                    ByVal HSC As String,  _
                    ByVal FKT As String,  _
                    ByVal HKT As String,  _
                    ByVal FYX As String,  _
                    ByVal HYX As String,  _
                    ByVal FDYQ As String,  _
                    ByVal HDYQ As String,  _
                    ByVal FZYB As String,  _
                    ByVal HZYB As String,  _
                    ByVal FTCKG As String,  _
                    ByVal HTCKG As String,  _
                    ByVal FZYKG As String,  _
                    ByVal HZYKG As String,  _
                    ByVal FNS As String,  _
                    ByVal HNS As String,  _
                    ByVal FJD As String,  _
                    ByVal HJD As String,  _
                    ByVal FTB As String,  _
                    ByVal HTB As String,  _
                    ByVal FGPS As String,  _
                    ByVal HGPS As String,  _
                    ByVal FETZY As String,  _
                    ByVal HETZY As String,  _
                    ByVal FCYS As String,  _
                    ByVal HCYS As String,  _
                    ByVal FGJB As String,  _
                    ByVal HGJB As String,  _
                    ByVal FJSP As String,  _
                    ByVal HJSP As String,  _
                    ByVal FBT As String,  _
                    ByVal HBT As String,  _
                    ByVal FMHQ As String,  _
                    ByVal HMHQ As String,  _
                    ByVal FYBP As String,  _
                    ByVal HYBP As String,  _
                    ByVal FSND As String,  _
                    ByVal HSND As String,  _
                    ByVal FZXD As String,  _
                    ByVal HZXD As String,  _
                    ByVal FFXP As String,  _
                    ByVal HFXP As String,  _
                    ByVal FAQD As String,  _
                    ByVal HAQD As String,  _
                    ByVal FHSJ As String,  _
                    ByVal HHSJ As String,  _
                    ByVal FCCSJ As String,  _
                    ByVal HCCSJ As String,  _
                    ByVal FXSZ As String,  _
                    ByVal HXSZ As String,  _
                    ByVal FSCSC As String,  _
                    ByVal HSCSC As String,  _
                    ByVal FYHG As String,  _
                    ByVal HYHG As String,  _
                    ByVal FCWH As String,  _
                    ByVal HCWH As String,  _
                    ByVal FQJD As String,  _
                    ByVal HQJD As String) As YCDRow
            Dim rowYCDRow As YCDRow = CType(Me.NewRow,YCDRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SN, HTBH, CName, Phone, FGLS, HGLS, FYL, HYL, FSM, HSM, FQL, HQL, FHL, HHL, FFDBL, HFDBL, FYSQ, HYSQ, FFGJ, HFGJ, FCMBS, HCMBS, FCCBL, HCCBL, FTC, HTC, FCD, HCD, FLB, HLB, FCDKG, HCDKG, FYSQKG, HYSQKG, FSS, HSS, FSC, HSC, FKT, HKT, FYX, HYX, FDYQ, HDYQ, FZYB, HZYB, FTCKG, HTCKG, FZYKG, HZYKG, FNS, HNS, FJD, HJD, FTB, HTB, FGPS, HGPS, FETZY, HETZY, FCYS, HCYS, FGJB, HGJB, FJSP, HJSP, FBT, HBT, FMHQ, HMHQ, FYBP, HYBP, FSND, HSND, FZXD, HZXD, FFXP, HFXP, FAQD, HAQD, FHSJ, HHSJ, FCCSJ, HCCSJ, FXSZ, HXSZ, FSCSC, HSCSC, FYHG, HYHG, FCWH, HCWH, FQJD, HQJD}
            rowYCDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowYCDRow)
            Return rowYCDRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As YCDDataTable = CType(MyBase.Clone,YCDDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New YCDDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYCDID = MyBase.Columns("YCDID")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnHTBH = MyBase.Columns("HTBH")
            Me.columnCName = MyBase.Columns("CName")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFGLS = MyBase.Columns("FGLS")
            Me.columnHGLS = MyBase.Columns("HGLS")
            Me.columnFYL = MyBase.Columns("FYL")
            Me.columnHYL = MyBase.Columns("HYL")
            Me.columnFSM = MyBase.Columns("FSM")
            Me.columnHSM = MyBase.Columns("HSM")
            Me.columnFQL = MyBase.Columns("FQL")
            Me.columnHQL = MyBase.Columns("HQL")
            Me.columnFHL = MyBase.Columns("FHL")
            Me.columnHHL = MyBase.Columns("HHL")
            Me.columnFFDBL = MyBase.Columns("FFDBL")
            Me.columnHFDBL = MyBase.Columns("HFDBL")
            Me.columnFYSQ = MyBase.Columns("FYSQ")
            Me.columnHYSQ = MyBase.Columns("HYSQ")
            Me.columnFFGJ = MyBase.Columns("FFGJ")
            Me.columnHFGJ = MyBase.Columns("HFGJ")
            Me.columnFCMBS = MyBase.Columns("FCMBS")
            Me.columnHCMBS = MyBase.Columns("HCMBS")
            Me.columnFCCBL = MyBase.Columns("FCCBL")
            Me.columnHCCBL = MyBase.Columns("HCCBL")
            Me.columnFTC = MyBase.Columns("FTC")
            Me.columnHTC = MyBase.Columns("HTC")
            Me.columnFCD = MyBase.Columns("FCD")
            Me.columnHCD = MyBase.Columns("HCD")
            Me.columnFLB = MyBase.Columns("FLB")
            Me.columnHLB = MyBase.Columns("HLB")
            Me.columnFCDKG = MyBase.Columns("FCDKG")
            Me.columnHCDKG = MyBase.Columns("HCDKG")
            Me.columnFYSQKG = MyBase.Columns("FYSQKG")
            Me.columnHYSQKG = MyBase.Columns("HYSQKG")
            Me.columnFSS = MyBase.Columns("FSS")
            Me.columnHSS = MyBase.Columns("HSS")
            Me.columnFSC = MyBase.Columns("FSC")
            Me.columnHSC = MyBase.Columns("HSC")
            Me.columnFKT = MyBase.Columns("FKT")
            Me.columnHKT = MyBase.Columns("HKT")
            Me.columnFYX = MyBase.Columns("FYX")
            Me.columnHYX = MyBase.Columns("HYX")
            Me.columnFDYQ = MyBase.Columns("FDYQ")
            Me.columnHDYQ = MyBase.Columns("HDYQ")
            Me.columnFZYB = MyBase.Columns("FZYB")
            Me.columnHZYB = MyBase.Columns("HZYB")
            Me.columnFTCKG = MyBase.Columns("FTCKG")
            Me.columnHTCKG = MyBase.Columns("HTCKG")
            Me.columnFZYKG = MyBase.Columns("FZYKG")
            Me.columnHZYKG = MyBase.Columns("HZYKG")
            Me.columnFNS = MyBase.Columns("FNS")
            Me.columnHNS = MyBase.Columns("HNS")
            Me.columnFJD = MyBase.Columns("FJD")
            Me.columnHJD = MyBase.Columns("HJD")
            Me.columnFTB = MyBase.Columns("FTB")
            Me.columnHTB = MyBase.Columns("HTB")
            Me.columnFGPS = MyBase.Columns("FGPS")
            Me.columnHGPS = MyBase.Columns("HGPS")
            Me.columnFETZY = MyBase.Columns("FETZY")
            Me.columnHETZY = MyBase.Columns("HETZY")
            Me.columnFCYS = MyBase.Columns("FCYS")
            Me.columnHCYS = MyBase.Columns("HCYS")
            Me.columnFGJB = MyBase.Columns("FGJB")
            Me.columnHGJB = MyBase.Columns("HGJB")
            Me.columnFJSP = MyBase.Columns("FJSP")
            Me.columnHJSP = MyBase.Columns("HJSP")
            Me.columnFBT = MyBase.Columns("FBT")
            Me.columnHBT = MyBase.Columns("HBT")
            Me.columnFMHQ = MyBase.Columns("FMHQ")
            Me.columnHMHQ = MyBase.Columns("HMHQ")
            Me.columnFYBP = MyBase.Columns("FYBP")
            Me.columnHYBP = MyBase.Columns("HYBP")
            Me.columnFSND = MyBase.Columns("FSND")
            Me.columnHSND = MyBase.Columns("HSND")
            Me.columnFZXD = MyBase.Columns("FZXD")
            Me.columnHZXD = MyBase.Columns("HZXD")
            Me.columnFFXP = MyBase.Columns("FFXP")
            Me.columnHFXP = MyBase.Columns("HFXP")
            Me.columnFAQD = MyBase.Columns("FAQD")
            Me.columnHAQD = MyBase.Columns("HAQD")
            Me.columnFHSJ = MyBase.Columns("FHSJ")
            Me.columnHHSJ = MyBase.Columns("HHSJ")
            Me.columnFCCSJ = MyBase.Columns("FCCSJ")
            Me.columnHCCSJ = MyBase.Columns("HCCSJ")
            Me.columnFXSZ = MyBase.Columns("FXSZ")
            Me.columnHXSZ = MyBase.Columns("HXSZ")
            Me.columnFSCSC = MyBase.Columns("FSCSC")
            Me.columnHSCSC = MyBase.Columns("HSCSC")
            Me.columnFYHG = MyBase.Columns("FYHG")
            Me.columnHYHG = MyBase.Columns("HYHG")
            Me.columnFCWH = MyBase.Columns("FCWH")
            Me.columnHCWH = MyBase.Columns("HCWH")
            Me.columnFQJD = MyBase.Columns("FQJD")
            Me.columnHQJD = MyBase.Columns("HQJD")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub

    End Class

End Class
