' Defines and fills the job-ticket table of a typed DataSet, which has one integer key column
' followed by 86 job-ticket columns. InitClass builds every column in a fixed order, makes ID an
' auto-numbered primary key and sets the text length limits and date defaults. InitVars re-reads
' those same columns by name into the typed column fields, which Clone relies on.
' AddJOB_TICKETSRow fills a new row by position, so its argument order must match the order
' InitClass adds the columns. FindByID uses the primary key that InitClass declares, and
' GetEnumerator walks the same Rows collection that AddJOB_TICKETSRow appends to.
Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKETSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates a ticket row from one argument per column except ID, stores it in this table and
        ''' returns it. Every Date, Decimal, Short, Byte, Boolean and Guid argument is a value type,
        ''' so it always reaches the row as a concrete value and never as DBNull. A Date left as
        ''' Nothing, for example, arrives as the earliest DateTime rather than as an empty cell.
        ''' Only String arguments can carry Nothing into the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddJOB_TICKETSRow(ByVal RGUID As System.Guid, ByVal JOB_TYPE As String, ByVal JOB_NO As String, ByVal JOB_SUB_NO As String, ByVal ORIG_JOB_NO As String, ByVal JOB_TITLE As String, ByVal DEPARTMENT As String, ByVal REQUESTED_DATE As Date, ByVal REQUESTED_TIME As String, ByVal REQUESTED_BY As String, ByVal ORIG_DUE_DATE As Date, ByVal ORIG_DUE_TIME As String, ByVal DUE_DATE As Date, ByVal DUE_TIME As String, ByVal NO_SETS As Decimal, ByVal NO_ORIGINALS As Decimal, ByVal QUANTITY As Decimal, ByVal CUSTOMER As String, ByVal CLIENT As String, ByVal PSJOBNO As String, ByVal MATTER As String, ByVal SHIP_TRACKING_NO As String, ByVal SHIP_VIA As String, ByVal SHIP_COST As Decimal, ByVal SHIPPED As Date, ByVal NQUEUE As String, ByVal NQ_METER_CNT As Decimal, ByVal ACCT_EXEC As String, ByVal GRADE As String, ByVal STATUS As String, ByVal LAST_STEP As String, ByVal OWNER As String, ByVal INSTRUCTIONS As String, ByVal APPROVED_BY As String, ByVal CONTACT As String, ByVal PHONE As String, ByVal PHONE_EXT As String, ByVal EMAIL As String, ByVal FILEPATH As String, ByVal COMMENTS As String, ByVal SETUP_TIME As Short, ByVal CLEANUP_TIME As Short, ByVal PPM As Decimal, ByVal CPP As Decimal, ByVal PLU As Decimal, ByVal RATE As Decimal, ByVal SHIFT As Byte, ByVal START_METER As Decimal, ByVal END_METER As Decimal, ByVal WASTE_METER As Decimal, ByVal ESTIMATED_HOURS As Decimal, ByVal ORIG_ESTIMATED_HOURS As Decimal, ByVal BATES_NO1 As String, ByVal BATES_NO2 As String, ByVal DEPT001 As String, ByVal DPT001 As String, ByVal GRP001 As String, ByVal DPT002 As String, ByVal GRP002 As String, ByVal COUNTRY As String, ByVal CLOSED As Date, ByVal VAT_RATE As Decimal, ByVal NON_PRODUCTION As Short, ByVal VOUCHER As String, ByVal SHIPPING_CHARGE As Boolean, ByVal SEND_EMAIL As Boolean, ByVal TRACK_WORKFLOW As Boolean, ByVal BOSS As Boolean, ByVal VENDED As Boolean, ByVal RUSH As Boolean, ByVal NOTIFY As Boolean, ByVal OLIVER As Boolean, ByVal bnQUEUE As Boolean, ByVal PRIORITY As Boolean, ByVal DELIVER As Boolean, ByVal BLN01 As Boolean, ByVal BLN02 As Boolean, ByVal BLN03 As Boolean, ByVal BLN04 As Boolean, ByVal BLN05 As Boolean, ByVal ROUTED As Boolean, ByVal REVISED As Boolean, ByVal VAT As Boolean, ByVal AUDIT_DATE As Date, ByVal ROUTE_LIMITED As Boolean, ByVal ISRESERVATION As Boolean) As JOB_TICKETSRow
            ' NewRow gives a detached row that already has this table's 87 columns and their
            ' defaults, including the next auto-increment ID. The cast works because the typed row
            ' class is what this table creates for its rows.
            Dim rowJOB_TICKETSRow As JOB_TICKETSRow = CType(Me.NewRow,JOB_TICKETSRow)
            ' The array is positional: element 0 lines up with ID, element 1 with RGUID, and so on
            ' to ISRESERVATION at element 86, the order in which InitClass adds the columns.
            ' Nothing in slot 0 means no value is supplied, so the ID that NewRow generated is
            ' kept. If a column is ever inserted or moved in InitClass, this list must move with
            ' it, or values land in the wrong columns or fail their type conversion.
            Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, JOB_TYPE, JOB_NO, JOB_SUB_NO, ORIG_JOB_NO, JOB_TITLE, DEPARTMENT, REQUESTED_DATE, REQUESTED_TIME, REQUESTED_BY, ORIG_DUE_DATE, ORIG_DUE_TIME, DUE_DATE, DUE_TIME, NO_SETS, NO_ORIGINALS, QUANTITY, CUSTOMER, CLIENT, PSJOBNO, MATTER, SHIP_TRACKING_NO, SHIP_VIA, SHIP_COST, SHIPPED, NQUEUE, NQ_METER_CNT, ACCT_EXEC, GRADE, STATUS, LAST_STEP, OWNER, INSTRUCTIONS, APPROVED_BY, CONTACT, PHONE, PHONE_EXT, EMAIL, FILEPATH, COMMENTS, SETUP_TIME, CLEANUP_TIME, PPM, CPP, PLU, RATE, SHIFT, START_METER, END_METER, WASTE_METER, ESTIMATED_HOURS, ORIG_ESTIMATED_HOURS, BATES_NO1, BATES_NO2, DEPT001, DPT001, GRP001, DPT002, GRP002, COUNTRY, CLOSED, VAT_RATE, NON_PRODUCTION, VOUCHER, SHIPPING_CHARGE, SEND_EMAIL, TRACK_WORKFLOW, BOSS, VENDED, RUSH, NOTIFY, OLIVER, bnQUEUE, PRIORITY, DELIVER, BLN01, BLN02, BLN03, BLN04, BLN05, ROUTED, REVISED, VAT, AUDIT_DATE, ROUTE_LIMITED, ISRESERVATION}
            ' Assigning the whole array converts and stores each element in its column. A value
            ' that cannot be converted to the column type fails here. So does a string that breaks
            ' a MaxLength rule from InitClass, such as a 21-character JOB_NO. In either case no
            ' row is added.
            rowJOB_TICKETSRow.ItemArray = columnValuesArray
            ' Adding the row to Rows is the step that checks the unique constraint on ID and
            ' raises the table's row events. After this the row is in the Added state until
            ' changes are accepted.
            Me.Rows.Add(rowJOB_TICKETSRow)
            ' The same row object that is now in Rows is returned, so a caller can read the
            ' generated ID from it, for example -1 for the first row added to an empty table.
            Return rowJOB_TICKETSRow
        End Function
        
        ''' <summary>
        ''' Looks a ticket up by ID through the primary key that InitClass sets with Constraint1.
        ''' Rows.Find needs that key to exist on the table. The method returns Nothing when no row
        ''' has the given ID. For example, after three rows have been added to an empty table,
        ''' FindByID(-2) returns the second of them and FindByID(5) returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As JOB_TICKETSRow
            ' The key is a single column, so the lookup array holds just the one ID value.
            Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKETSRow)
        End Function
        
        ''' <summary>
        ''' Makes the table itself enumerable by handing out the enumerator of its Rows collection.
        ''' Each item comes out typed as Object, so code that loops over the table must cast it to
        ''' JOB_TICKETSRow to reach the typed members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the table's structure, columns and constraints without its rows, and returns the
        ''' copy as this typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy on a new instance obtained from CreateInstance, so
            ' the cast to JOB_TICKETSDataTable holds.
            Dim cln As JOB_TICKETSDataTable = CType(MyBase.Clone,JOB_TICKETSDataTable)
            ' The typed column fields of the new table must be bound to that table's own copied
            ' columns. InitVars does this by looking each column up by name on the clone.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies an empty instance of this typed table whenever the base DataTable needs a new
        ''' table of the same kind, as Clone does. Without it that code would produce a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOB_TICKETSDataTable()
        End Function
        
        ''' <summary>
        ''' Points each typed column field at the column of the same name already present in this
        ''' table. It creates nothing, so it only works once the columns exist, as they do after
        ''' InitClass or after a clone. A name with no matching column returns Nothing, and the
        ''' field for it is left as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name rather than by position, so these assignments do not
            ' depend on column order the way AddJOB_TICKETSRow does.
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
            ' The only column name here that is not all capitals. The lookup uses the exact
            ' spelling, matching the name InitClass gives the column.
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
            ' After this last lookup every typed field refers to a column of this table instance,
            ' which the typed row accessors and AddJOB_TICKETSRow's results rely on.
            Me.columnISRESERVATION = MyBase.Columns("ISRESERVATION")
        End Sub
        
        ''' <summary>
        ''' Builds the schema: it creates the 87 columns one by one, adds each to the table, and
        ''' then applies the key, length limits and date defaults. The order of the Columns.Add
        ''' calls fixes each column's ordinal position. That order is the order AddJOB_TICKETSRow's
        ''' value array must follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with no expression, so it stores values rather than computing
            ' them. MappingType.Element means that when the DataSet is written as XML the column
            ' is a child element, not an attribute.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Each field is assigned before its column is added, so the typed field and the
            ' table's column are the same object from the start. InitVars has to restore this link
            ' after a clone.
            MyBase.Columns.Add(Me.columnID)
            ' RGUID holds a Guid. Because AddJOB_TICKETSRow takes it as a value type, a caller
            ' that passes Nothing stores Guid.Empty rather than DBNull.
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
            ' The date columns REQUESTED_DATE, ORIG_DUE_DATE, DUE_DATE, SHIPPED, CLOSED and
            ' AUDIT_DATE are typed as Date, which includes a time-of-day part. The matching *_TIME
            ' columns are plain strings of at most 8 characters, with no format enforced here.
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
            ' Counts, costs, rates and meter readings use Decimal, so fractional amounts are kept
            ' exactly rather than rounded as binary floating point would round them.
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
            ' SETUP_TIME, CLEANUP_TIME and NON_PRODUCTION are Short columns, so each holds -32768
            ' to 32767. A larger number passed as a Short to AddJOB_TICKETSRow would have to fail
            ' its conversion before the call.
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
            ' SHIFT is a Byte column, so its values are limited to 0 through 255.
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
            ' From here most of the columns are Boolean flags. Since AddJOB_TICKETSRow takes them
            ' as Boolean, a row added through it always has True or False in each of them, never
            ' DBNull.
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
            ' AUDIT_DATE sits between the Boolean flags, so its place in AddJOB_TICKETSRow's
            ' argument list and value array is likewise between VAT and ROUTE_LIMITED.
            Me.columnAUDIT_DATE = New Global.System.Data.DataColumn("AUDIT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUDIT_DATE)
            Me.columnROUTE_LIMITED = New Global.System.Data.DataColumn("ROUTE_LIMITED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROUTE_LIMITED)
            ' ISRESERVATION is the last column added, at ordinal 86, which is the last element of
            ' AddJOB_TICKETSRow's value array.
            Me.columnISRESERVATION = New Global.System.Data.DataColumn("ISRESERVATION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRESERVATION)
            ' The final true makes this unique constraint the table's primary key on ID. That key
            ' is what lets Rows.Find in FindByID work, and it makes Rows.Add reject a second row
            ' with an ID already present.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' The table numbers new rows itself, so AddJOB_TICKETSRow never takes an ID argument.
            Me.columnID.AutoIncrement = true
            ' Seed -1 with step -1 numbers new rows -1, -2, -3 and so on. Rows created here
            ' therefore cannot take any positive ID already loaded into the table and clash with
            ' it on the primary key.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID can never be empty. Together with auto-increment, this means every row has a key
            ' that FindByID can match.
            Me.columnID.AllowDBNull = false
            ' Once a row is in the table its ID cannot be changed through the row. New IDs can
            ' only come from the auto-increment.
            Me.columnID.ReadOnly = true
            ' Repeats the uniqueness that Constraint1 already gives, so ID stays unique even if
            ' the constraint is changed.
            Me.columnID.Unique = true
            ' Each MaxLength below is a character limit that the table enforces when a value is
            ' stored. String columns without a line here keep the default of no limit.
            Me.columnJOB_TYPE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            ' JOB_SUB_NO accepts at most 3 characters. "01" is stored, but "0001" makes
            ' AddJOB_TICKETSRow throw instead of adding the row.
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnORIG_JOB_NO.MaxLength = 20
            Me.columnJOB_TITLE.MaxLength = 80
            Me.columnDEPARTMENT.MaxLength = 50
            ' The default is taken from the field columnREQUESTED_DATE_defaultValue. It fills the
            ' column only for rows that get no explicit value, for example rows made with NewRow
            ' and filled by hand. AddJOB_TICKETSRow always passes a Date, so its rows overwrite
            ' this default.
            Me.columnREQUESTED_DATE.DefaultValue = CType(columnREQUESTED_DATE_defaultValue,Object)
            Me.columnREQUESTED_TIME.MaxLength = 8
            Me.columnREQUESTED_BY.MaxLength = 50
            ' Same rule as REQUESTED_DATE: the default from columnORIG_DUE_DATE_defaultValue
            ' applies only where no explicit Date is stored.
            Me.columnORIG_DUE_DATE.DefaultValue = CType(columnORIG_DUE_DATE_defaultValue,Object)
            Me.columnORIG_DUE_TIME.MaxLength = 8
            ' Same rule again for DUE_DATE, using columnDUE_DATE_defaultValue. SHIPPED, CLOSED and
            ' AUDIT_DATE get no default, so they stay DBNull in a new row until a value is stored.
            Me.columnDUE_DATE.DefaultValue = CType(columnDUE_DATE_defaultValue,Object)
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
            ' INSTRUCTIONS is the longest text column at 1024 characters, followed by COMMENTS at
            ' 512 and FILEPATH at 255.
            Me.columnINSTRUCTIONS.MaxLength = 1024
            Me.columnAPPROVED_BY.MaxLength = 50
            Me.columnCONTACT.MaxLength = 50
            Me.columnPHONE.MaxLength = 20
            Me.columnPHONE_EXT.MaxLength = 5
            Me.columnEMAIL.MaxLength = 80
            ' FILEPATH is capped at 255 characters, so a longer path makes AddJOB_TICKETSRow throw
            ' and no row is added.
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
            ' VOUCHER is the last length limit. No limits are set for the numeric, Date, Boolean
            ' or Guid columns, since MaxLength only restricts text columns.
            Me.columnVOUCHER.MaxLength = 10
        End Sub
        
    End Class
    
End Class
End Namespace
