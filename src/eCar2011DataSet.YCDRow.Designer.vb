Option Strict Off
Option Explicit On

Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class YCDRow
        Inherits Global.System.Data.DataRow
        
        Private tableYCD As YCDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableYCD = CType(Me.Table,YCDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YCDID() As Integer
            Get
                Return CType(Me(Me.tableYCD.YCDIDColumn),Integer)
            End Get
            Set
                Me(Me.tableYCD.YCDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SN() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.SNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""SN""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HTBH() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HTBHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HTBH""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HTBHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CName() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.CNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""CName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.CNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""Phone""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FGLS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FGLSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FGLS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FGLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HGLS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HGLSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HGLS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HGLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FYLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FYL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FYLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HYL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HYLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HYL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HYLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSM() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FSM""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HSM() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HSM""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FQL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FQLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FQL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FQLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HQL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HQLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HQL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HQLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FHL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FHLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FHL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HHL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HHLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HHL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HHLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFDBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FFDBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FFDBL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FFDBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HFDBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HFDBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HFDBL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HFDBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYSQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FYSQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FYSQ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FYSQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HYSQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HYSQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HYSQ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HYSQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFGJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FFGJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FFGJ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FFGJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HFGJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HFGJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HFGJ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HFGJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCMBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCMBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCMBS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCMBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCMBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCMBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCMBS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCMBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCCBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCCBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCCBL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCCBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCCBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCCBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCCBL""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCCBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FTC""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HTC""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FLB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FLBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FLB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FLBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HLB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HLBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HLB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HLBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCDKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCDKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCDKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCDKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCDKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCDKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCDKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCDKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYSQKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FYSQKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FYSQKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FYSQKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HYSQKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HYSQKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HYSQKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HYSQKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FSS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HSS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HSSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HSS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FSC""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HSC""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FKT() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FKT""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HKT() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HKT""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYX() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FYXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FYX""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FYXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HYX() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HYXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HYX""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HYXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FDYQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FDYQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FDYQ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FDYQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HDYQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HDYQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HDYQ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HDYQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FZYB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FZYBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FZYB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FZYBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HZYB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HZYBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HZYB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HZYBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTCKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FTCKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FTCKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FTCKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HTCKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HTCKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HTCKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HTCKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FZYKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FZYKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FZYKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FZYKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HZYKG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HZYKGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HZYKG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HZYKGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FNS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FNSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FNS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HNS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HNSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HNS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HNSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FJD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FJDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FJD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FJDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HJD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HJDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HJD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HJDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FTB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FTBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FTB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HTB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HTBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HTB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FGPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FGPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FGPS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HGPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HGPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HGPS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HGPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FETZY() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FETZYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FETZY""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FETZYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HETZY() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HETZYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HETZY""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HETZYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCYS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCYS""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FGJB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FGJBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FGJB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FGJBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HGJB() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HGJBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HGJB""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HGJBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FJSP() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FJSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FJSP""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FJSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HJSP() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HJSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HJSP""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HJSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBT() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FBTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FBT""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FBTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HBT() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HBTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HBT""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HBTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FMHQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FMHQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FMHQ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FMHQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HMHQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HMHQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HMHQ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HMHQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYBP() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FYBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FYBP""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FYBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HYBP() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HYBPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HYBP""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HYBPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSND() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FSNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FSND""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FSNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HSND() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HSNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HSND""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HSNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FZXD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FZXDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FZXD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FZXDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HZXD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HZXDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HZXD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HZXDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFXP() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FFXPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FFXP""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FFXPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HFXP() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HFXPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HFXP""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HFXPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FAQD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FAQDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FAQD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FAQDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HAQD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HAQDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HAQD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HAQDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FHSJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FHSJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FHSJ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FHSJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HHSJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HHSJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HHSJ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HHSJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCCSJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCCSJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCCSJ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCCSJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCCSJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCCSJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCCSJ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCCSJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FXSZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FXSZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FXSZ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FXSZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HXSZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HXSZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HXSZ""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HXSZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FSCSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FSCSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FSCSC""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FSCSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HSCSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HSCSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HSCSC""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HSCSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYHG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FYHGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FYHG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FYHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HYHG() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HYHGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HYHG""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HYHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FCWH() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FCWHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FCWH""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FCWHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HCWH() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HCWHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HCWH""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HCWHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FQJD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.FQJDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""FQJD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.FQJDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HQJD() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.HQJDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""HQJD""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.HQJDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableYCD.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""YCD""中列""Status""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableYCD.StatusColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class YCDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As YCDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As YCDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As YCDRow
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
