Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKETSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnJOB_TYPE = New Global.System.Data.DataColumn("JOB_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_TYPE)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnORIG_JOB_NO = New Global.System.Data.DataColumn("ORIG_JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIG_JOB_NO)
            Me.columnJOB_TITLE = New Global.System.Data.DataColumn("JOB_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_TITLE)
            Me.columnDEPARTMENT = New Global.System.Data.DataColumn("DEPARTMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT)
            Me.columnREQUESTED_DATE = New Global.System.Data.DataColumn("REQUESTED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUESTED_DATE)
            Me.columnREQUESTED_TIME = New Global.System.Data.DataColumn("REQUESTED_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUESTED_TIME)
            Me.columnREQUESTED_BY = New Global.System.Data.DataColumn("REQUESTED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUESTED_BY)
            Me.columnORIG_DUE_DATE = New Global.System.Data.DataColumn("ORIG_DUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIG_DUE_DATE)
            Me.columnORIG_DUE_TIME = New Global.System.Data.DataColumn("ORIG_DUE_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIG_DUE_TIME)
            Me.columnDUE_DATE = New Global.System.Data.DataColumn("DUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUE_DATE)
            Me.columnDUE_TIME = New Global.System.Data.DataColumn("DUE_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUE_TIME)
            Me.columnNO_SETS = New Global.System.Data.DataColumn("NO_SETS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_SETS)
            Me.columnNO_ORIGINALS = New Global.System.Data.DataColumn("NO_ORIGINALS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_ORIGINALS)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnCUSTOMER = New Global.System.Data.DataColumn("CUSTOMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER)
            Me.columnCLIENT = New Global.System.Data.DataColumn("CLIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENT)
            Me.columnPSJOBNO = New Global.System.Data.DataColumn("PSJOBNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSJOBNO)
            Me.columnMATTER = New Global.System.Data.DataColumn("MATTER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATTER)
            Me.columnSHIP_TRACKING_NO = New Global.System.Data.DataColumn("SHIP_TRACKING_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_TRACKING_NO)
            Me.columnSHIP_VIA = New Global.System.Data.DataColumn("SHIP_VIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_VIA)
            Me.columnSHIP_COST = New Global.System.Data.DataColumn("SHIP_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_COST)
            Me.columnSHIPPED = New Global.System.Data.DataColumn("SHIPPED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPPED)
            Me.columnNQUEUE = New Global.System.Data.DataColumn("NQUEUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNQUEUE)
            Me.columnNQ_METER_CNT = New Global.System.Data.DataColumn("NQ_METER_CNT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNQ_METER_CNT)
            Me.columnACCT_EXEC = New Global.System.Data.DataColumn("ACCT_EXEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCT_EXEC)
            Me.columnGRADE = New Global.System.Data.DataColumn("GRADE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRADE)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnLAST_STEP = New Global.System.Data.DataColumn("LAST_STEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAST_STEP)
            Me.columnOWNER = New Global.System.Data.DataColumn("OWNER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOWNER)
            Me.columnINSTRUCTIONS = New Global.System.Data.DataColumn("INSTRUCTIONS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSTRUCTIONS)
            Me.columnAPPROVED_BY = New Global.System.Data.DataColumn("APPROVED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPROVED_BY)
            Me.columnCONTACT = New Global.System.Data.DataColumn("CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnPHONE_EXT = New Global.System.Data.DataColumn("PHONE_EXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE_EXT)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnFILEPATH = New Global.System.Data.DataColumn("FILEPATH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILEPATH)
            Me.columnCOMMENTS = New Global.System.Data.DataColumn("COMMENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnSETUP_TIME = New Global.System.Data.DataColumn("SETUP_TIME", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETUP_TIME)
            Me.columnCLEANUP_TIME = New Global.System.Data.DataColumn("CLEANUP_TIME", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLEANUP_TIME)
            Me.columnPPM = New Global.System.Data.DataColumn("PPM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPM)
            Me.columnCPP = New Global.System.Data.DataColumn("CPP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPP)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnRATE = New Global.System.Data.DataColumn("RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE)
            Me.columnSHIFT = New Global.System.Data.DataColumn("SHIFT", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIFT)
            Me.columnSTART_METER = New Global.System.Data.DataColumn("START_METER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTART_METER)
            Me.columnEND_METER = New Global.System.Data.DataColumn("END_METER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_METER)
            Me.columnWASTE_METER = New Global.System.Data.DataColumn("WASTE_METER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWASTE_METER)
            Me.columnESTIMATED_HOURS = New Global.System.Data.DataColumn("ESTIMATED_HOURS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTIMATED_HOURS)
            Me.columnORIG_ESTIMATED_HOURS = New Global.System.Data.DataColumn("ORIG_ESTIMATED_HOURS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIG_ESTIMATED_HOURS)
            Me.columnBATES_NO1 = New Global.System.Data.DataColumn("BATES_NO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBATES_NO1)
            Me.columnBATES_NO2 = New Global.System.Data.DataColumn("BATES_NO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBATES_NO2)
            Me.columnDEPT001 = New Global.System.Data.DataColumn("DEPT001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT001)
            Me.columnDPT001 = New Global.System.Data.DataColumn("DPT001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT001)
            Me.columnGRP001 = New Global.System.Data.DataColumn("GRP001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP001)
            Me.columnDPT002 = New Global.System.Data.DataColumn("DPT002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDPT002)
            Me.columnGRP002 = New Global.System.Data.DataColumn("GRP002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP002)
            Me.columnCOUNTRY = New Global.System.Data.DataColumn("COUNTRY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY)
            Me.columnCLOSED = New Global.System.Data.DataColumn("CLOSED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOSED)
            Me.columnVAT_RATE = New Global.System.Data.DataColumn("VAT_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT_RATE)
            Me.columnNON_PRODUCTION = New Global.System.Data.DataColumn("NON_PRODUCTION", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNON_PRODUCTION)
            Me.columnVOUCHER = New Global.System.Data.DataColumn("VOUCHER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOUCHER)
            Me.columnSHIPPING_CHARGE = New Global.System.Data.DataColumn("SHIPPING_CHARGE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPPING_CHARGE)
            Me.columnSEND_EMAIL = New Global.System.Data.DataColumn("SEND_EMAIL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_EMAIL)
            Me.columnTRACK_WORKFLOW = New Global.System.Data.DataColumn("TRACK_WORKFLOW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRACK_WORKFLOW)
            Me.columnBOSS = New Global.System.Data.DataColumn("BOSS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOSS)
            Me.columnVENDED = New Global.System.Data.DataColumn("VENDED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDED)
            Me.columnRUSH = New Global.System.Data.DataColumn("RUSH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUSH)
            Me.columnNOTIFY = New Global.System.Data.DataColumn("NOTIFY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTIFY)
            Me.columnOLIVER = New Global.System.Data.DataColumn("OLIVER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOLIVER)
            Me.columnbnQUEUE = New Global.System.Data.DataColumn("bnQUEUE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbnQUEUE)
            Me.columnPRIORITY = New Global.System.Data.DataColumn("PRIORITY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIORITY)
            Me.columnDELIVER = New Global.System.Data.DataColumn("DELIVER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER)
            Me.columnBLN01 = New Global.System.Data.DataColumn("BLN01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLN01)
            Me.columnBLN02 = New Global.System.Data.DataColumn("BLN02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLN02)
            Me.columnBLN03 = New Global.System.Data.DataColumn("BLN03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLN03)
            Me.columnBLN04 = New Global.System.Data.DataColumn("BLN04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLN04)
            Me.columnBLN05 = New Global.System.Data.DataColumn("BLN05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLN05)
            Me.columnROUTED = New Global.System.Data.DataColumn("ROUTED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROUTED)
            Me.columnREVISED = New Global.System.Data.DataColumn("REVISED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVISED)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnAUDIT_DATE = New Global.System.Data.DataColumn("AUDIT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUDIT_DATE)
            Me.columnROUTE_LIMITED = New Global.System.Data.DataColumn("ROUTE_LIMITED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROUTE_LIMITED)
            Me.columnISRESERVATION = New Global.System.Data.DataColumn("ISRESERVATION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRESERVATION)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnJOB_TYPE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnORIG_JOB_NO.MaxLength = 20
            Me.columnJOB_TITLE.MaxLength = 80
            Me.columnDEPARTMENT.MaxLength = 50
            Me.columnREQUESTED_TIME.MaxLength = 8
            Me.columnREQUESTED_BY.MaxLength = 50
            Me.columnORIG_DUE_TIME.MaxLength = 8
            Me.columnDUE_TIME.MaxLength = 8
            Me.columnCUSTOMER.MaxLength = 50
            Me.columnCLIENT.MaxLength = 50
            Me.columnPSJOBNO.MaxLength = 50
            Me.columnMATTER.MaxLength = 50
            Me.columnSHIP_TRACKING_NO.MaxLength = 50
            Me.columnSHIP_VIA.MaxLength = 50
            Me.columnNQUEUE.MaxLength = 30
            Me.columnACCT_EXEC.MaxLength = 50
            Me.columnGRADE.MaxLength = 30
            Me.columnSTATUS.MaxLength = 15
            Me.columnLAST_STEP.MaxLength = 5
            Me.columnOWNER.MaxLength = 50
            Me.columnINSTRUCTIONS.MaxLength = 1024
            Me.columnAPPROVED_BY.MaxLength = 50
            Me.columnCONTACT.MaxLength = 50
            Me.columnPHONE.MaxLength = 20
            Me.columnPHONE_EXT.MaxLength = 5
            Me.columnEMAIL.MaxLength = 80
            Me.columnFILEPATH.MaxLength = 255
            Me.columnCOMMENTS.MaxLength = 512
            Me.columnBATES_NO1.MaxLength = 30
            Me.columnBATES_NO2.MaxLength = 30
            Me.columnDEPT001.MaxLength = 50
            Me.columnDPT001.MaxLength = 50
            Me.columnGRP001.MaxLength = 50
            Me.columnDPT002.MaxLength = 50
            Me.columnGRP002.MaxLength = 50
            Me.columnCOUNTRY.MaxLength = 30
            Me.columnVOUCHER.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKETSRow() As JOB_TICKETSRow
            Return CType(Me.NewRow,JOB_TICKETSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOB_TICKETSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOB_TICKETSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JOB_TICKETSRowChanged(Me, New JOB_TICKETSRowChangeEvent(CType(e.Row,JOB_TICKETSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JOB_TICKETSRowChanging(Me, New JOB_TICKETSRowChangeEvent(CType(e.Row,JOB_TICKETSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JOB_TICKETSRowDeleted(Me, New JOB_TICKETSRowChangeEvent(CType(e.Row,JOB_TICKETSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JOB_TICKETSRowDeleting(Me, New JOB_TICKETSRowChangeEvent(CType(e.Row,JOB_TICKETSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJOB_TICKETSRow(ByVal row As JOB_TICKETSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As JobTicket = New JobTicket()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKETSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
End Namespace
