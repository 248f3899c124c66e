' Defines part of a typed ADO.NET table for job-ticket rows: one cached DataColumn field per
' column, a method that builds and appends a full row from positional arguments, a lookup by the
' integer ID key, row enumeration and cloning support. The fields are the state the members share.
' InitVars fills them by looking up each column by name, and Clone reruns InitVars on the copy so
' its fields point at the copy's own columns rather than staying unset. AddJOB_TICKET_JTINFORow
' depends on the order of its value array matching the ordinal order of the table's columns,
' because ItemArray assigns values by position, not by name. FindByID depends on the table having
' a primary key made of a single column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits DataSet
        
        Partial Public Class JOB_TICKET_JTINFODataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached column handles, declared in the same order as the values in
            ''' AddJOB_TICKET_JTINFORow's array, so this list doubles as a map of array positions.
            ''' They are assigned only in InitVars; until it runs, or when the table has no column
            ''' with the looked-up name, a field stays Nothing. ID is the one column with no
            ''' parameter in AddJOB_TICKET_JTINFORow and the key FindByID searches on.
            ''' </summary>
            Private columnID As DataColumn
            
            ''' <summary>
            ''' Position 1 in the value array; its parameter is a System.Guid, so each added row
            ''' always gets a Guid value here rather than DBNull.
            ''' </summary>
            Private columnRGUID As DataColumn
            
            Private columnSITE As DataColumn
            
            Private columnJOB_NO As DataColumn
            
            Private columnJOB_SUB_NO As DataColumn
            
            Private columnTIMEKEEPER As DataColumn
            
            Private columnDELIVER_TO As DataColumn
            
            Private columnROOM As DataColumn
            
            Private columnFLOOR As DataColumn
            
            Private columnLOCATION As DataColumn
            
            Private columnMAILCODE As DataColumn
            
            ''' <summary>
            ''' Position 11 in the value array and the only column fed from a Short parameter.
            ''' Passing Nothing for it gives 0, not DBNull, because a value type cannot hold
            ''' Nothing.
            ''' </summary>
            Private columnNO_BOXES As DataColumn
            
            Private columnPO_NUM As DataColumn
            
            Private columnADDRESS As DataColumn
            
            Private columnADDRESS2 As DataColumn
            
            Private columnCITY As DataColumn
            
            Private columnSTATE As DataColumn
            
            Private columnZIP As DataColumn
            
            Private columnCONTACT_PHONE As DataColumn
            
            Private columnCONTACT_PHONE_EXT As DataColumn
            
            Private columnWEEKEND As DataColumn
            
            Private columnDELIVER_COMPANY As DataColumn
            
            Private columnDELIVER_ADDRESS01 As DataColumn
            
            Private columnDELIVER_ADDRESS02 As DataColumn
            
            Private columnDELIVER_CITY As DataColumn
            
            Private columnDELIVER_STATE As DataColumn
            
            Private columnDELIVER_ZIP As DataColumn
            
            Private columnDELIVER_LOCATION As DataColumn
            
            Private columnDELIVER_PHONE As DataColumn
            
            Private columnSHIP_TO As DataColumn
            
            Private columnSHIP_COMPANY As DataColumn
            
            Private columnSHIP_ADDRESS01 As DataColumn
            
            Private columnSHIP_ADDRESS02 As DataColumn
            
            Private columnSHIP_CITY As DataColumn
            
            Private columnSHIP_STATE As DataColumn
            
            Private columnSHIP_ZIP As DataColumn
            
            Private columnSHIP_LOCATION As DataColumn
            
            Private columnSHIP_PHONE As DataColumn
            
            Private columnDOCUMENT_NO As DataColumn
            
            Private columnJOB_GROUP As DataColumn
            
            ''' <summary>
            ''' TEXT01 through TEXT10 occupy array positions 40 to 49, in numeric order.
            ''' </summary>
            Private columnTEXT01 As DataColumn
            
            Private columnTEXT02 As DataColumn
            
            Private columnTEXT03 As DataColumn
            
            Private columnTEXT04 As DataColumn
            
            Private columnTEXT05 As DataColumn
            
            Private columnTEXT06 As DataColumn
            
            Private columnTEXT07 As DataColumn
            
            Private columnTEXT08 As DataColumn
            
            Private columnTEXT09 As DataColumn
            
            Private columnTEXT10 As DataColumn
            
            ''' <summary>
            ''' The EMLnn/CAInn/PHNnn/ALTnn fields repeat as a quartet seven times, filling
            ''' positions 50 to 77. Each quartet must stay in this internal order, or values shift
            ''' into neighbouring columns.
            ''' </summary>
            Private columnEML01 As DataColumn
            
            Private columnCAI01 As DataColumn
            
            Private columnPHN01 As DataColumn
            
            Private columnALT01 As DataColumn
            
            Private columnEML02 As DataColumn
            
            Private columnCAI02 As DataColumn
            
            Private columnPHN02 As DataColumn
            
            Private columnALT02 As DataColumn
            
            Private columnEML03 As DataColumn
            
            Private columnCAI03 As DataColumn
            
            Private columnPHN03 As DataColumn
            
            Private columnALT03 As DataColumn
            
            Private columnEML04 As DataColumn
            
            Private columnCAI04 As DataColumn
            
            Private columnPHN04 As DataColumn
            
            Private columnALT04 As DataColumn
            
            Private columnEML05 As DataColumn
            
            Private columnCAI05 As DataColumn
            
            Private columnPHN05 As DataColumn
            
            Private columnALT05 As DataColumn
            
            Private columnEML06 As DataColumn
            
            Private columnCAI06 As DataColumn
            
            Private columnPHN06 As DataColumn
            
            Private columnALT06 As DataColumn
            
            Private columnEML07 As DataColumn
            
            Private columnCAI07 As DataColumn
            
            Private columnPHN07 As DataColumn
            
            Private columnALT07 As DataColumn
            
            Private columnAUTHOR As DataColumn
            
            Private columnDEL_METHOD_01 As DataColumn
            
            Private columnDEL_METHOD_02 As DataColumn
            
            Private columnRECIPIENT As DataColumn
            
            Private columnRECIPIENT_PHONE As DataColumn
            
            Private columnRECIPIENT_FAX As DataColumn
            
            Private columnRECIPIENT_ROOM As DataColumn
            
            Private columnSENDER As DataColumn
            
            Private columnSENDER_PHONE As DataColumn
            
            Private columnSENDER_ALT_PHONE As DataColumn
            
            Private columnSENDER_ROOM As DataColumn
            
            Private columnITEM_FROM As DataColumn
            
            Private columnBILLING_NO As DataColumn
            
            Private columnMANIFEST As DataColumn
            
            Private columnSHIPPED_VIA As DataColumn
            
            Private columnPACKAGE As DataColumn
            
            Private columnDISTRIBUTE_TO As DataColumn
            
            ''' <summary>
            ''' FILING and CALL_WHEN_READY, at positions 95 and 96, come from Boolean parameters, so
            ''' added rows always hold True or False here and never DBNull.
            ''' </summary>
            Private columnFILING As DataColumn
            
            Private columnCALL_WHEN_READY As DataColumn
            
            Private columnDOWNTIME As DataColumn
            
            Private columnTECHINCIAN As DataColumn
            
            Private columnCONFIRMATION As DataColumn
            
            Private columnTITLE As DataColumn
            
            Private columnVOLUME As DataColumn
            
            Private columnSPEED As DataColumn
            
            Private columnREQUESTOR_NAME As DataColumn
            
            Private columnBUILDING As DataColumn
            
            Private columnFROM_FLOOR As DataColumn
            
            Private columnCOMPANY As DataColumn
            
            Private columnATTENTION As DataColumn
            
            ''' <summary>
            ''' USRDATE01 through USRDATE05, at positions 108 to 112, take Date parameters. A caller
            ''' cannot leave them empty through AddJOB_TICKET_JTINFORow; passing Nothing stores
            ''' Date's default value rather than DBNull.
            ''' </summary>
            Private columnUSRDATE01 As DataColumn
            
            Private columnUSRDATE02 As DataColumn
            
            Private columnUSRDATE03 As DataColumn
            
            Private columnUSRDATE04 As DataColumn
            
            Private columnUSRDATE05 As DataColumn
            
            ''' <summary>
            ''' BIT01 through BIT10 fill the last ten positions, 113 to 122, giving 123 array
            ''' entries in total, one for each cached field above.
            ''' </summary>
            Private columnBIT01 As DataColumn
            
            Private columnBIT02 As DataColumn
            
            Private columnBIT03 As DataColumn
            
            Private columnBIT04 As DataColumn
            
            Private columnBIT05 As DataColumn
            
            Private columnBIT06 As DataColumn
            
            Private columnBIT07 As DataColumn
            
            Private columnBIT08 As DataColumn
            
            Private columnBIT09 As DataColumn
            
            ''' <summary>
            ''' Last cached column and the last array entry. A column added to the table after this
            ''' one needs a new field, a line in InitVars and a parameter here, all kept in matching
            ''' order.
            ''' </summary>
            Private columnBIT10 As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddJOB_TICKET_JTINFORow(ByVal RGUID As System.Guid, ByVal SITE As String, ByVal JOB_NO As String, ByVal JOB_SUB_NO As String, ByVal TIMEKEEPER As String, ByVal DELIVER_TO As String, ByVal ROOM As String, ByVal FLOOR As String, ByVal LOCATION As String, ByVal MAILCODE As String, ByVal NO_BOXES As Short, ByVal PO_NUM As String, ByVal ADDRESS As String, ByVal ADDRESS2 As String, ByVal CITY As String, ByVal STATE As String, ByVal ZIP As String, ByVal CONTACT_PHONE As String, ByVal CONTACT_PHONE_EXT As String, ByVal WEEKEND As String, ByVal DELIVER_COMPANY As String, ByVal DELIVER_ADDRESS01 As String, ByVal DELIVER_ADDRESS02 As String, ByVal DELIVER_CITY As String, ByVal DELIVER_STATE As String, ByVal DELIVER_ZIP As String, ByVal DELIVER_LOCATION As String, ByVal DELIVER_PHONE As String, ByVal SHIP_TO As String, ByVal SHIP_COMPANY As String, ByVal SHIP_ADDRESS01 As String, ByVal SHIP_ADDRESS02 As String, ByVal SHIP_CITY As String, ByVal SHIP_STATE As String, ByVal SHIP_ZIP As String, ByVal SHIP_LOCATION As String, ByVal SHIP_PHONE As String, ByVal DOCUMENT_NO As String, ByVal JOB_GROUP As String, ByVal TEXT01 As String, ByVal TEXT02 As String, ByVal TEXT03 As String, ByVal TEXT04 As String, ByVal TEXT05 As String, ByVal TEXT06 As String, ByVal TEXT07 As String, ByVal TEXT08 As String, ByVal TEXT09 As String, ByVal TEXT10 As String, ByVal EML01 As String, ByVal CAI01 As String, ByVal PHN01 As String, ByVal ALT01 As String, ByVal EML02 As String, ByVal CAI02 As String, ByVal PHN02 As String, ByVal ALT02 As String, ByVal EML03 As String, ByVal CAI03 As String, ByVal PHN03 As String, ByVal ALT03 As String, ByVal EML04 As String, ByVal CAI04 As String, ByVal PHN04 As String, ByVal ALT04 As String, ByVal EML05 As String, ByVal CAI05 As String, ByVal PHN05 As String, ByVal ALT05 As String, ByVal EML06 As String, ByVal CAI06 As String, ByVal PHN06 As String, ByVal ALT06 As String, ByVal EML07 As String, ByVal CAI07 As String, ByVal PHN07 As String, ByVal ALT07 As String, ByVal AUTHOR As String, ByVal DEL_METHOD_01 As String, ByVal DEL_METHOD_02 As String, ByVal RECIPIENT As String, ByVal RECIPIENT_PHONE As String, ByVal RECIPIENT_FAX As String, ByVal RECIPIENT_ROOM As String, ByVal SENDER As String, ByVal SENDER_PHONE As String, ByVal SENDER_ALT_PHONE As String, ByVal SENDER_ROOM As String, ByVal ITEM_FROM As String, ByVal BILLING_NO As String, ByVal MANIFEST As String, ByVal SHIPPED_VIA As String, ByVal PACKAGE As String, ByVal DISTRIBUTE_TO As String, ByVal FILING As Boolean, ByVal CALL_WHEN_READY As Boolean, ByVal DOWNTIME As String, ByVal TECHINCIAN As String, ByVal CONFIRMATION As String, ByVal TITLE As String, ByVal VOLUME As String, ByVal SPEED As String, ByVal REQUESTOR_NAME As String, ByVal BUILDING As String, ByVal FROM_FLOOR As String, ByVal COMPANY As String, ByVal ATTENTION As String, ByVal USRDATE01 As Date, ByVal USRDATE02 As Date, ByVal USRDATE03 As Date, ByVal USRDATE04 As Date, ByVal USRDATE05 As Date, ByVal BIT01 As Boolean, ByVal BIT02 As Boolean, ByVal BIT03 As Boolean, ByVal BIT04 As Boolean, ByVal BIT05 As Boolean, ByVal BIT06 As Boolean, ByVal BIT07 As Boolean, ByVal BIT08 As Boolean, ByVal BIT09 As Boolean, ByVal BIT10 As Boolean) As JOB_TICKET_JTINFORow
                ' NewRow gives a detached row that carries the table's schema and column defaults.
                ' The cast works only if the table's row builder produces JOB_TICKET_JTINFORow
                ' objects; otherwise it throws InvalidCastException before anything is added.
                Dim rowJOB_TICKET_JTINFORow As JOB_TICKET_JTINFORow = CType(Me.NewRow,JOB_TICKET_JTINFORow)
                ' Entry 0 is Nothing for the ID column. When ItemArray is assigned, a Nothing
                ' entry is skipped, so that column keeps whatever value NewRow gave it. The same
                ' applies to any String argument passed as Nothing: that column keeps its default
                ' instead of being overwritten. For example, passing Nothing for SITE leaves
                ' position 2 at its default. Value-typed arguments can never be skipped this way.
                Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, TIMEKEEPER, DELIVER_TO, ROOM, FLOOR, LOCATION, MAILCODE, NO_BOXES, PO_NUM, ADDRESS, ADDRESS2, CITY, STATE, ZIP, CONTACT_PHONE, CONTACT_PHONE_EXT, WEEKEND, DELIVER_COMPANY, DELIVER_ADDRESS01, DELIVER_ADDRESS02, DELIVER_CITY, DELIVER_STATE, DELIVER_ZIP, DELIVER_LOCATION, DELIVER_PHONE, SHIP_TO, SHIP_COMPANY, SHIP_ADDRESS01, SHIP_ADDRESS02, SHIP_CITY, SHIP_STATE, SHIP_ZIP, SHIP_LOCATION, SHIP_PHONE, DOCUMENT_NO, JOB_GROUP, TEXT01, TEXT02, TEXT03, TEXT04, TEXT05, TEXT06, TEXT07, TEXT08, TEXT09, TEXT10, EML01, CAI01, PHN01, ALT01, EML02, CAI02, PHN02, ALT02, EML03, CAI03, PHN03, ALT03, EML04, CAI04, PHN04, ALT04, EML05, CAI05, PHN05, ALT05, EML06, CAI06, PHN06, ALT06, EML07, CAI07, PHN07, ALT07, AUTHOR, DEL_METHOD_01, DEL_METHOD_02, RECIPIENT, RECIPIENT_PHONE, RECIPIENT_FAX, RECIPIENT_ROOM, SENDER, SENDER_PHONE, SENDER_ALT_PHONE, SENDER_ROOM, ITEM_FROM, BILLING_NO, MANIFEST, SHIPPED_VIA, PACKAGE, DISTRIBUTE_TO, FILING, CALL_WHEN_READY, DOWNTIME, TECHINCIAN, CONFIRMATION, TITLE, VOLUME, SPEED, REQUESTOR_NAME, BUILDING, FROM_FLOOR, COMPANY, ATTENTION, USRDATE01, USRDATE02, USRDATE03, USRDATE04, USRDATE05, BIT01, BIT02, BIT03, BIT04, BIT05, BIT06, BIT07, BIT08, BIT09, BIT10}
                ' ItemArray matches values to columns by ordinal: entry i goes into column i. If
                ' the table's column order differs from this array, values land in the wrong
                ' columns, or the assignment throws when a value cannot be converted to the
                ' column's type. It also throws if the array holds more entries than the table has
                ' columns. Nothing has been added to the table at this point, so a failure here
                ' leaves the table unchanged.
                rowJOB_TICKET_JTINFORow.ItemArray = columnValuesArray
                ' Adding the row attaches it to the table and checks constraints. A duplicate
                ' primary key or another violated constraint throws here, so the row is not added
                ' and the method does not return it.
                Me.Rows.Add(rowJOB_TICKET_JTINFORow)
                ' The returned row is now attached to the table, so later edits to it show up in
                ' the table and in change tracking.
                Return rowJOB_TICKET_JTINFORow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_JTINFORow
                ' The key is wrapped in a one-element array, which fits a primary key made of a
                ' single column. Rows.Find returns Nothing when no row has that key, and the cast
                ' of Nothing also yields Nothing. If the table has no primary key defined,
                ' Rows.Find throws MissingPrimaryKeyException instead of returning.
                Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_JTINFORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Hands out the Rows collection's own enumerator, so items arrive as Object in row
                ' order and callers must cast each one to JOB_TICKET_JTINFORow. Rows marked
                ' Deleted but not yet accepted are still in the collection and are enumerated too.
                ' Reading their current values throws, so callers that touch fields should check
                ' RowState first. Adding or removing rows while enumerating invalidates the
                ' enumerator.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone builds the new table through CreateInstance and then copies the
                ' schema, without data. That is why the cast to this type succeeds, and why the
                ' copy's column fields are still unset at this point.
                Dim cln As JOB_TICKET_JTINFODataTable = CType(MyBase.Clone,JOB_TICKET_JTINFODataTable)
                ' The copy's fields must be filled from its own Columns collection. Without this
                ' call they stay Nothing, and any member of the copy that relies on them would
                ' fail. It also keeps the copy from ever pointing at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns an empty instance of this same type, so framework operations that create
                ' a new table, such as Clone, produce a JOB_TICKET_JTINFODataTable rather than a
                ' plain DataTable. Without this override the cast in Clone would fail.
                Return New JOB_TICKET_JTINFODataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is looked up by its exact name string. The name-based indexer of
                ' DataColumnCollection returns Nothing for a name it cannot find, so a renamed or
                ' missing column leaves the matching field Nothing without raising an error here;
                ' the failure only shows up later where that field is used. The call must happen
                ' after the columns exist, and again whenever the Columns collection is rebuilt,
                ' for example on a clone.
                Me.columnID = MyBase.Columns("ID")
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnSITE = MyBase.Columns("SITE")
                Me.columnJOB_NO = MyBase.Columns("JOB_NO")
                Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
                Me.columnTIMEKEEPER = MyBase.Columns("TIMEKEEPER")
                Me.columnDELIVER_TO = MyBase.Columns("DELIVER_TO")
                Me.columnROOM = MyBase.Columns("ROOM")
                Me.columnFLOOR = MyBase.Columns("FLOOR")
                Me.columnLOCATION = MyBase.Columns("LOCATION")
                Me.columnMAILCODE = MyBase.Columns("MAILCODE")
                ' NO_BOXES is the Short-typed column; the lookup itself is typed the same as every
                ' other, so nothing here checks that the column's DataType matches the Short
                ' parameter of the add method.
                Me.columnNO_BOXES = MyBase.Columns("NO_BOXES")
                Me.columnPO_NUM = MyBase.Columns("PO_NUM")
                Me.columnADDRESS = MyBase.Columns("ADDRESS")
                Me.columnADDRESS2 = MyBase.Columns("ADDRESS2")
                Me.columnCITY = MyBase.Columns("CITY")
                Me.columnSTATE = MyBase.Columns("STATE")
                Me.columnZIP = MyBase.Columns("ZIP")
                Me.columnCONTACT_PHONE = MyBase.Columns("CONTACT_PHONE")
                Me.columnCONTACT_PHONE_EXT = MyBase.Columns("CONTACT_PHONE_EXT")
                Me.columnWEEKEND = MyBase.Columns("WEEKEND")
                Me.columnDELIVER_COMPANY = MyBase.Columns("DELIVER_COMPANY")
                Me.columnDELIVER_ADDRESS01 = MyBase.Columns("DELIVER_ADDRESS01")
                Me.columnDELIVER_ADDRESS02 = MyBase.Columns("DELIVER_ADDRESS02")
                Me.columnDELIVER_CITY = MyBase.Columns("DELIVER_CITY")
                Me.columnDELIVER_STATE = MyBase.Columns("DELIVER_STATE")
                Me.columnDELIVER_ZIP = MyBase.Columns("DELIVER_ZIP")
                Me.columnDELIVER_LOCATION = MyBase.Columns("DELIVER_LOCATION")
                Me.columnDELIVER_PHONE = MyBase.Columns("DELIVER_PHONE")
                Me.columnSHIP_TO = MyBase.Columns("SHIP_TO")
                Me.columnSHIP_COMPANY = MyBase.Columns("SHIP_COMPANY")
                Me.columnSHIP_ADDRESS01 = MyBase.Columns("SHIP_ADDRESS01")
                Me.columnSHIP_ADDRESS02 = MyBase.Columns("SHIP_ADDRESS02")
                Me.columnSHIP_CITY = MyBase.Columns("SHIP_CITY")
                Me.columnSHIP_STATE = MyBase.Columns("SHIP_STATE")
                Me.columnSHIP_ZIP = MyBase.Columns("SHIP_ZIP")
                Me.columnSHIP_LOCATION = MyBase.Columns("SHIP_LOCATION")
                Me.columnSHIP_PHONE = MyBase.Columns("SHIP_PHONE")
                Me.columnDOCUMENT_NO = MyBase.Columns("DOCUMENT_NO")
                Me.columnJOB_GROUP = MyBase.Columns("JOB_GROUP")
                Me.columnTEXT01 = MyBase.Columns("TEXT01")
                Me.columnTEXT02 = MyBase.Columns("TEXT02")
                Me.columnTEXT03 = MyBase.Columns("TEXT03")
                Me.columnTEXT04 = MyBase.Columns("TEXT04")
                Me.columnTEXT05 = MyBase.Columns("TEXT05")
                Me.columnTEXT06 = MyBase.Columns("TEXT06")
                Me.columnTEXT07 = MyBase.Columns("TEXT07")
                Me.columnTEXT08 = MyBase.Columns("TEXT08")
                Me.columnTEXT09 = MyBase.Columns("TEXT09")
                Me.columnTEXT10 = MyBase.Columns("TEXT10")
                ' The quartet lookups follow the same EML, CAI, PHN, ALT order as the fields and
                ' the add method's array. The order of lookups here does not affect correctness,
                ' because each field is matched by name, not by position.
                Me.columnEML01 = MyBase.Columns("EML01")
                Me.columnCAI01 = MyBase.Columns("CAI01")
                Me.columnPHN01 = MyBase.Columns("PHN01")
                Me.columnALT01 = MyBase.Columns("ALT01")
                Me.columnEML02 = MyBase.Columns("EML02")
                Me.columnCAI02 = MyBase.Columns("CAI02")
                Me.columnPHN02 = MyBase.Columns("PHN02")
                Me.columnALT02 = MyBase.Columns("ALT02")
                Me.columnEML03 = MyBase.Columns("EML03")
                Me.columnCAI03 = MyBase.Columns("CAI03")
                Me.columnPHN03 = MyBase.Columns("PHN03")
                Me.columnALT03 = MyBase.Columns("ALT03")
                Me.columnEML04 = MyBase.Columns("EML04")
                Me.columnCAI04 = MyBase.Columns("CAI04")
                Me.columnPHN04 = MyBase.Columns("PHN04")
                Me.columnALT04 = MyBase.Columns("ALT04")
                Me.columnEML05 = MyBase.Columns("EML05")
                Me.columnCAI05 = MyBase.Columns("CAI05")
                Me.columnPHN05 = MyBase.Columns("PHN05")
                Me.columnALT05 = MyBase.Columns("ALT05")
                Me.columnEML06 = MyBase.Columns("EML06")
                Me.columnCAI06 = MyBase.Columns("CAI06")
                Me.columnPHN06 = MyBase.Columns("PHN06")
                Me.columnALT06 = MyBase.Columns("ALT06")
                Me.columnEML07 = MyBase.Columns("EML07")
                Me.columnCAI07 = MyBase.Columns("CAI07")
                Me.columnPHN07 = MyBase.Columns("PHN07")
                Me.columnALT07 = MyBase.Columns("ALT07")
                Me.columnAUTHOR = MyBase.Columns("AUTHOR")
                Me.columnDEL_METHOD_01 = MyBase.Columns("DEL_METHOD_01")
                Me.columnDEL_METHOD_02 = MyBase.Columns("DEL_METHOD_02")
                Me.columnRECIPIENT = MyBase.Columns("RECIPIENT")
                Me.columnRECIPIENT_PHONE = MyBase.Columns("RECIPIENT_PHONE")
                Me.columnRECIPIENT_FAX = MyBase.Columns("RECIPIENT_FAX")
                Me.columnRECIPIENT_ROOM = MyBase.Columns("RECIPIENT_ROOM")
                Me.columnSENDER = MyBase.Columns("SENDER")
                Me.columnSENDER_PHONE = MyBase.Columns("SENDER_PHONE")
                Me.columnSENDER_ALT_PHONE = MyBase.Columns("SENDER_ALT_PHONE")
                Me.columnSENDER_ROOM = MyBase.Columns("SENDER_ROOM")
                Me.columnITEM_FROM = MyBase.Columns("ITEM_FROM")
                Me.columnBILLING_NO = MyBase.Columns("BILLING_NO")
                Me.columnMANIFEST = MyBase.Columns("MANIFEST")
                Me.columnSHIPPED_VIA = MyBase.Columns("SHIPPED_VIA")
                Me.columnPACKAGE = MyBase.Columns("PACKAGE")
                Me.columnDISTRIBUTE_TO = MyBase.Columns("DISTRIBUTE_TO")
                Me.columnFILING = MyBase.Columns("FILING")
                Me.columnCALL_WHEN_READY = MyBase.Columns("CALL_WHEN_READY")
                Me.columnDOWNTIME = MyBase.Columns("DOWNTIME")
                ' The looked-up name must match the schema's column name character for character,
                ' since the lookup is by string. Changing the spelling in only one place leaves
                ' this field Nothing.
                Me.columnTECHINCIAN = MyBase.Columns("TECHINCIAN")
                Me.columnCONFIRMATION = MyBase.Columns("CONFIRMATION")
                Me.columnTITLE = MyBase.Columns("TITLE")
                Me.columnVOLUME = MyBase.Columns("VOLUME")
                Me.columnSPEED = MyBase.Columns("SPEED")
                Me.columnREQUESTOR_NAME = MyBase.Columns("REQUESTOR_NAME")
                Me.columnBUILDING = MyBase.Columns("BUILDING")
                Me.columnFROM_FLOOR = MyBase.Columns("FROM_FLOOR")
                Me.columnCOMPANY = MyBase.Columns("COMPANY")
                Me.columnATTENTION = MyBase.Columns("ATTENTION")
                ' The USRDATE and BIT lookups finish the list; each field declared above has
                ' exactly one assignment in this method. Adding a column means adding both a field
                ' and a line here, or the new field stays Nothing forever.
                Me.columnUSRDATE01 = MyBase.Columns("USRDATE01")
                Me.columnUSRDATE02 = MyBase.Columns("USRDATE02")
                Me.columnUSRDATE03 = MyBase.Columns("USRDATE03")
                Me.columnUSRDATE04 = MyBase.Columns("USRDATE04")
                Me.columnUSRDATE05 = MyBase.Columns("USRDATE05")
                Me.columnBIT01 = MyBase.Columns("BIT01")
                Me.columnBIT02 = MyBase.Columns("BIT02")
                Me.columnBIT03 = MyBase.Columns("BIT03")
                Me.columnBIT04 = MyBase.Columns("BIT04")
                Me.columnBIT05 = MyBase.Columns("BIT05")
                Me.columnBIT06 = MyBase.Columns("BIT06")
                Me.columnBIT07 = MyBase.Columns("BIT07")
                Me.columnBIT08 = MyBase.Columns("BIT08")
                Me.columnBIT09 = MyBase.Columns("BIT09")
                ' Last assignment. After this method returns, every cached field refers to a
                ' column in this table's own Columns collection, or is Nothing if that name was
                ' absent.
                Me.columnBIT10 = MyBase.Columns("BIT10")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
