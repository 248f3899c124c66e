' Defines the column layout of a DataTable nested inside a typed DataSet. InitClass creates one
' DataColumn per field, stores it in that field, and adds it to the table's Columns collection.
' Once every column exists, it sets a primary key on ROUTEGUID, marks JOB_TYPE read-only and sets
' character limits on string columns. The order of the Add calls fixes each column's Ordinal and
' the order of child elements when the table is written to XML. The rule-setting steps come last
' because each one refers to a column that must already belong to this table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits System.Data.DataSet
        
        Partial Public Class JOB_TICKET_MAINDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Builds the schema in two phases: it creates and adds all columns first, then applies
            ''' the key, read-only and length rules. Columns.Add raises DuplicateNameException for a
            ''' name the table already holds, so a second call on the same instance would fail at
            ''' the first column. It must therefore run once per instance, on an empty table.
            ''' DebuggerNonUserCode makes the debugger step through this method instead of stopping
            ''' in it. Until this method runs, the table has no columns, so any row created before
            ''' then would have nowhere to store values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' Each DataColumn call passes four things: the column name, the .NET type the
                ' column stores, Nothing as the expression, and MappingType.Element. The Nothing
                ' expression makes this a stored column rather than a computed one.
                ' MappingType.Element makes WriteXml emit each value as a child element named
                ' after the column, for example a ROUTEGUID element inside each row element. No
                ' DefaultValue is set anywhere in this method, so every column of a row made by
                ' NewRow starts as DBNull.
                Me.columnROUTEGUID = New System.Data.DataColumn("ROUTEGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnROUTEGUID)
                ' JOBGUID, JINFOGUID and JTYPESRGUID are typed as Guid like ROUTEGUID, but the
                ' rules block gives them no null or uniqueness rule. Two rows may therefore share
                ' the same value, and a row may leave any of them DBNull.
                Me.columnJOBGUID = New System.Data.DataColumn("JOBGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOBGUID)
                Me.columnJINFOGUID = New System.Data.DataColumn("JINFOGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJINFOGUID)
                Me.columnJTYPESRGUID = New System.Data.DataColumn("JTYPESRGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJTYPESRGUID)
                ' String columns start with MaxLength −1, which means unlimited. They stay that
                ' way until the rules block at the end assigns a limit. JOB_NO later gets a limit
                ' of 20 characters, and JOB_SUB_NO a limit of 3. So "001" fits in JOB_SUB_NO,
                ' while "0001", at four characters, is rejected.
                Me.columnJOB_NO = New System.Data.DataColumn("JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                ' SITE and PARENT_SITE are two independent text columns, each later limited to ten
                ' characters. The table does not check that a PARENT_SITE value matches any SITE
                ' value in another row.
                Me.columnSITE = New System.Data.DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnPARENT_SITE = New System.Data.DataColumn("PARENT_SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPARENT_SITE)
                ' Unlike the four GUID columns above, PRJGUID is typed as String with a
                ' 255-character limit. Its values are held, compared and sorted as text. Matching
                ' it against a Guid-typed column therefore needs an explicit conversion on one
                ' side.
                Me.columnPRJGUID = New System.Data.DataColumn("PRJGUID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRJGUID)
                Me.columnMSGID = New System.Data.DataColumn("MSGID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMSGID)
                ' INVOICED stores a DateTime. INVOICE_NO is text and INVOICE_AMT is Decimal. Each
                ' column accepts only values that convert to its own type, so assigning text that
                ' is not a date to INVOICED raises an exception instead of storing the text.
                Me.columnINVOICED = New System.Data.DataColumn("INVOICED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINVOICED)
                Me.columnINVOICE_NO = New System.Data.DataColumn("INVOICE_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINVOICE_NO)
                ' Money amounts use Decimal, which keeps base-10 digits exactly. For example, 0.1
                ' plus 0.2 gives exactly 0.3, whereas Double arithmetic gives 0.30000000000000004.
                ' The same applies to VENDED_COST and SHIP_COST further down.
                Me.columnINVOICE_AMT = New System.Data.DataColumn("INVOICE_AMT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINVOICE_AMT)
                ' STATUS and FINAL_STATUS are free text of up to 30 characters each. Nothing in
                ' the schema restricts them to a fixed set of values or links one to the other.
                Me.columnSTATUS = New System.Data.DataColumn("STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnFINAL_STATUS = New System.Data.DataColumn("FINAL_STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFINAL_STATUS)
                Me.columnVENDOR_INVOICE_NO = New System.Data.DataColumn("VENDOR_INVOICE_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVENDOR_INVOICE_NO)
                ' VENDED_TO and VENDED_COST sit apart from the Boolean VENDED column added further
                ' down. The three columns have no rule tying them together, so a row can have a
                ' cost while the flag is False or DBNull.
                Me.columnVENDED_TO = New System.Data.DataColumn("VENDED_TO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVENDED_TO)
                Me.columnVENDED_COST = New System.Data.DataColumn("VENDED_COST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVENDED_COST)
                ' VENDED_READY is text with a 55-character limit, not a Boolean or a DateTime. Any
                ' test on its value has to compare strings.
                Me.columnVENDED_READY = New System.Data.DataColumn("VENDED_READY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVENDED_READY)
                ' The lifecycle timestamps from SCHEDULED through ACCEPTED are separate nullable
                ' DateTime columns. No ordering rule connects them, so the table will accept a
                ' COMPLETED value earlier than STARTED.
                Me.columnSCHEDULED = New System.Data.DataColumn("SCHEDULED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCHEDULED)
                Me.columnSTARTED = New System.Data.DataColumn("STARTED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTARTED)
                Me.columnCOMPLETED = New System.Data.DataColumn("COMPLETED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPLETED)
                ' Each "_BY" text column beside a timestamp is independent of it. Setting
                ' COMPLETED does not fill COMPLETED_BY, and clearing one leaves the other
                ' unchanged. The rules block gives each of these columns a 50-character limit.
                Me.columnCOMPLETED_BY = New System.Data.DataColumn("COMPLETED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPLETED_BY)
                Me.columnCREATED = New System.Data.DataColumn("CREATED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED)
                Me.columnCREATED_BY = New System.Data.DataColumn("CREATED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED_BY)
                Me.columnUPDATED = New System.Data.DataColumn("UPDATED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPDATED)
                Me.columnUPDATED_BY = New System.Data.DataColumn("UPDATED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPDATED_BY)
                ' ACCEPTED here and ACCEPTED_DATE further down are two distinct DateTime columns.
                ' A value written to one does not appear in the other.
                Me.columnACCEPTED = New System.Data.DataColumn("ACCEPTED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCEPTED)
                Me.columnACCEPTED_BY = New System.Data.DataColumn("ACCEPTED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCEPTED_BY)
                Me.columnQA_DATE = New System.Data.DataColumn("QA_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQA_DATE)
                ' QA_PASSED is a text column that the rules block limits to a single character.
                ' Values longer than one character are therefore rejected.
                Me.columnQA_PASSED = New System.Data.DataColumn("QA_PASSED", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQA_PASSED)
                Me.columnQA_BY = New System.Data.DataColumn("QA_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQA_BY)
                ' These Boolean flags have three states: True, False and DBNull. Reading an unset
                ' flag through the untyped row indexer returns DBNull.Value, and CBool rejects
                ' that value with InvalidCastException. No rule links BILLABLE to NOT_BILLABLE, so
                ' both may be True in the same row.
                Me.columnBILLABLE = New System.Data.DataColumn("BILLABLE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBILLABLE)
                Me.columnBILLED = New System.Data.DataColumn("BILLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBILLED)
                Me.columnNOT_BILLABLE = New System.Data.DataColumn("NOT_BILLABLE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNOT_BILLABLE)
                Me.columnROUTED = New System.Data.DataColumn("ROUTED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnROUTED)
                ' JOB_TYPE is the only column the rules block makes read-only. Its value can be
                ' given while a new row is still detached, before it is added to Rows. Once the
                ' row is attached, assigning to this column raises ReadOnlyException.
                Me.columnJOB_TYPE = New System.Data.DataColumn("JOB_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_TYPE)
                ' ORIG_JOB_NO has the same 20-character limit as JOB_NO. Any JOB_NO value can
                ' therefore be copied into it without hitting the length rule.
                Me.columnORIG_JOB_NO = New System.Data.DataColumn("ORIG_JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnORIG_JOB_NO)
                Me.columnJOB_TITLE = New System.Data.DataColumn("JOB_TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_TITLE)
                Me.columnDEPARTMENT = New System.Data.DataColumn("DEPARTMENT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEPARTMENT)
                ' Date and time of day are stored separately. REQUESTED_DATE is a DateTime, while
                ' REQUESTED_TIME is a string limited to eight characters. A value like "14:30:00"
                ' fits exactly, and combining the two into one moment requires parsing the string.
                Me.columnREQUESTED_DATE = New System.Data.DataColumn("REQUESTED_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUESTED_DATE)
                Me.columnREQUESTED_TIME = New System.Data.DataColumn("REQUESTED_TIME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUESTED_TIME)
                Me.columnREQUESTED_BY = New System.Data.DataColumn("REQUESTED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUESTED_BY)
                ' ORIG_DUE_DATE and ORIG_DUE_TIME, then DUE_DATE and DUE_TIME, repeat the same
                ' split: a DateTime date plus an eight-character text time. Updating the due pair
                ' leaves the ORIG_ pair unchanged.
                Me.columnORIG_DUE_DATE = New System.Data.DataColumn("ORIG_DUE_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnORIG_DUE_DATE)
                Me.columnORIG_DUE_TIME = New System.Data.DataColumn("ORIG_DUE_TIME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnORIG_DUE_TIME)
                Me.columnDUE_DATE = New System.Data.DataColumn("DUE_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDUE_DATE)
                Me.columnDUE_TIME = New System.Data.DataColumn("DUE_TIME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDUE_TIME)
                ' NO_SETS, NO_ORIGINALS and QUANTITY are typed as Decimal rather than an integer
                ' type. Fractional values such as 2.5 are therefore accepted, and nothing here
                ' restricts these columns to whole or positive numbers.
                Me.columnNO_SETS = New System.Data.DataColumn("NO_SETS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNO_SETS)
                Me.columnNO_ORIGINALS = New System.Data.DataColumn("NO_ORIGINALS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNO_ORIGINALS)
                Me.columnQUANTITY = New System.Data.DataColumn("QUANTITY", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQUANTITY)
                ' CUSTOMER, CLIENT, PSJOBNO and MATTER are each independent 50-character text
                ' columns. The schema defines no relation between them and no lookup against
                ' another table.
                Me.columnCUSTOMER = New System.Data.DataColumn("CUSTOMER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCUSTOMER)
                Me.columnCLIENT = New System.Data.DataColumn("CLIENT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLIENT)
                Me.columnPSJOBNO = New System.Data.DataColumn("PSJOBNO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPSJOBNO)
                Me.columnMATTER = New System.Data.DataColumn("MATTER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMATTER)
                ' SHIP_TRACKING_NO and SHIP_VIA are two of several shipping columns. SHIPPED_VIA,
                ' added further down, is a separate column from SHIP_VIA, and a value set in one
                ' is not reflected in the other.
                Me.columnSHIP_TRACKING_NO = New System.Data.DataColumn("SHIP_TRACKING_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_TRACKING_NO)
                Me.columnSHIP_VIA = New System.Data.DataColumn("SHIP_VIA", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_VIA)
                Me.columnSHIP_COST = New System.Data.DataColumn("SHIP_COST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_COST)
                Me.columnSHIPPED = New System.Data.DataColumn("SHIPPED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIPPED)
                ' NQUEUE is a 30-character text column, while bnQUEUE further down is a Boolean.
                ' Despite their similar names, they are stored and validated separately.
                Me.columnNQUEUE = New System.Data.DataColumn("NQUEUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNQUEUE)
                Me.columnNQ_METER_CNT = New System.Data.DataColumn("NQ_METER_CNT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNQ_METER_CNT)
                ' GRADE, LAST_STEP and OWNER are free text with limits of 30, 5 and 50 characters.
                ' LAST_STEP's five-character limit is one of the tightest in the table.
                Me.columnACCT_EXEC = New System.Data.DataColumn("ACCT_EXEC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCT_EXEC)
                Me.columnGRADE = New System.Data.DataColumn("GRADE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGRADE)
                Me.columnLAST_STEP = New System.Data.DataColumn("LAST_STEP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLAST_STEP)
                Me.columnOWNER = New System.Data.DataColumn("OWNER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOWNER)
                ' INSTRUCTIONS allows up to 1024 characters, and COMMENTS further down allows 512.
                ' These are the widest limits in the table apart from DISTRIBUTE_TO, which also
                ' allows 1024.
                Me.columnINSTRUCTIONS = New System.Data.DataColumn("INSTRUCTIONS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINSTRUCTIONS)
                Me.columnAPPROVED_BY = New System.Data.DataColumn("APPROVED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAPPROVED_BY)
                Me.columnCONTACT = New System.Data.DataColumn("CONTACT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCONTACT)
                ' PHONE allows 20 characters, and PHONE_EXT only 5. For example, the extension
                ' "12345" fits, but "123456" is rejected.
                Me.columnPHONE = New System.Data.DataColumn("PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHONE)
                Me.columnPHONE_EXT = New System.Data.DataColumn("PHONE_EXT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHONE_EXT)
                Me.columnEMAIL = New System.Data.DataColumn("EMAIL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEMAIL)
                ' FILEPATH is limited to 255 characters, the same as PRJGUID and MSGID. A longer
                ' path is rejected rather than truncated.
                Me.columnFILEPATH = New System.Data.DataColumn("FILEPATH", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFILEPATH)
                Me.columnPERSONNEL = New System.Data.DataColumn("PERSONNEL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPERSONNEL)
                Me.columnRESOURCE = New System.Data.DataColumn("RESOURCE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRESOURCE)
                Me.columnCOMMENTS = New System.Data.DataColumn("COMMENTS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMMENTS)
                ' SETUP_TIME and CLEANUP_TIME are Short columns, so they hold whole numbers from
                ' −32768 to 32767. Assigning 40000 fails with an exception, and a fractional value
                ' must convert to a whole number before it can be stored.
                Me.columnSETUP_TIME = New System.Data.DataColumn("SETUP_TIME", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSETUP_TIME)
                Me.columnCLEANUP_TIME = New System.Data.DataColumn("CLEANUP_TIME", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLEANUP_TIME)
                ' PPM, CPP, PLU and RATE are separate stored Decimals. Since no expression column
                ' is defined, any product or total built from them is computed outside this table.
                Me.columnPPM = New System.Data.DataColumn("PPM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPPM)
                Me.columnCPP = New System.Data.DataColumn("CPP", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPP)
                Me.columnPLU = New System.Data.DataColumn("PLU", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLU)
                Me.columnRATE = New System.Data.DataColumn("RATE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRATE)
                ' SHIFT is a Byte, so it accepts only whole numbers from 0 to 255. Both −1 and 256
                ' are rejected when assigned.
                Me.columnSHIFT = New System.Data.DataColumn("SHIFT", GetType(Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIFT)
                ' START_METER, END_METER and WASTE_METER are three independent stored Decimals.
                ' The table does not relate them, so END_METER may be lower than START_METER, and
                ' no difference between them is kept.
                Me.columnSTART_METER = New System.Data.DataColumn("START_METER", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTART_METER)
                Me.columnEND_METER = New System.Data.DataColumn("END_METER", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEND_METER)
                Me.columnWASTE_METER = New System.Data.DataColumn("WASTE_METER", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWASTE_METER)
                ' ESTIMATED_HOURS and ORIG_ESTIMATED_HOURS keep two separate stored values.
                ' Changing one leaves the other as it was.
                Me.columnESTIMATED_HOURS = New System.Data.DataColumn("ESTIMATED_HOURS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnESTIMATED_HOURS)
                Me.columnORIG_ESTIMATED_HOURS = New System.Data.DataColumn("ORIG_ESTIMATED_HOURS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnORIG_ESTIMATED_HOURS)
                Me.columnBATES_NO1 = New System.Data.DataColumn("BATES_NO1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBATES_NO1)
                Me.columnBATES_NO2 = New System.Data.DataColumn("BATES_NO2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBATES_NO2)
                ' DEPT001 and DPT001 differ by one letter and are distinct columns. Looking up a
                ' column by name must use the exact spelling to reach the intended one.
                Me.columnDEPT001 = New System.Data.DataColumn("DEPT001", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEPT001)
                Me.columnDPT001 = New System.Data.DataColumn("DPT001", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDPT001)
                Me.columnGRP001 = New System.Data.DataColumn("GRP001", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGRP001)
                Me.columnDPT002 = New System.Data.DataColumn("DPT002", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDPT002)
                Me.columnGRP002 = New System.Data.DataColumn("GRP002", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGRP002)
                ' CLOSED is a DateTime, while AUTOCLOSE further down is a Boolean. Setting the
                ' flag does not fill the date.
                Me.columnCOUNTRY = New System.Data.DataColumn("COUNTRY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUNTRY)
                Me.columnCLOSED = New System.Data.DataColumn("CLOSED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCLOSED)
                ' VAT_RATE is a Decimal rate, and VAT further down is a separate Boolean. The
                ' schema does not require the rate to be set when the flag is True.
                Me.columnVAT_RATE = New System.Data.DataColumn("VAT_RATE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT_RATE)
                ' NON_PRODUCTION is typed as Short, not Boolean. It can therefore hold any whole
                ' number from −32768 to 32767, not only two states.
                Me.columnNON_PRODUCTION = New System.Data.DataColumn("NON_PRODUCTION", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNON_PRODUCTION)
                Me.columnVOUCHER = New System.Data.DataColumn("VOUCHER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVOUCHER)
                ' From SHIPPING_CHARGE through VAT, all columns are nullable Booleans with no
                ' default value. Each starts as DBNull in a new row rather than False.
                Me.columnSHIPPING_CHARGE = New System.Data.DataColumn("SHIPPING_CHARGE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIPPING_CHARGE)
                Me.columnSEND_EMAIL = New System.Data.DataColumn("SEND_EMAIL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSEND_EMAIL)
                Me.columnTRACK_WORKFLOW = New System.Data.DataColumn("TRACK_WORKFLOW", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRACK_WORKFLOW)
                Me.columnBOSS = New System.Data.DataColumn("BOSS", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBOSS)
                Me.columnVENDED = New System.Data.DataColumn("VENDED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVENDED)
                Me.columnRUSH = New System.Data.DataColumn("RUSH", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRUSH)
                Me.columnNOTIFY = New System.Data.DataColumn("NOTIFY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNOTIFY)
                Me.columnOLIVER = New System.Data.DataColumn("OLIVER", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOLIVER)
                Me.columnbnQUEUE = New System.Data.DataColumn("bnQUEUE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbnQUEUE)
                Me.columnPRIORITY = New System.Data.DataColumn("PRIORITY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRIORITY)
                Me.columnDELIVER = New System.Data.DataColumn("DELIVER", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER)
                ' BLN01 through BLN05 are five numbered nullable Booleans. BIT01 through BIT10
                ' further down form a second, separate series of ten.
                Me.columnBLN01 = New System.Data.DataColumn("BLN01", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBLN01)
                Me.columnBLN02 = New System.Data.DataColumn("BLN02", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBLN02)
                Me.columnBLN03 = New System.Data.DataColumn("BLN03", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBLN03)
                Me.columnBLN04 = New System.Data.DataColumn("BLN04", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBLN04)
                Me.columnBLN05 = New System.Data.DataColumn("BLN05", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBLN05)
                Me.columnREVISED = New System.Data.DataColumn("REVISED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREVISED)
                Me.columnVAT = New System.Data.DataColumn("VAT", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                ' AUDIT_DATE is a plain nullable DateTime. The table does not set it automatically
                ' when a row changes.
                Me.columnAUDIT_DATE = New System.Data.DataColumn("AUDIT_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAUDIT_DATE)
                ' ROUTE_LIMITED and ISRESERVATION are nullable Booleans, so each has three states:
                ' True, False and DBNull.
                Me.columnROUTE_LIMITED = New System.Data.DataColumn("ROUTE_LIMITED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnROUTE_LIMITED)
                Me.columnISRESERVATION = New System.Data.DataColumn("ISRESERVATION", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISRESERVATION)
                Me.columnACCEPTED_DATE = New System.Data.DataColumn("ACCEPTED_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCEPTED_DATE)
                ' The recipient location columns TIMEKEEPER through MAILCODE carry mixed limits.
                ' ROOM allows 10 characters, FLOOR 30, and the rest 50 each.
                Me.columnTIMEKEEPER = New System.Data.DataColumn("TIMEKEEPER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIMEKEEPER)
                Me.columnDELIVER_TO = New System.Data.DataColumn("DELIVER_TO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_TO)
                Me.columnROOM = New System.Data.DataColumn("ROOM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnROOM)
                Me.columnFLOOR = New System.Data.DataColumn("FLOOR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFLOOR)
                Me.columnLOCATION = New System.Data.DataColumn("LOCATION", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLOCATION)
                Me.columnMAILCODE = New System.Data.DataColumn("MAILCODE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMAILCODE)
                ' NO_BOXES is a Short, so counts above 32767 are rejected. Unlike NO_SETS, it
                ' cannot hold fractions.
                Me.columnNO_BOXES = New System.Data.DataColumn("NO_BOXES", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNO_BOXES)
                Me.columnPO_NUM = New System.Data.DataColumn("PO_NUM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPO_NUM)
                ' Three parallel address sets follow: a plain set, a DELIVER_ set and a SHIP_ set.
                ' Their widths differ. CITY allows 50 characters but DELIVER_CITY and SHIP_CITY
                ' allow 30, so a value copied between sets can fail the length rule. All three
                ' STATE columns allow exactly two characters.
                Me.columnADDRESS = New System.Data.DataColumn("ADDRESS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADDRESS)
                Me.columnADDRESS2 = New System.Data.DataColumn("ADDRESS2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADDRESS2)
                Me.columnCITY = New System.Data.DataColumn("CITY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCITY)
                Me.columnSTATE = New System.Data.DataColumn("STATE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATE)
                Me.columnZIP = New System.Data.DataColumn("ZIP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnZIP)
                Me.columnCONTACT_PHONE = New System.Data.DataColumn("CONTACT_PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCONTACT_PHONE)
                Me.columnCONTACT_PHONE_EXT = New System.Data.DataColumn("CONTACT_PHONE_EXT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCONTACT_PHONE_EXT)
                Me.columnWEEKEND = New System.Data.DataColumn("WEEKEND", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWEEKEND)
                ' The DELIVER_ columns have no rule tying them to the plain address columns. Each
                ' is set, cleared and validated on its own.
                Me.columnDELIVER_COMPANY = New System.Data.DataColumn("DELIVER_COMPANY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_COMPANY)
                Me.columnDELIVER_ADDRESS01 = New System.Data.DataColumn("DELIVER_ADDRESS01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_ADDRESS01)
                Me.columnDELIVER_ADDRESS02 = New System.Data.DataColumn("DELIVER_ADDRESS02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_ADDRESS02)
                Me.columnDELIVER_CITY = New System.Data.DataColumn("DELIVER_CITY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_CITY)
                Me.columnDELIVER_STATE = New System.Data.DataColumn("DELIVER_STATE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_STATE)
                Me.columnDELIVER_ZIP = New System.Data.DataColumn("DELIVER_ZIP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_ZIP)
                Me.columnDELIVER_LOCATION = New System.Data.DataColumn("DELIVER_LOCATION", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_LOCATION)
                Me.columnDELIVER_PHONE = New System.Data.DataColumn("DELIVER_PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVER_PHONE)
                ' The SHIP_ block mirrors the DELIVER_ block column for column and uses the same
                ' limits. For example, SHIP_ZIP and DELIVER_ZIP both allow 10 characters.
                Me.columnSHIP_TO = New System.Data.DataColumn("SHIP_TO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_TO)
                Me.columnSHIP_COMPANY = New System.Data.DataColumn("SHIP_COMPANY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_COMPANY)
                Me.columnSHIP_ADDRESS01 = New System.Data.DataColumn("SHIP_ADDRESS01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_ADDRESS01)
                Me.columnSHIP_ADDRESS02 = New System.Data.DataColumn("SHIP_ADDRESS02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_ADDRESS02)
                Me.columnSHIP_CITY = New System.Data.DataColumn("SHIP_CITY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_CITY)
                Me.columnSHIP_STATE = New System.Data.DataColumn("SHIP_STATE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_STATE)
                Me.columnSHIP_ZIP = New System.Data.DataColumn("SHIP_ZIP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_ZIP)
                Me.columnSHIP_LOCATION = New System.Data.DataColumn("SHIP_LOCATION", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_LOCATION)
                Me.columnSHIP_PHONE = New System.Data.DataColumn("SHIP_PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIP_PHONE)
                ' DOCUMENT_NO is limited to 30 characters and JOB_GROUP to 50. Both are plain text
                ' with no uniqueness rule.
                Me.columnDOCUMENT_NO = New System.Data.DataColumn("DOCUMENT_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOCUMENT_NO)
                Me.columnJOB_GROUP = New System.Data.DataColumn("JOB_GROUP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_GROUP)
                ' TEXT01 through TEXT10 are ten numbered text columns, each limited to 30
                ' characters by the rules block.
                Me.columnTEXT01 = New System.Data.DataColumn("TEXT01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT01)
                Me.columnTEXT02 = New System.Data.DataColumn("TEXT02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT02)
                Me.columnTEXT03 = New System.Data.DataColumn("TEXT03", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT03)
                Me.columnTEXT04 = New System.Data.DataColumn("TEXT04", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT04)
                Me.columnTEXT05 = New System.Data.DataColumn("TEXT05", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT05)
                Me.columnTEXT06 = New System.Data.DataColumn("TEXT06", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT06)
                Me.columnTEXT07 = New System.Data.DataColumn("TEXT07", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT07)
                Me.columnTEXT08 = New System.Data.DataColumn("TEXT08", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT08)
                Me.columnTEXT09 = New System.Data.DataColumn("TEXT09", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT09)
                Me.columnTEXT10 = New System.Data.DataColumn("TEXT10", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTEXT10)
                ' From here on, EML, CAI, PHN and ALT repeat as a group of four for suffixes 01
                ' through 07, giving 28 text columns. The rules block limits each of them to 50
                ' characters.
                Me.columnEML01 = New System.Data.DataColumn("EML01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML01)
                Me.columnCAI01 = New System.Data.DataColumn("CAI01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI01)
                Me.columnPHN01 = New System.Data.DataColumn("PHN01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN01)
                Me.columnALT01 = New System.Data.DataColumn("ALT01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT01)
                Me.columnEML02 = New System.Data.DataColumn("EML02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML02)
                Me.columnCAI02 = New System.Data.DataColumn("CAI02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI02)
                Me.columnPHN02 = New System.Data.DataColumn("PHN02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN02)
                Me.columnALT02 = New System.Data.DataColumn("ALT02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT02)
                Me.columnEML03 = New System.Data.DataColumn("EML03", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML03)
                Me.columnCAI03 = New System.Data.DataColumn("CAI03", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI03)
                Me.columnPHN03 = New System.Data.DataColumn("PHN03", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN03)
                Me.columnALT03 = New System.Data.DataColumn("ALT03", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT03)
                Me.columnEML04 = New System.Data.DataColumn("EML04", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML04)
                Me.columnCAI04 = New System.Data.DataColumn("CAI04", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI04)
                Me.columnPHN04 = New System.Data.DataColumn("PHN04", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN04)
                Me.columnALT04 = New System.Data.DataColumn("ALT04", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT04)
                Me.columnEML05 = New System.Data.DataColumn("EML05", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML05)
                Me.columnCAI05 = New System.Data.DataColumn("CAI05", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI05)
                Me.columnPHN05 = New System.Data.DataColumn("PHN05", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN05)
                Me.columnALT05 = New System.Data.DataColumn("ALT05", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT05)
                Me.columnEML06 = New System.Data.DataColumn("EML06", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML06)
                Me.columnCAI06 = New System.Data.DataColumn("CAI06", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI06)
                Me.columnPHN06 = New System.Data.DataColumn("PHN06", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN06)
                Me.columnALT06 = New System.Data.DataColumn("ALT06", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT06)
                Me.columnEML07 = New System.Data.DataColumn("EML07", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEML07)
                Me.columnCAI07 = New System.Data.DataColumn("CAI07", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAI07)
                Me.columnPHN07 = New System.Data.DataColumn("PHN07", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPHN07)
                Me.columnALT07 = New System.Data.DataColumn("ALT07", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALT07)
                ' AUTHOR, DEL_METHOD_01 and DEL_METHOD_02 are independent 50-character text
                ' columns.
                Me.columnAUTHOR = New System.Data.DataColumn("AUTHOR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAUTHOR)
                Me.columnDEL_METHOD_01 = New System.Data.DataColumn("DEL_METHOD_01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEL_METHOD_01)
                Me.columnDEL_METHOD_02 = New System.Data.DataColumn("DEL_METHOD_02", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEL_METHOD_02)
                ' The recipient phone, fax and room columns, and the matching sender columns,
                ' allow 20 characters each. RECIPIENT and SENDER themselves allow 50.
                Me.columnRECIPIENT = New System.Data.DataColumn("RECIPIENT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRECIPIENT)
                Me.columnRECIPIENT_PHONE = New System.Data.DataColumn("RECIPIENT_PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRECIPIENT_PHONE)
                Me.columnRECIPIENT_FAX = New System.Data.DataColumn("RECIPIENT_FAX", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRECIPIENT_FAX)
                Me.columnRECIPIENT_ROOM = New System.Data.DataColumn("RECIPIENT_ROOM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRECIPIENT_ROOM)
                Me.columnSENDER = New System.Data.DataColumn("SENDER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSENDER)
                Me.columnSENDER_PHONE = New System.Data.DataColumn("SENDER_PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSENDER_PHONE)
                Me.columnSENDER_ALT_PHONE = New System.Data.DataColumn("SENDER_ALT_PHONE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSENDER_ALT_PHONE)
                Me.columnSENDER_ROOM = New System.Data.DataColumn("SENDER_ROOM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSENDER_ROOM)
                Me.columnITEM_FROM = New System.Data.DataColumn("ITEM_FROM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnITEM_FROM)
                ' BILLING_NO is a text column and is separate from the Boolean BILLED and BILLABLE
                ' columns. Setting one does not affect the others.
                Me.columnBILLING_NO = New System.Data.DataColumn("BILLING_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBILLING_NO)
                Me.columnMANIFEST = New System.Data.DataColumn("MANIFEST", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMANIFEST)
                Me.columnSHIPPED_VIA = New System.Data.DataColumn("SHIPPED_VIA", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSHIPPED_VIA)
                Me.columnPACKAGE = New System.Data.DataColumn("PACKAGE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPACKAGE)
                ' DISTRIBUTE_TO allows 1024 characters, the same maximum as INSTRUCTIONS.
                Me.columnDISTRIBUTE_TO = New System.Data.DataColumn("DISTRIBUTE_TO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDISTRIBUTE_TO)
                ' FILING and CALL_WHEN_READY are nullable Booleans that start as DBNull in a new
                ' row.
                Me.columnFILING = New System.Data.DataColumn("FILING", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFILING)
                Me.columnCALL_WHEN_READY = New System.Data.DataColumn("CALL_WHEN_READY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCALL_WHEN_READY)
                ' The text columns from DOWNTIME through ATTENTION each receive a 50-character
                ' limit in the rules block.
                Me.columnDOWNTIME = New System.Data.DataColumn("DOWNTIME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOWNTIME)
                Me.columnTECHINCIAN = New System.Data.DataColumn("TECHINCIAN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTECHINCIAN)
                Me.columnCONFIRMATION = New System.Data.DataColumn("CONFIRMATION", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCONFIRMATION)
                Me.columnTITLE = New System.Data.DataColumn("TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTITLE)
                Me.columnVOLUME = New System.Data.DataColumn("VOLUME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVOLUME)
                Me.columnSPEED = New System.Data.DataColumn("SPEED", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSPEED)
                Me.columnREQUESTOR_NAME = New System.Data.DataColumn("REQUESTOR_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUESTOR_NAME)
                Me.columnBUILDING = New System.Data.DataColumn("BUILDING", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBUILDING)
                Me.columnFROM_FLOOR = New System.Data.DataColumn("FROM_FLOOR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFROM_FLOOR)
                Me.columnCOMPANY = New System.Data.DataColumn("COMPANY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPANY)
                Me.columnATTENTION = New System.Data.DataColumn("ATTENTION", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnATTENTION)
                ' USRDATE01 through USRDATE05 are five numbered nullable DateTime columns with no
                ' rules attached.
                Me.columnUSRDATE01 = New System.Data.DataColumn("USRDATE01", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSRDATE01)
                Me.columnUSRDATE02 = New System.Data.DataColumn("USRDATE02", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSRDATE02)
                Me.columnUSRDATE03 = New System.Data.DataColumn("USRDATE03", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSRDATE03)
                Me.columnUSRDATE04 = New System.Data.DataColumn("USRDATE04", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSRDATE04)
                Me.columnUSRDATE05 = New System.Data.DataColumn("USRDATE05", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSRDATE05)
                ' BIT01 through BIT10 are ten numbered nullable Booleans, separate from BLN01
                ' through BLN05.
                Me.columnBIT01 = New System.Data.DataColumn("BIT01", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT01)
                Me.columnBIT02 = New System.Data.DataColumn("BIT02", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT02)
                Me.columnBIT03 = New System.Data.DataColumn("BIT03", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT03)
                Me.columnBIT04 = New System.Data.DataColumn("BIT04", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT04)
                Me.columnBIT05 = New System.Data.DataColumn("BIT05", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT05)
                Me.columnBIT06 = New System.Data.DataColumn("BIT06", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT06)
                Me.columnBIT07 = New System.Data.DataColumn("BIT07", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT07)
                Me.columnBIT08 = New System.Data.DataColumn("BIT08", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT08)
                Me.columnBIT09 = New System.Data.DataColumn("BIT09", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT09)
                Me.columnBIT10 = New System.Data.DataColumn("BIT10", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBIT10)
                ' DEADLINE and SLA_DATE, further down, are independent DateTime columns. No rule
                ' orders them against DUE_DATE.
                Me.columnDEADLINE = New System.Data.DataColumn("DEADLINE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEADLINE)
                ' DISPLAY_CODE allows 10 characters, DESCRIPTION 80 and TYPE_TITLE 30.
                Me.columnDISPLAY_CODE = New System.Data.DataColumn("DISPLAY_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDISPLAY_CODE)
                Me.columnDESCRIPTION = New System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDESCRIPTION)
                Me.columnTYPE_TITLE = New System.Data.DataColumn("TYPE_TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTYPE_TITLE)
                ' ENABLED, AUTOCLOSE and NO_DOUBLE_DIP are nullable Booleans with no default
                ' value.
                Me.columnENABLED = New System.Data.DataColumn("ENABLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnENABLED)
                Me.columnAUTOCLOSE = New System.Data.DataColumn("AUTOCLOSE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAUTOCLOSE)
                Me.columnNO_DOUBLE_DIP = New System.Data.DataColumn("NO_DOUBLE_DIP", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNO_DOUBLE_DIP)
                Me.columnSLA_DATE = New System.Data.DataColumn("SLA_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSLA_DATE)
                ' QCSCORE and FBSCORE are the last two columns added. By the ordinal rule at the
                ' first Add, FBSCORE gets ordinal (518 − 24) / 2 = 247, making 248 columns in all.
                Me.columnQCSCORE = New System.Data.DataColumn("QCSCORE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQCSCORE)
                Me.columnFBSCORE = New System.Data.DataColumn("FBSCORE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFBSCORE)
                ' This constraint can be added only after ROUTEGUID belongs to this table; placed
                ' before that column's Add, it would fail. Passing True makes it the primary key,
                ' so the table's PrimaryKey becomes the ROUTEGUID column. Rows.Find can then
                ' locate a row by its Guid, and DataSet.Merge matches incoming rows to existing
                ' ones by that key. While constraints are enforced, a duplicate ROUTEGUID raises
                ' ConstraintException. The name "Constraint1" must be unique within this table's
                ' Constraints collection.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnROUTEGUID}, true))
                ' A row from NewRow starts with ROUTEGUID as DBNull. Adding it without assigning a
                ' Guid therefore raises NoNullAllowedException. Every other column keeps the
                ' default AllowDBNull of True.
                Me.columnROUTEGUID.AllowDBNull = false
                ' Because the constraint above already covers ROUTEGUID, this setting finds it in
                ' place and does not add a second one.
                Me.columnROUTEGUID.Unique = true
                ' From here down, each MaxLength is set on a String column and counts characters
                ' (String.Length). When constraints are enforced, a longer value is rejected with
                ' an ArgumentException rather than truncated. The limits also appear as maxLength
                ' facets in the XML schema the DataSet writes.
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnSITE.MaxLength = 10
                Me.columnPARENT_SITE.MaxLength = 10
                Me.columnPRJGUID.MaxLength = 255
                Me.columnMSGID.MaxLength = 255
                Me.columnINVOICE_NO.MaxLength = 55
                Me.columnSTATUS.MaxLength = 30
                Me.columnFINAL_STATUS.MaxLength = 30
                Me.columnVENDOR_INVOICE_NO.MaxLength = 55
                Me.columnVENDED_TO.MaxLength = 30
                Me.columnVENDED_READY.MaxLength = 55
                Me.columnCOMPLETED_BY.MaxLength = 50
                Me.columnCREATED_BY.MaxLength = 50
                Me.columnUPDATED_BY.MaxLength = 50
                Me.columnACCEPTED_BY.MaxLength = 50
                ' QA_PASSED accepts at most one character. "Y" fits, while "Yes" is rejected.
                Me.columnQA_PASSED.MaxLength = 1
                Me.columnQA_BY.MaxLength = 50
                ' Making JOB_TYPE read-only only blocks assignment on rows already in the table. A
                ' value can still be set on a new row before Rows.Add.
                Me.columnJOB_TYPE.ReadOnly = true
                Me.columnJOB_TYPE.MaxLength = 10
                Me.columnORIG_JOB_NO.MaxLength = 20
                Me.columnJOB_TITLE.MaxLength = 80
                Me.columnDEPARTMENT.MaxLength = 50
                ' All three time-of-day columns get the same limit of eight characters. A value in
                ' "hh:mm:ss" form fits exactly, while one with fractional seconds does not.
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
                Me.columnLAST_STEP.MaxLength = 5
                Me.columnOWNER.MaxLength = 50
                ' INSTRUCTIONS is limited to 1024 characters and COMMENTS, set a few lines below,
                ' to 512.
                Me.columnINSTRUCTIONS.MaxLength = 1024
                Me.columnAPPROVED_BY.MaxLength = 50
                Me.columnCONTACT.MaxLength = 50
                Me.columnPHONE.MaxLength = 20
                Me.columnPHONE_EXT.MaxLength = 5
                Me.columnEMAIL.MaxLength = 80
                Me.columnFILEPATH.MaxLength = 255
                Me.columnPERSONNEL.MaxLength = 50
                Me.columnRESOURCE.MaxLength = 50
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
                Me.columnTIMEKEEPER.MaxLength = 50
                Me.columnDELIVER_TO.MaxLength = 50
                Me.columnROOM.MaxLength = 10
                Me.columnFLOOR.MaxLength = 30
                Me.columnLOCATION.MaxLength = 50
                Me.columnMAILCODE.MaxLength = 50
                Me.columnPO_NUM.MaxLength = 50
                Me.columnADDRESS.MaxLength = 50
                Me.columnADDRESS2.MaxLength = 50
                Me.columnCITY.MaxLength = 50
                ' STATE, DELIVER_STATE and SHIP_STATE all allow exactly two characters, so "NY"
                ' fits and "N.Y." is rejected.
                Me.columnSTATE.MaxLength = 2
                Me.columnZIP.MaxLength = 10
                Me.columnCONTACT_PHONE.MaxLength = 20
                Me.columnCONTACT_PHONE_EXT.MaxLength = 5
                Me.columnWEEKEND.MaxLength = 30
                Me.columnDELIVER_COMPANY.MaxLength = 30
                Me.columnDELIVER_ADDRESS01.MaxLength = 50
                Me.columnDELIVER_ADDRESS02.MaxLength = 50
                ' DELIVER_CITY gets 30 characters, while CITY above got 50. A 40-character city
                ' name fits CITY but is rejected here.
                Me.columnDELIVER_CITY.MaxLength = 30
                Me.columnDELIVER_STATE.MaxLength = 2
                Me.columnDELIVER_ZIP.MaxLength = 10
                Me.columnDELIVER_LOCATION.MaxLength = 30
                Me.columnDELIVER_PHONE.MaxLength = 20
                Me.columnSHIP_TO.MaxLength = 30
                Me.columnSHIP_COMPANY.MaxLength = 30
                Me.columnSHIP_ADDRESS01.MaxLength = 50
                Me.columnSHIP_ADDRESS02.MaxLength = 50
                Me.columnSHIP_CITY.MaxLength = 30
                Me.columnSHIP_STATE.MaxLength = 2
                Me.columnSHIP_ZIP.MaxLength = 10
                Me.columnSHIP_LOCATION.MaxLength = 30
                Me.columnSHIP_PHONE.MaxLength = 20
                Me.columnDOCUMENT_NO.MaxLength = 30
                Me.columnJOB_GROUP.MaxLength = 50
                ' TEXT01 through TEXT10 share a uniform 30-character limit.
                Me.columnTEXT01.MaxLength = 30
                Me.columnTEXT02.MaxLength = 30
                Me.columnTEXT03.MaxLength = 30
                Me.columnTEXT04.MaxLength = 30
                Me.columnTEXT05.MaxLength = 30
                Me.columnTEXT06.MaxLength = 30
                Me.columnTEXT07.MaxLength = 30
                Me.columnTEXT08.MaxLength = 30
                Me.columnTEXT09.MaxLength = 30
                Me.columnTEXT10.MaxLength = 30
                ' The 28 EML, CAI, PHN and ALT columns all receive 50 characters. The group
                ' pattern can be extended only by adding a column, a field and its limit together.
                Me.columnEML01.MaxLength = 50
                Me.columnCAI01.MaxLength = 50
                Me.columnPHN01.MaxLength = 50
                Me.columnALT01.MaxLength = 50
                Me.columnEML02.MaxLength = 50
                Me.columnCAI02.MaxLength = 50
                Me.columnPHN02.MaxLength = 50
                Me.columnALT02.MaxLength = 50
                Me.columnEML03.MaxLength = 50
                Me.columnCAI03.MaxLength = 50
                Me.columnPHN03.MaxLength = 50
                Me.columnALT03.MaxLength = 50
                Me.columnEML04.MaxLength = 50
                Me.columnCAI04.MaxLength = 50
                Me.columnPHN04.MaxLength = 50
                Me.columnALT04.MaxLength = 50
                Me.columnEML05.MaxLength = 50
                Me.columnCAI05.MaxLength = 50
                Me.columnPHN05.MaxLength = 50
                Me.columnALT05.MaxLength = 50
                Me.columnEML06.MaxLength = 50
                Me.columnCAI06.MaxLength = 50
                Me.columnPHN06.MaxLength = 50
                Me.columnALT06.MaxLength = 50
                Me.columnEML07.MaxLength = 50
                Me.columnCAI07.MaxLength = 50
                Me.columnPHN07.MaxLength = 50
                Me.columnALT07.MaxLength = 50
                Me.columnAUTHOR.MaxLength = 50
                Me.columnDEL_METHOD_01.MaxLength = 50
                Me.columnDEL_METHOD_02.MaxLength = 50
                Me.columnRECIPIENT.MaxLength = 50
                ' The recipient and sender phone, fax and room columns get 20 characters each,
                ' matching PHONE and DELIVER_PHONE.
                Me.columnRECIPIENT_PHONE.MaxLength = 20
                Me.columnRECIPIENT_FAX.MaxLength = 20
                Me.columnRECIPIENT_ROOM.MaxLength = 20
                Me.columnSENDER.MaxLength = 50
                Me.columnSENDER_PHONE.MaxLength = 20
                Me.columnSENDER_ALT_PHONE.MaxLength = 20
                Me.columnSENDER_ROOM.MaxLength = 20
                Me.columnITEM_FROM.MaxLength = 50
                Me.columnBILLING_NO.MaxLength = 50
                Me.columnMANIFEST.MaxLength = 50
                Me.columnSHIPPED_VIA.MaxLength = 50
                Me.columnPACKAGE.MaxLength = 50
                ' DISTRIBUTE_TO matches INSTRUCTIONS at 1024 characters, the widest limit set in
                ' this method.
                Me.columnDISTRIBUTE_TO.MaxLength = 1024
                Me.columnDOWNTIME.MaxLength = 50
                Me.columnTECHINCIAN.MaxLength = 50
                Me.columnCONFIRMATION.MaxLength = 50
                Me.columnTITLE.MaxLength = 50
                Me.columnVOLUME.MaxLength = 50
                Me.columnSPEED.MaxLength = 50
                Me.columnREQUESTOR_NAME.MaxLength = 50
                Me.columnBUILDING.MaxLength = 50
                Me.columnFROM_FLOOR.MaxLength = 50
                Me.columnCOMPANY.MaxLength = 50
                Me.columnATTENTION.MaxLength = 50
                ' DISPLAY_CODE is limited to 10 characters, the same width as VOUCHER, ROOM, SITE
                ' and JOB_TYPE.
                Me.columnDISPLAY_CODE.MaxLength = 10
                Me.columnDESCRIPTION.MaxLength = 80
                ' TYPE_TITLE's 30-character limit is the last rule set. Columns given no limit in
                ' this block are all non-string types, which MaxLength does not apply to.
                Me.columnTYPE_TITLE.MaxLength = 30
            End Sub
            
        End Class
        
    End Class
    
End Namespace
