Option Strict Off
Option Explicit On

Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class YCDRow
        Inherits Global.System.Data.DataRow
        
        Private tableYCD As YCDDataTable
        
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
        
    End Class
    
End Class
