Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_JTINFODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnSITE = New Global.System.Data.DataColumn("SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnTIMEKEEPER = New Global.System.Data.DataColumn("TIMEKEEPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMEKEEPER)
            Me.columnDELIVER_TO = New Global.System.Data.DataColumn("DELIVER_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_TO)
            Me.columnROOM = New Global.System.Data.DataColumn("ROOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROOM)
            Me.columnFLOOR = New Global.System.Data.DataColumn("FLOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOOR)
            Me.columnLOCATION = New Global.System.Data.DataColumn("LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCATION)
            Me.columnMAILCODE = New Global.System.Data.DataColumn("MAILCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAILCODE)
            Me.columnNO_BOXES = New Global.System.Data.DataColumn("NO_BOXES", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_BOXES)
            Me.columnPO_NUM = New Global.System.Data.DataColumn("PO_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO_NUM)
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS)
            Me.columnADDRESS2 = New Global.System.Data.DataColumn("ADDRESS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS2)
            Me.columnCITY = New Global.System.Data.DataColumn("CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY)
            Me.columnSTATE = New Global.System.Data.DataColumn("STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATE)
            Me.columnZIP = New Global.System.Data.DataColumn("ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIP)
            Me.columnCONTACT_PHONE = New Global.System.Data.DataColumn("CONTACT_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_PHONE)
            Me.columnCONTACT_PHONE_EXT = New Global.System.Data.DataColumn("CONTACT_PHONE_EXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT_PHONE_EXT)
            Me.columnWEEKEND = New Global.System.Data.DataColumn("WEEKEND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEEKEND)
            Me.columnDELIVER_COMPANY = New Global.System.Data.DataColumn("DELIVER_COMPANY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_COMPANY)
            Me.columnDELIVER_ADDRESS01 = New Global.System.Data.DataColumn("DELIVER_ADDRESS01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_ADDRESS01)
            Me.columnDELIVER_ADDRESS02 = New Global.System.Data.DataColumn("DELIVER_ADDRESS02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_ADDRESS02)
            Me.columnDELIVER_CITY = New Global.System.Data.DataColumn("DELIVER_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_CITY)
            Me.columnDELIVER_STATE = New Global.System.Data.DataColumn("DELIVER_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_STATE)
            Me.columnDELIVER_ZIP = New Global.System.Data.DataColumn("DELIVER_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_ZIP)
            Me.columnDELIVER_LOCATION = New Global.System.Data.DataColumn("DELIVER_LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_LOCATION)
            Me.columnDELIVER_PHONE = New Global.System.Data.DataColumn("DELIVER_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVER_PHONE)
            Me.columnSHIP_TO = New Global.System.Data.DataColumn("SHIP_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_TO)
            Me.columnSHIP_COMPANY = New Global.System.Data.DataColumn("SHIP_COMPANY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_COMPANY)
            Me.columnSHIP_ADDRESS01 = New Global.System.Data.DataColumn("SHIP_ADDRESS01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_ADDRESS01)
            Me.columnSHIP_ADDRESS02 = New Global.System.Data.DataColumn("SHIP_ADDRESS02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_ADDRESS02)
            Me.columnSHIP_CITY = New Global.System.Data.DataColumn("SHIP_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_CITY)
            Me.columnSHIP_STATE = New Global.System.Data.DataColumn("SHIP_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_STATE)
            Me.columnSHIP_ZIP = New Global.System.Data.DataColumn("SHIP_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_ZIP)
            Me.columnSHIP_LOCATION = New Global.System.Data.DataColumn("SHIP_LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_LOCATION)
            Me.columnSHIP_PHONE = New Global.System.Data.DataColumn("SHIP_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIP_PHONE)
            Me.columnDOCUMENT_NO = New Global.System.Data.DataColumn("DOCUMENT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_NO)
            Me.columnJOB_GROUP = New Global.System.Data.DataColumn("JOB_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_GROUP)
            Me.columnTEXT01 = New Global.System.Data.DataColumn("TEXT01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT01)
            Me.columnTEXT02 = New Global.System.Data.DataColumn("TEXT02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT02)
            Me.columnTEXT03 = New Global.System.Data.DataColumn("TEXT03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT03)
            Me.columnTEXT04 = New Global.System.Data.DataColumn("TEXT04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT04)
            Me.columnTEXT05 = New Global.System.Data.DataColumn("TEXT05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT05)
            Me.columnTEXT06 = New Global.System.Data.DataColumn("TEXT06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT06)
            Me.columnTEXT07 = New Global.System.Data.DataColumn("TEXT07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT07)
            Me.columnTEXT08 = New Global.System.Data.DataColumn("TEXT08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT08)
            Me.columnTEXT09 = New Global.System.Data.DataColumn("TEXT09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT09)
            Me.columnTEXT10 = New Global.System.Data.DataColumn("TEXT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT10)
            Me.columnEML01 = New Global.System.Data.DataColumn("EML01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML01)
            Me.columnCAI01 = New Global.System.Data.DataColumn("CAI01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI01)
            Me.columnPHN01 = New Global.System.Data.DataColumn("PHN01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN01)
            Me.columnALT01 = New Global.System.Data.DataColumn("ALT01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT01)
            Me.columnEML02 = New Global.System.Data.DataColumn("EML02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML02)
            Me.columnCAI02 = New Global.System.Data.DataColumn("CAI02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI02)
            Me.columnPHN02 = New Global.System.Data.DataColumn("PHN02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN02)
            Me.columnALT02 = New Global.System.Data.DataColumn("ALT02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT02)
            Me.columnEML03 = New Global.System.Data.DataColumn("EML03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML03)
            Me.columnCAI03 = New Global.System.Data.DataColumn("CAI03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI03)
            Me.columnPHN03 = New Global.System.Data.DataColumn("PHN03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN03)
            Me.columnALT03 = New Global.System.Data.DataColumn("ALT03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT03)
            Me.columnEML04 = New Global.System.Data.DataColumn("EML04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML04)
            Me.columnCAI04 = New Global.System.Data.DataColumn("CAI04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI04)
            Me.columnPHN04 = New Global.System.Data.DataColumn("PHN04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN04)
            Me.columnALT04 = New Global.System.Data.DataColumn("ALT04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT04)
            Me.columnEML05 = New Global.System.Data.DataColumn("EML05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML05)
            Me.columnCAI05 = New Global.System.Data.DataColumn("CAI05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI05)
            Me.columnPHN05 = New Global.System.Data.DataColumn("PHN05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN05)
            Me.columnALT05 = New Global.System.Data.DataColumn("ALT05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT05)
            Me.columnEML06 = New Global.System.Data.DataColumn("EML06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML06)
            Me.columnCAI06 = New Global.System.Data.DataColumn("CAI06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI06)
            Me.columnPHN06 = New Global.System.Data.DataColumn("PHN06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN06)
            Me.columnALT06 = New Global.System.Data.DataColumn("ALT06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT06)
            Me.columnEML07 = New Global.System.Data.DataColumn("EML07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEML07)
            Me.columnCAI07 = New Global.System.Data.DataColumn("CAI07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAI07)
            Me.columnPHN07 = New Global.System.Data.DataColumn("PHN07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHN07)
            Me.columnALT07 = New Global.System.Data.DataColumn("ALT07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALT07)
            Me.columnAUTHOR = New Global.System.Data.DataColumn("AUTHOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUTHOR)
            Me.columnDEL_METHOD_01 = New Global.System.Data.DataColumn("DEL_METHOD_01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_METHOD_01)
            Me.columnDEL_METHOD_02 = New Global.System.Data.DataColumn("DEL_METHOD_02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEL_METHOD_02)
            Me.columnRECIPIENT = New Global.System.Data.DataColumn("RECIPIENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPIENT)
            Me.columnRECIPIENT_PHONE = New Global.System.Data.DataColumn("RECIPIENT_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPIENT_PHONE)
            Me.columnRECIPIENT_FAX = New Global.System.Data.DataColumn("RECIPIENT_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPIENT_FAX)
            Me.columnRECIPIENT_ROOM = New Global.System.Data.DataColumn("RECIPIENT_ROOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPIENT_ROOM)
            Me.columnSENDER = New Global.System.Data.DataColumn("SENDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENDER)
            Me.columnSENDER_PHONE = New Global.System.Data.DataColumn("SENDER_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENDER_PHONE)
            Me.columnSENDER_ALT_PHONE = New Global.System.Data.DataColumn("SENDER_ALT_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENDER_ALT_PHONE)
            Me.columnSENDER_ROOM = New Global.System.Data.DataColumn("SENDER_ROOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENDER_ROOM)
            Me.columnITEM_FROM = New Global.System.Data.DataColumn("ITEM_FROM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_FROM)
            Me.columnBILLING_NO = New Global.System.Data.DataColumn("BILLING_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLING_NO)
            Me.columnMANIFEST = New Global.System.Data.DataColumn("MANIFEST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANIFEST)
            Me.columnSHIPPED_VIA = New Global.System.Data.DataColumn("SHIPPED_VIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPPED_VIA)
            Me.columnPACKAGE = New Global.System.Data.DataColumn("PACKAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPACKAGE)
            Me.columnDISTRIBUTE_TO = New Global.System.Data.DataColumn("DISTRIBUTE_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISTRIBUTE_TO)
            Me.columnFILING = New Global.System.Data.DataColumn("FILING", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILING)
            Me.columnCALL_WHEN_READY = New Global.System.Data.DataColumn("CALL_WHEN_READY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALL_WHEN_READY)
            Me.columnDOWNTIME = New Global.System.Data.DataColumn("DOWNTIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOWNTIME)
            Me.columnTECHINCIAN = New Global.System.Data.DataColumn("TECHINCIAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTECHINCIAN)
            Me.columnCONFIRMATION = New Global.System.Data.DataColumn("CONFIRMATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONFIRMATION)
            Me.columnTITLE = New Global.System.Data.DataColumn("TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnVOLUME = New Global.System.Data.DataColumn("VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUME)
            Me.columnSPEED = New Global.System.Data.DataColumn("SPEED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPEED)
            Me.columnREQUESTOR_NAME = New Global.System.Data.DataColumn("REQUESTOR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUESTOR_NAME)
            Me.columnBUILDING = New Global.System.Data.DataColumn("BUILDING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUILDING)
            Me.columnFROM_FLOOR = New Global.System.Data.DataColumn("FROM_FLOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_FLOOR)
            Me.columnCOMPANY = New Global.System.Data.DataColumn("COMPANY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY)
            Me.columnATTENTION = New Global.System.Data.DataColumn("ATTENTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTENTION)
            Me.columnUSRDATE01 = New Global.System.Data.DataColumn("USRDATE01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSRDATE01)
            Me.columnUSRDATE02 = New Global.System.Data.DataColumn("USRDATE02", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSRDATE02)
            Me.columnUSRDATE03 = New Global.System.Data.DataColumn("USRDATE03", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSRDATE03)
            Me.columnUSRDATE04 = New Global.System.Data.DataColumn("USRDATE04", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSRDATE04)
            Me.columnUSRDATE05 = New Global.System.Data.DataColumn("USRDATE05", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSRDATE05)
            Me.columnBIT01 = New Global.System.Data.DataColumn("BIT01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT01)
            Me.columnBIT02 = New Global.System.Data.DataColumn("BIT02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT02)
            Me.columnBIT03 = New Global.System.Data.DataColumn("BIT03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT03)
            Me.columnBIT04 = New Global.System.Data.DataColumn("BIT04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT04)
            Me.columnBIT05 = New Global.System.Data.DataColumn("BIT05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT05)
            Me.columnBIT06 = New Global.System.Data.DataColumn("BIT06", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT06)
            Me.columnBIT07 = New Global.System.Data.DataColumn("BIT07", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT07)
            Me.columnBIT08 = New Global.System.Data.DataColumn("BIT08", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT08)
            Me.columnBIT09 = New Global.System.Data.DataColumn("BIT09", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT09)
            Me.columnBIT10 = New Global.System.Data.DataColumn("BIT10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIT10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnSITE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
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
            Me.columnSTATE.MaxLength = 2
            Me.columnZIP.MaxLength = 10
            Me.columnCONTACT_PHONE.MaxLength = 20
            Me.columnCONTACT_PHONE_EXT.MaxLength = 5
            Me.columnWEEKEND.MaxLength = 30
            Me.columnDELIVER_COMPANY.MaxLength = 30
            Me.columnDELIVER_ADDRESS01.MaxLength = 50
            Me.columnDELIVER_ADDRESS02.MaxLength = 50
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKET_JTINFORow() As JOB_TICKET_JTINFORow
            Return CType(Me.NewRow,JOB_TICKET_JTINFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOB_TICKET_JTINFORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOB_TICKET_JTINFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JOB_TICKET_JTINFORowChanged(Me, New JOB_TICKET_JTINFORowChangeEvent(CType(e.Row,JOB_TICKET_JTINFORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JOB_TICKET_JTINFORowChanging(Me, New JOB_TICKET_JTINFORowChangeEvent(CType(e.Row,JOB_TICKET_JTINFORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JOB_TICKET_JTINFORowDeleted(Me, New JOB_TICKET_JTINFORowChangeEvent(CType(e.Row,JOB_TICKET_JTINFORow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
