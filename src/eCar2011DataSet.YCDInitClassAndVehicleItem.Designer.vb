Partial Public Class eCar2011DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class YCDDataTable
        Inherits Global.System.Data.TypedTableBase(Of YCDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYCDID = New Global.System.Data.DataColumn("YCDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYCDID)
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnHTBH = New Global.System.Data.DataColumn("HTBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTBH)
            Me.columnCName = New Global.System.Data.DataColumn("CName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCName)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFGLS = New Global.System.Data.DataColumn("FGLS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFGLS)
            Me.columnHGLS = New Global.System.Data.DataColumn("HGLS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHGLS)
            Me.columnFYL = New Global.System.Data.DataColumn("FYL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFYL)
            Me.columnHYL = New Global.System.Data.DataColumn("HYL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHYL)
            Me.columnFSM = New Global.System.Data.DataColumn("FSM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSM)
            Me.columnHSM = New Global.System.Data.DataColumn("HSM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSM)
            Me.columnFQL = New Global.System.Data.DataColumn("FQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFQL)
            Me.columnHQL = New Global.System.Data.DataColumn("HQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHQL)
            Me.columnFHL = New Global.System.Data.DataColumn("FHL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFHL)
            Me.columnHHL = New Global.System.Data.DataColumn("HHL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHHL)
            Me.columnFFDBL = New Global.System.Data.DataColumn("FFDBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFDBL)
            Me.columnHFDBL = New Global.System.Data.DataColumn("HFDBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHFDBL)
            Me.columnFYSQ = New Global.System.Data.DataColumn("FYSQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFYSQ)
            Me.columnHYSQ = New Global.System.Data.DataColumn("HYSQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHYSQ)
            Me.columnFFGJ = New Global.System.Data.DataColumn("FFGJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFGJ)
            Me.columnHFGJ = New Global.System.Data.DataColumn("HFGJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHFGJ)
            Me.columnFCMBS = New Global.System.Data.DataColumn("FCMBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCMBS)
            Me.columnHCMBS = New Global.System.Data.DataColumn("HCMBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCMBS)
            Me.columnFCCBL = New Global.System.Data.DataColumn("FCCBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCCBL)
            Me.columnHCCBL = New Global.System.Data.DataColumn("HCCBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCCBL)
            Me.columnFTC = New Global.System.Data.DataColumn("FTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTC)
            Me.columnHTC = New Global.System.Data.DataColumn("HTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTC)
            Me.columnFCD = New Global.System.Data.DataColumn("FCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCD)
            Me.columnHCD = New Global.System.Data.DataColumn("HCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCD)
            Me.columnFLB = New Global.System.Data.DataColumn("FLB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLB)
            Me.columnHLB = New Global.System.Data.DataColumn("HLB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHLB)
            Me.columnFCDKG = New Global.System.Data.DataColumn("FCDKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCDKG)
            Me.columnHCDKG = New Global.System.Data.DataColumn("HCDKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCDKG)
            Me.columnFYSQKG = New Global.System.Data.DataColumn("FYSQKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFYSQKG)
            Me.columnHYSQKG = New Global.System.Data.DataColumn("HYSQKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHYSQKG)
            Me.columnFSS = New Global.System.Data.DataColumn("FSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSS)
            Me.columnHSS = New Global.System.Data.DataColumn("HSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSS)
            Me.columnFSC = New Global.System.Data.DataColumn("FSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSC)
            Me.columnHSC = New Global.System.Data.DataColumn("HSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSC)
            Me.columnFKT = New Global.System.Data.DataColumn("FKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKT)
            Me.columnHKT = New Global.System.Data.DataColumn("HKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKT)
            Me.columnFYX = New Global.System.Data.DataColumn("FYX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFYX)
            Me.columnHYX = New Global.System.Data.DataColumn("HYX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHYX)
            Me.columnFDYQ = New Global.System.Data.DataColumn("FDYQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFDYQ)
            Me.columnHDYQ = New Global.System.Data.DataColumn("HDYQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDYQ)
            Me.columnFZYB = New Global.System.Data.DataColumn("FZYB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFZYB)
            Me.columnHZYB = New Global.System.Data.DataColumn("HZYB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZYB)
            Me.columnFTCKG = New Global.System.Data.DataColumn("FTCKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTCKG)
            Me.columnHTCKG = New Global.System.Data.DataColumn("HTCKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTCKG)
            Me.columnFZYKG = New Global.System.Data.DataColumn("FZYKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFZYKG)
            Me.columnHZYKG = New Global.System.Data.DataColumn("HZYKG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZYKG)
            Me.columnFNS = New Global.System.Data.DataColumn("FNS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFNS)
            Me.columnHNS = New Global.System.Data.DataColumn("HNS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHNS)
            Me.columnFJD = New Global.System.Data.DataColumn("FJD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFJD)
            Me.columnHJD = New Global.System.Data.DataColumn("HJD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHJD)
            Me.columnFTB = New Global.System.Data.DataColumn("FTB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTB)
            Me.columnHTB = New Global.System.Data.DataColumn("HTB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTB)
            Me.columnFGPS = New Global.System.Data.DataColumn("FGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFGPS)
            Me.columnHGPS = New Global.System.Data.DataColumn("HGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHGPS)
            Me.columnFETZY = New Global.System.Data.DataColumn("FETZY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFETZY)
            Me.columnHETZY = New Global.System.Data.DataColumn("HETZY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHETZY)
            Me.columnFCYS = New Global.System.Data.DataColumn("FCYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCYS)
            Me.columnHCYS = New Global.System.Data.DataColumn("HCYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCYS)
            Me.columnFGJB = New Global.System.Data.DataColumn("FGJB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFGJB)
            Me.columnHGJB = New Global.System.Data.DataColumn("HGJB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHGJB)
            Me.columnFJSP = New Global.System.Data.DataColumn("FJSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFJSP)
            Me.columnHJSP = New Global.System.Data.DataColumn("HJSP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHJSP)
            Me.columnFBT = New Global.System.Data.DataColumn("FBT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFBT)
            Me.columnHBT = New Global.System.Data.DataColumn("HBT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHBT)
            Me.columnFMHQ = New Global.System.Data.DataColumn("FMHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMHQ)
            Me.columnHMHQ = New Global.System.Data.DataColumn("HMHQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMHQ)
            Me.columnFYBP = New Global.System.Data.DataColumn("FYBP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFYBP)
            Me.columnHYBP = New Global.System.Data.DataColumn("HYBP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHYBP)
            Me.columnFSND = New Global.System.Data.DataColumn("FSND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSND)
            Me.columnHSND = New Global.System.Data.DataColumn("HSND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSND)
            Me.columnFZXD = New Global.System.Data.DataColumn("FZXD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFZXD)
            Me.columnHZXD = New Global.System.Data.DataColumn("HZXD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZXD)
            Me.columnFFXP = New Global.System.Data.DataColumn("FFXP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFXP)
            Me.columnHFXP = New Global.System.Data.DataColumn("HFXP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHFXP)
            Me.columnFAQD = New Global.System.Data.DataColumn("FAQD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAQD)
            Me.columnHAQD = New Global.System.Data.DataColumn("HAQD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHAQD)
            Me.columnFHSJ = New Global.System.Data.DataColumn("FHSJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFHSJ)
            Me.columnHHSJ = New Global.System.Data.DataColumn("HHSJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHHSJ)
            Me.columnFCCSJ = New Global.System.Data.DataColumn("FCCSJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCCSJ)
            Me.columnHCCSJ = New Global.System.Data.DataColumn("HCCSJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCCSJ)
            Me.columnFXSZ = New Global.System.Data.DataColumn("FXSZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXSZ)
            Me.columnHXSZ = New Global.System.Data.DataColumn("HXSZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHXSZ)
            Me.columnFSCSC = New Global.System.Data.DataColumn("FSCSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSCSC)
            Me.columnHSCSC = New Global.System.Data.DataColumn("HSCSC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSCSC)
            Me.columnFYHG = New Global.System.Data.DataColumn("FYHG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFYHG)
            Me.columnHYHG = New Global.System.Data.DataColumn("HYHG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHYHG)
            Me.columnFCWH = New Global.System.Data.DataColumn("FCWH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCWH)
            Me.columnHCWH = New Global.System.Data.DataColumn("HCWH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCWH)
            Me.columnFQJD = New Global.System.Data.DataColumn("FQJD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFQJD)
            Me.columnHQJD = New Global.System.Data.DataColumn("HQJD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHQJD)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnYCDID.AutoIncrement = true
            Me.columnYCDID.AutoIncrementSeed = -1
            Me.columnYCDID.AutoIncrementStep = -1
            Me.columnYCDID.AllowDBNull = false
            Me.columnYCDID.ReadOnly = true
            Me.columnSN.MaxLength = 50
            Me.columnHTBH.MaxLength = 50
            Me.columnCName.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnFGLS.MaxLength = 50
            Me.columnHGLS.MaxLength = 50
            Me.columnFYL.MaxLength = 50
            Me.columnHYL.MaxLength = 50
            Me.columnFSM.MaxLength = 50
            Me.columnHSM.MaxLength = 50
            Me.columnFQL.MaxLength = 50
            Me.columnHQL.MaxLength = 50
            Me.columnFHL.MaxLength = 50
            Me.columnHHL.MaxLength = 50
            Me.columnFFDBL.MaxLength = 50
            Me.columnHFDBL.MaxLength = 50
            Me.columnFYSQ.MaxLength = 50
            Me.columnHYSQ.MaxLength = 50
            Me.columnFFGJ.MaxLength = 50
            Me.columnHFGJ.MaxLength = 50
            Me.columnFCMBS.MaxLength = 50
            Me.columnHCMBS.MaxLength = 50
            Me.columnFCCBL.MaxLength = 50
            Me.columnHCCBL.MaxLength = 50
            Me.columnFTC.MaxLength = 50
            Me.columnHTC.MaxLength = 50
            Me.columnFCD.MaxLength = 50
            Me.columnHCD.MaxLength = 50
            Me.columnFLB.MaxLength = 50
            Me.columnHLB.MaxLength = 50
            Me.columnFCDKG.MaxLength = 50
            Me.columnHCDKG.MaxLength = 50
            Me.columnFYSQKG.MaxLength = 50
            Me.columnHYSQKG.MaxLength = 50
            Me.columnFSS.MaxLength = 50
            Me.columnHSS.MaxLength = 50
            Me.columnFSC.MaxLength = 50
            Me.columnHSC.MaxLength = 50
            Me.columnFKT.MaxLength = 50
            Me.columnHKT.MaxLength = 50
            Me.columnFYX.MaxLength = 50
            Me.columnHYX.MaxLength = 50
            Me.columnFDYQ.MaxLength = 50
            Me.columnHDYQ.MaxLength = 50
            Me.columnFZYB.MaxLength = 50
            Me.columnHZYB.MaxLength = 50
            Me.columnFTCKG.MaxLength = 50
            Me.columnHTCKG.MaxLength = 50
            Me.columnFZYKG.MaxLength = 50
            Me.columnHZYKG.MaxLength = 50
            Me.columnFNS.MaxLength = 50
            Me.columnHNS.MaxLength = 50
            Me.columnFJD.MaxLength = 50
            Me.columnHJD.MaxLength = 50
            Me.columnFTB.MaxLength = 50
            Me.columnHTB.MaxLength = 50
            Me.columnFGPS.MaxLength = 50
            Me.columnHGPS.MaxLength = 50
            Me.columnFETZY.MaxLength = 50
            Me.columnHETZY.MaxLength = 50
            Me.columnFCYS.MaxLength = 50
            Me.columnHCYS.MaxLength = 50
            Me.columnFGJB.MaxLength = 50
            Me.columnHGJB.MaxLength = 50
            Me.columnFJSP.MaxLength = 50
            Me.columnHJSP.MaxLength = 50
            Me.columnFBT.MaxLength = 50
            Me.columnHBT.MaxLength = 50
            Me.columnFMHQ.MaxLength = 50
            Me.columnHMHQ.MaxLength = 50
            Me.columnFYBP.MaxLength = 50
            Me.columnHYBP.MaxLength = 50
            Me.columnFSND.MaxLength = 50
            Me.columnHSND.MaxLength = 50
            Me.columnFZXD.MaxLength = 50
            Me.columnHZXD.MaxLength = 50
            Me.columnFFXP.MaxLength = 50
            Me.columnHFXP.MaxLength = 50
            Me.columnFAQD.MaxLength = 50
            Me.columnHAQD.MaxLength = 50
            Me.columnFHSJ.MaxLength = 50
            Me.columnHHSJ.MaxLength = 50
            Me.columnFCCSJ.MaxLength = 50
            Me.columnHCCSJ.MaxLength = 50
            Me.columnFXSZ.MaxLength = 50
            Me.columnHXSZ.MaxLength = 50
            Me.columnFSCSC.MaxLength = 50
            Me.columnHSCSC.MaxLength = 50
            Me.columnFYHG.MaxLength = 50
            Me.columnHYHG.MaxLength = 50
            Me.columnFCWH.MaxLength = 50
            Me.columnHCWH.MaxLength = 50
            Me.columnFQJD.MaxLength = 50
            Me.columnHQJD.MaxLength = 50
            Me.columnStatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewYCDRow() As YCDRow
            Return CType(Me.NewRow,YCDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New YCDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(YCDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.YCDRowChangedEvent) Is Nothing) Then
                RaiseEvent YCDRowChanged(Me, New YCDRowChangeEvent(CType(e.Row,YCDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.YCDRowChangingEvent) Is Nothing) Then
                RaiseEvent YCDRowChanging(Me, New YCDRowChangeEvent(CType(e.Row,YCDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.YCDRowDeletedEvent) Is Nothing) Then
                RaiseEvent YCDRowDeleted(Me, New YCDRowChangeEvent(CType(e.Row,YCDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.YCDRowDeletingEvent) Is Nothing) Then
                RaiseEvent YCDRowDeleting(Me, New YCDRowChangeEvent(CType(e.Row,YCDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveYCDRow(ByVal row As YCDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As eCar2011DataSet = New eCar2011DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "YCDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VehicleItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of VehicleItemRow)
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRShopName As Global.System.Data.DataColumn
        
        Private columnVehicleItemID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VehicleItem"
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
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RShopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRShopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VehicleItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicleItemID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VehicleItemRow
            Get
                Return CType(Me.Rows(index),VehicleItemRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VehicleItemRowChanging As VehicleItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VehicleItemRowChanged As VehicleItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VehicleItemRowDeleting As VehicleItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VehicleItemRowDeleted As VehicleItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VehicleItemDataTable = CType(MyBase.Clone,VehicleItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VehicleItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRShopName = MyBase.Columns("RShopName")
            Me.columnVehicleItemID = MyBase.Columns("VehicleItemID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRShopName = New Global.System.Data.DataColumn("RShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRShopName)
            Me.columnVehicleItemID = New Global.System.Data.DataColumn("VehicleItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleItemID)
            Me.columnVehicleItemID.AutoIncrement = true
            Me.columnVehicleItemID.AutoIncrementSeed = -1
            Me.columnVehicleItemID.AutoIncrementStep = -1
            Me.columnVehicleItemID.AllowDBNull = false
            Me.columnVehicleItemID.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehicleItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehicleItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VehicleItemRowChangedEvent) Is Nothing) Then
                RaiseEvent VehicleItemRowChanged(Me, New VehicleItemRowChangeEvent(CType(e.Row,VehicleItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VehicleItemRowChangingEvent) Is Nothing) Then
                RaiseEvent VehicleItemRowChanging(Me, New VehicleItemRowChangeEvent(CType(e.Row,VehicleItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VehicleItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent VehicleItemRowDeleted(Me, New VehicleItemRowChangeEvent(CType(e.Row,VehicleItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VehicleItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent VehicleItemRowDeleting(Me, New VehicleItemRowChangeEvent(CType(e.Row,VehicleItemRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VehicleItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableVehicleItem As VehicleItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVehicleItem = CType(Me.Table,VehicleItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleItem.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""VehicleItem""中列""SerialNumber""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleItem.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleItem.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""VehicleItem""中列""Status""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleItem.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RShopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVehicleItem.RShopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""VehicleItem""中列""RShopName""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableVehicleItem.RShopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VehicleItemID() As Integer
            Get
                Return CType(Me(Me.tableVehicleItem.VehicleItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVehicleItem.VehicleItemIDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class VehicleItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VehicleItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As VehicleItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As VehicleItemRow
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
