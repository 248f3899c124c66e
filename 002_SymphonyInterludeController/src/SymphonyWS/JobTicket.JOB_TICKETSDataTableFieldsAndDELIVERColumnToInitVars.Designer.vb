Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKETSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnJOB_TYPE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnORIG_JOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_TITLE As Global.System.Data.DataColumn
        
        Private columnDEPARTMENT As Global.System.Data.DataColumn
        
        Private columnREQUESTED_DATE As Global.System.Data.DataColumn
        
        Private columnREQUESTED_TIME As Global.System.Data.DataColumn
        
        Private columnREQUESTED_BY As Global.System.Data.DataColumn
        
        Private columnORIG_DUE_DATE As Global.System.Data.DataColumn
        
        Private columnORIG_DUE_TIME As Global.System.Data.DataColumn
        
        Private columnDUE_DATE As Global.System.Data.DataColumn
        
        Private columnDUE_TIME As Global.System.Data.DataColumn
        
        Private columnNO_SETS As Global.System.Data.DataColumn
        
        Private columnNO_ORIGINALS As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnCUSTOMER As Global.System.Data.DataColumn
        
        Private columnCLIENT As Global.System.Data.DataColumn
        
        Private columnPSJOBNO As Global.System.Data.DataColumn
        
        Private columnMATTER As Global.System.Data.DataColumn
        
        Private columnSHIP_TRACKING_NO As Global.System.Data.DataColumn
        
        Private columnSHIP_VIA As Global.System.Data.DataColumn
        
        Private columnSHIP_COST As Global.System.Data.DataColumn
        
        Private columnSHIPPED As Global.System.Data.DataColumn
        
        Private columnNQUEUE As Global.System.Data.DataColumn
        
        Private columnNQ_METER_CNT As Global.System.Data.DataColumn
        
        Private columnACCT_EXEC As Global.System.Data.DataColumn
        
        Private columnGRADE As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnLAST_STEP As Global.System.Data.DataColumn
        
        Private columnOWNER As Global.System.Data.DataColumn
        
        Private columnINSTRUCTIONS As Global.System.Data.DataColumn
        
        Private columnAPPROVED_BY As Global.System.Data.DataColumn
        
        Private columnCONTACT As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnPHONE_EXT As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnFILEPATH As Global.System.Data.DataColumn
        
        Private columnCOMMENTS As Global.System.Data.DataColumn
        
        Private columnSETUP_TIME As Global.System.Data.DataColumn
        
        Private columnCLEANUP_TIME As Global.System.Data.DataColumn
        
        Private columnPPM As Global.System.Data.DataColumn
        
        Private columnCPP As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        Private columnSHIFT As Global.System.Data.DataColumn
        
        Private columnSTART_METER As Global.System.Data.DataColumn
        
        Private columnEND_METER As Global.System.Data.DataColumn
        
        Private columnWASTE_METER As Global.System.Data.DataColumn
        
        Private columnESTIMATED_HOURS As Global.System.Data.DataColumn
        
        Private columnORIG_ESTIMATED_HOURS As Global.System.Data.DataColumn
        
        Private columnBATES_NO1 As Global.System.Data.DataColumn
        
        Private columnBATES_NO2 As Global.System.Data.DataColumn
        
        Private columnDEPT001 As Global.System.Data.DataColumn
        
        Private columnDPT001 As Global.System.Data.DataColumn
        
        Private columnGRP001 As Global.System.Data.DataColumn
        
        Private columnDPT002 As Global.System.Data.DataColumn
        
        Private columnGRP002 As Global.System.Data.DataColumn
        
        Private columnCOUNTRY As Global.System.Data.DataColumn
        
        Private columnCLOSED As Global.System.Data.DataColumn
        
        Private columnVAT_RATE As Global.System.Data.DataColumn
        
        Private columnNON_PRODUCTION As Global.System.Data.DataColumn
        
        Private columnVOUCHER As Global.System.Data.DataColumn
        
        Private columnSHIPPING_CHARGE As Global.System.Data.DataColumn
        
        Private columnSEND_EMAIL As Global.System.Data.DataColumn
        
        Private columnTRACK_WORKFLOW As Global.System.Data.DataColumn
        
        Private columnBOSS As Global.System.Data.DataColumn
        
        Private columnVENDED As Global.System.Data.DataColumn
        
        Private columnRUSH As Global.System.Data.DataColumn
        
        Private columnNOTIFY As Global.System.Data.DataColumn
        
        Private columnOLIVER As Global.System.Data.DataColumn
        
        Private columnbnQUEUE As Global.System.Data.DataColumn
        
        Private columnPRIORITY As Global.System.Data.DataColumn
        
        Private columnDELIVER As Global.System.Data.DataColumn
        
        Private columnBLN01 As Global.System.Data.DataColumn
        
        Private columnBLN02 As Global.System.Data.DataColumn
        
        Private columnBLN03 As Global.System.Data.DataColumn
        
        Private columnBLN04 As Global.System.Data.DataColumn
        
        Private columnBLN05 As Global.System.Data.DataColumn
        
        Private columnROUTED As Global.System.Data.DataColumn
        
        Private columnREVISED As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnAUDIT_DATE As Global.System.Data.DataColumn
        
        Private columnROUTE_LIMITED As Global.System.Data.DataColumn
        
        Private columnISRESERVATION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELIVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELIVER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BLN05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLN05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REVISEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREVISED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AUDIT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUDIT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTE_LIMITEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTE_LIMITED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISRESERVATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRESERVATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKETSRow
            Get
                Return CType(Me.Rows(index),JOB_TICKETSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowChanging As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowChanged As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowDeleting As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowDeleted As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOB_TICKETSRow(ByVal row As JOB_TICKETSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJOB_TICKETSRow( _
                    ByVal RGUID As System.Guid,  _
                    ByVal JOB_TYPE As String,  _
                    ByVal JOB_NO As String,  _
                    ByVal JOB_SUB_NO As String,  _
                    ByVal ORIG_JOB_NO As String,  _
                    ByVal JOB_TITLE As String,  _
                    ByVal DEPARTMENT As String,  _
                    ByVal REQUESTED_DATE As Date,  _
                    ByVal REQUESTED_TIME As String,  _
                    ByVal REQUESTED_BY As String,  _
                    ByVal ORIG_DUE_DATE As Date,  _
                    ByVal ORIG_DUE_TIME As String,  _
                    ByVal DUE_DATE As Date,  _
                    ByVal DUE_TIME As String,  _
                    ByVal NO_SETS As Decimal,  _
                    ByVal NO_ORIGINALS As Decimal,  _
                    ByVal QUANTITY As Decimal,  _
                    ByVal CUSTOMER As String,  _
                    ByVal CLIENT As String,  _
                    ByVal PSJOBNO As String,  _
                    ByVal MATTER As String,  _
                    ByVal SHIP_TRACKING_NO As String,  _
                    ByVal SHIP_VIA As String,  _
                    ByVal SHIP_COST As Decimal,  _
                    ByVal SHIPPED As Date,  _
                    ByVal NQUEUE As String,  _
                    ByVal NQ_METER_CNT As Decimal,  _
                    ByVal ACCT_EXEC As String,  _
                    ByVal GRADE As String,  _
                    ByVal STATUS As String,  _
                    ByVal LAST_STEP As String,  _
                    ByVal OWNER As String,  _
                    ByVal INSTRUCTIONS As String,  _
                    ByVal APPROVED_BY As String,  _
                    ByVal CONTACT As String,  _
                    ByVal PHONE As String,  _
                    ByVal PHONE_EXT As String,  _
                    ByVal EMAIL As String,  _
                    ByVal FILEPATH As String,  _
                    ByVal COMMENTS As String,  _
                    ByVal SETUP_TIME As Short,  _
                    ByVal CLEANUP_TIME As Short,  _
                    ByVal PPM As Decimal,  _
                    ByVal CPP As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal RATE As Decimal,  _
                    ByVal SHIFT As Byte,  _
                    ByVal START_METER As Decimal,  _
                    ByVal END_METER As Decimal,  _
                    ByVal WASTE_METER As Decimal,  _
                    ByVal ESTIMATED_HOURS As Decimal,  _
                    ByVal ORIG_ESTIMATED_HOURS As Decimal,  _
                    ByVal BATES_NO1 As String,  _
                    ByVal BATES_NO2 As String,  _
                    ByVal DEPT001 As String,  _
                    ByVal DPT001 As String,  _
                    ByVal GRP001 As String,  _
                    ByVal DPT002 As String,  _
                    ByVal GRP002 As String,  _
                    ByVal COUNTRY As String,  _
                    ByVal CLOSED As Date,  _
                    ByVal VAT_RATE As Decimal,  _
                    ByVal NON_PRODUCTION As Short,  _
                    ByVal VOUCHER As String,  _
                    ByVal SHIPPING_CHARGE As Boolean,  _
                    ByVal SEND_EMAIL As Boolean,  _
                    ByVal TRACK_WORKFLOW As Boolean,  _
                    ByVal BOSS As Boolean,  _
                    ByVal VENDED As Boolean,  _
                    ByVal RUSH As Boolean,  _
                    ByVal NOTIFY As Boolean,  _
                    ByVal OLIVER As Boolean,  _
                    ByVal bnQUEUE As Boolean,  _
                    ByVal PRIORITY As Boolean,  _
                    ByVal DELIVER As Boolean,  _
                    ByVal BLN01 As Boolean,  _
                    ByVal BLN02 As Boolean,  _
                    ByVal BLN03 As Boolean,  _
                    ByVal BLN04 As Boolean,  _
                    ByVal BLN05 As Boolean,  _
                    ByVal ROUTED As Boolean,  _
                    ByVal REVISED As Boolean,  _
                    ByVal VAT As Boolean,  _
                    ByVal AUDIT_DATE As Date,  _
                    ByVal ROUTE_LIMITED As Boolean,  _
                    ByVal ISRESERVATION As Boolean) As JOB_TICKETSRow
            Dim rowJOB_TICKETSRow As JOB_TICKETSRow = CType(Me.NewRow,JOB_TICKETSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, JOB_TYPE, JOB_NO, JOB_SUB_NO, ORIG_JOB_NO, JOB_TITLE, DEPARTMENT, REQUESTED_DATE, REQUESTED_TIME, REQUESTED_BY, ORIG_DUE_DATE, ORIG_DUE_TIME, DUE_DATE, DUE_TIME, NO_SETS, NO_ORIGINALS, QUANTITY, CUSTOMER, CLIENT, PSJOBNO, MATTER, SHIP_TRACKING_NO, SHIP_VIA, SHIP_COST, SHIPPED, NQUEUE, NQ_METER_CNT, ACCT_EXEC, GRADE, STATUS, LAST_STEP, OWNER, INSTRUCTIONS, APPROVED_BY, CONTACT, PHONE, PHONE_EXT, EMAIL, FILEPATH, COMMENTS, SETUP_TIME, CLEANUP_TIME, PPM, CPP, PLU, RATE, SHIFT, START_METER, END_METER, WASTE_METER, ESTIMATED_HOURS, ORIG_ESTIMATED_HOURS, BATES_NO1, BATES_NO2, DEPT001, DPT001, GRP001, DPT002, GRP002, COUNTRY, CLOSED, VAT_RATE, NON_PRODUCTION, VOUCHER, SHIPPING_CHARGE, SEND_EMAIL, TRACK_WORKFLOW, BOSS, VENDED, RUSH, NOTIFY, OLIVER, bnQUEUE, PRIORITY, DELIVER, BLN01, BLN02, BLN03, BLN04, BLN05, ROUTED, REVISED, VAT, AUDIT_DATE, ROUTE_LIMITED, ISRESERVATION}
            rowJOB_TICKETSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOB_TICKETSRow)
            Return rowJOB_TICKETSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As JOB_TICKETSRow
            Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKETSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOB_TICKETSDataTable = CType(MyBase.Clone,JOB_TICKETSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOB_TICKETSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnJOB_TYPE = MyBase.Columns("JOB_TYPE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnORIG_JOB_NO = MyBase.Columns("ORIG_JOB_NO")
            Me.columnJOB_TITLE = MyBase.Columns("JOB_TITLE")
            Me.columnDEPARTMENT = MyBase.Columns("DEPARTMENT")
            Me.columnREQUESTED_DATE = MyBase.Columns("REQUESTED_DATE")
            Me.columnREQUESTED_TIME = MyBase.Columns("REQUESTED_TIME")
            Me.columnREQUESTED_BY = MyBase.Columns("REQUESTED_BY")
            Me.columnORIG_DUE_DATE = MyBase.Columns("ORIG_DUE_DATE")
            Me.columnORIG_DUE_TIME = MyBase.Columns("ORIG_DUE_TIME")
            Me.columnDUE_DATE = MyBase.Columns("DUE_DATE")
            Me.columnDUE_TIME = MyBase.Columns("DUE_TIME")
            Me.columnNO_SETS = MyBase.Columns("NO_SETS")
            Me.columnNO_ORIGINALS = MyBase.Columns("NO_ORIGINALS")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnCUSTOMER = MyBase.Columns("CUSTOMER")
            Me.columnCLIENT = MyBase.Columns("CLIENT")
            Me.columnPSJOBNO = MyBase.Columns("PSJOBNO")
            Me.columnMATTER = MyBase.Columns("MATTER")
            Me.columnSHIP_TRACKING_NO = MyBase.Columns("SHIP_TRACKING_NO")
            Me.columnSHIP_VIA = MyBase.Columns("SHIP_VIA")
            Me.columnSHIP_COST = MyBase.Columns("SHIP_COST")
            Me.columnSHIPPED = MyBase.Columns("SHIPPED")
            Me.columnNQUEUE = MyBase.Columns("NQUEUE")
            Me.columnNQ_METER_CNT = MyBase.Columns("NQ_METER_CNT")
            Me.columnACCT_EXEC = MyBase.Columns("ACCT_EXEC")
            Me.columnGRADE = MyBase.Columns("GRADE")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnLAST_STEP = MyBase.Columns("LAST_STEP")
            Me.columnOWNER = MyBase.Columns("OWNER")
            Me.columnINSTRUCTIONS = MyBase.Columns("INSTRUCTIONS")
            Me.columnAPPROVED_BY = MyBase.Columns("APPROVED_BY")
            Me.columnCONTACT = MyBase.Columns("CONTACT")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me.columnPHONE_EXT = MyBase.Columns("PHONE_EXT")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnFILEPATH = MyBase.Columns("FILEPATH")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnSETUP_TIME = MyBase.Columns("SETUP_TIME")
            Me.columnCLEANUP_TIME = MyBase.Columns("CLEANUP_TIME")
            Me.columnPPM = MyBase.Columns("PPM")
            Me.columnCPP = MyBase.Columns("CPP")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnRATE = MyBase.Columns("RATE")
            Me.columnSHIFT = MyBase.Columns("SHIFT")
            Me.columnSTART_METER = MyBase.Columns("START_METER")
            Me.columnEND_METER = MyBase.Columns("END_METER")
            Me.columnWASTE_METER = MyBase.Columns("WASTE_METER")
            Me.columnESTIMATED_HOURS = MyBase.Columns("ESTIMATED_HOURS")
            Me.columnORIG_ESTIMATED_HOURS = MyBase.Columns("ORIG_ESTIMATED_HOURS")
            Me.columnBATES_NO1 = MyBase.Columns("BATES_NO1")
            Me.columnBATES_NO2 = MyBase.Columns("BATES_NO2")
            Me.columnDEPT001 = MyBase.Columns("DEPT001")
            Me.columnDPT001 = MyBase.Columns("DPT001")
            Me.columnGRP001 = MyBase.Columns("GRP001")
            Me.columnDPT002 = MyBase.Columns("DPT002")
            Me.columnGRP002 = MyBase.Columns("GRP002")
            Me.columnCOUNTRY = MyBase.Columns("COUNTRY")
            Me.columnCLOSED = MyBase.Columns("CLOSED")
            Me.columnVAT_RATE = MyBase.Columns("VAT_RATE")
            Me.columnNON_PRODUCTION = MyBase.Columns("NON_PRODUCTION")
            Me.columnVOUCHER = MyBase.Columns("VOUCHER")
            Me.columnSHIPPING_CHARGE = MyBase.Columns("SHIPPING_CHARGE")
            Me.columnSEND_EMAIL = MyBase.Columns("SEND_EMAIL")
            Me.columnTRACK_WORKFLOW = MyBase.Columns("TRACK_WORKFLOW")
            Me.columnBOSS = MyBase.Columns("BOSS")
            Me.columnVENDED = MyBase.Columns("VENDED")
            Me.columnRUSH = MyBase.Columns("RUSH")
            Me.columnNOTIFY = MyBase.Columns("NOTIFY")
            Me.columnOLIVER = MyBase.Columns("OLIVER")
            Me.columnbnQUEUE = MyBase.Columns("bnQUEUE")
            Me.columnPRIORITY = MyBase.Columns("PRIORITY")
            Me.columnDELIVER = MyBase.Columns("DELIVER")
            Me.columnBLN01 = MyBase.Columns("BLN01")
            Me.columnBLN02 = MyBase.Columns("BLN02")
            Me.columnBLN03 = MyBase.Columns("BLN03")
            Me.columnBLN04 = MyBase.Columns("BLN04")
            Me.columnBLN05 = MyBase.Columns("BLN05")
            Me.columnROUTED = MyBase.Columns("ROUTED")
            Me.columnREVISED = MyBase.Columns("REVISED")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnAUDIT_DATE = MyBase.Columns("AUDIT_DATE")
            Me.columnROUTE_LIMITED = MyBase.Columns("ROUTE_LIMITED")
            Me.columnISRESERVATION = MyBase.Columns("ISRESERVATION")
        End Sub
        
    End Class
    
End Class
End Namespace
