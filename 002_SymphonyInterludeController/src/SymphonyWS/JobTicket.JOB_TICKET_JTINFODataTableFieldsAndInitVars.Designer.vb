Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_JTINFODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnTIMEKEEPER As Global.System.Data.DataColumn
        
        Private columnDELIVER_TO As Global.System.Data.DataColumn
        
        Private columnROOM As Global.System.Data.DataColumn
        
        Private columnFLOOR As Global.System.Data.DataColumn
        
        Private columnLOCATION As Global.System.Data.DataColumn
        
        Private columnMAILCODE As Global.System.Data.DataColumn
        
        Private columnNO_BOXES As Global.System.Data.DataColumn
        
        Private columnPO_NUM As Global.System.Data.DataColumn
        
        Private columnADDRESS As Global.System.Data.DataColumn
        
        Private columnADDRESS2 As Global.System.Data.DataColumn
        
        Private columnCITY As Global.System.Data.DataColumn
        
        Private columnSTATE As Global.System.Data.DataColumn
        
        Private columnZIP As Global.System.Data.DataColumn
        
        Private columnCONTACT_PHONE As Global.System.Data.DataColumn
        
        Private columnCONTACT_PHONE_EXT As Global.System.Data.DataColumn
        
        Private columnWEEKEND As Global.System.Data.DataColumn
        
        Private columnDELIVER_COMPANY As Global.System.Data.DataColumn
        
        Private columnDELIVER_ADDRESS01 As Global.System.Data.DataColumn
        
        Private columnDELIVER_ADDRESS02 As Global.System.Data.DataColumn
        
        Private columnDELIVER_CITY As Global.System.Data.DataColumn
        
        Private columnDELIVER_STATE As Global.System.Data.DataColumn
        
        Private columnDELIVER_ZIP As Global.System.Data.DataColumn
        
        Private columnDELIVER_LOCATION As Global.System.Data.DataColumn
        
        Private columnDELIVER_PHONE As Global.System.Data.DataColumn
        
        Private columnSHIP_TO As Global.System.Data.DataColumn
        
        Private columnSHIP_COMPANY As Global.System.Data.DataColumn
        
        Private columnSHIP_ADDRESS01 As Global.System.Data.DataColumn
        
        Private columnSHIP_ADDRESS02 As Global.System.Data.DataColumn
        
        Private columnSHIP_CITY As Global.System.Data.DataColumn
        
        Private columnSHIP_STATE As Global.System.Data.DataColumn
        
        Private columnSHIP_ZIP As Global.System.Data.DataColumn
        
        Private columnSHIP_LOCATION As Global.System.Data.DataColumn
        
        Private columnSHIP_PHONE As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_NO As Global.System.Data.DataColumn
        
        Private columnJOB_GROUP As Global.System.Data.DataColumn
        
        Private columnTEXT01 As Global.System.Data.DataColumn
        
        Private columnTEXT02 As Global.System.Data.DataColumn
        
        Private columnTEXT03 As Global.System.Data.DataColumn
        
        Private columnTEXT04 As Global.System.Data.DataColumn
        
        Private columnTEXT05 As Global.System.Data.DataColumn
        
        Private columnTEXT06 As Global.System.Data.DataColumn
        
        Private columnTEXT07 As Global.System.Data.DataColumn
        
        Private columnTEXT08 As Global.System.Data.DataColumn
        
        Private columnTEXT09 As Global.System.Data.DataColumn
        
        Private columnTEXT10 As Global.System.Data.DataColumn
        
        Private columnEML01 As Global.System.Data.DataColumn
        
        Private columnCAI01 As Global.System.Data.DataColumn
        
        Private columnPHN01 As Global.System.Data.DataColumn
        
        Private columnALT01 As Global.System.Data.DataColumn
        
        Private columnEML02 As Global.System.Data.DataColumn
        
        Private columnCAI02 As Global.System.Data.DataColumn
        
        Private columnPHN02 As Global.System.Data.DataColumn
        
        Private columnALT02 As Global.System.Data.DataColumn
        
        Private columnEML03 As Global.System.Data.DataColumn
        
        Private columnCAI03 As Global.System.Data.DataColumn
        
        Private columnPHN03 As Global.System.Data.DataColumn
        
        Private columnALT03 As Global.System.Data.DataColumn
        
        Private columnEML04 As Global.System.Data.DataColumn
        
        Private columnCAI04 As Global.System.Data.DataColumn
        
        Private columnPHN04 As Global.System.Data.DataColumn
        
        Private columnALT04 As Global.System.Data.DataColumn
        
        Private columnEML05 As Global.System.Data.DataColumn
        
        Private columnCAI05 As Global.System.Data.DataColumn
        
        Private columnPHN05 As Global.System.Data.DataColumn
        
        Private columnALT05 As Global.System.Data.DataColumn
        
        Private columnEML06 As Global.System.Data.DataColumn
        
        Private columnCAI06 As Global.System.Data.DataColumn
        
        Private columnPHN06 As Global.System.Data.DataColumn
        
        Private columnALT06 As Global.System.Data.DataColumn
        
        Private columnEML07 As Global.System.Data.DataColumn
        
        Private columnCAI07 As Global.System.Data.DataColumn
        
        Private columnPHN07 As Global.System.Data.DataColumn
        
        Private columnALT07 As Global.System.Data.DataColumn
        
        Private columnAUTHOR As Global.System.Data.DataColumn
        
        Private columnDEL_METHOD_01 As Global.System.Data.DataColumn
        
        Private columnDEL_METHOD_02 As Global.System.Data.DataColumn
        
        Private columnRECIPIENT As Global.System.Data.DataColumn
        
        Private columnRECIPIENT_PHONE As Global.System.Data.DataColumn
        
        Private columnRECIPIENT_FAX As Global.System.Data.DataColumn
        
        Private columnRECIPIENT_ROOM As Global.System.Data.DataColumn
        
        Private columnSENDER As Global.System.Data.DataColumn
        
        Private columnSENDER_PHONE As Global.System.Data.DataColumn
        
        Private columnSENDER_ALT_PHONE As Global.System.Data.DataColumn
        
        Private columnSENDER_ROOM As Global.System.Data.DataColumn
        
        Private columnITEM_FROM As Global.System.Data.DataColumn
        
        Private columnBILLING_NO As Global.System.Data.DataColumn
        
        Private columnMANIFEST As Global.System.Data.DataColumn
        
        Private columnSHIPPED_VIA As Global.System.Data.DataColumn
        
        Private columnPACKAGE As Global.System.Data.DataColumn
        
        Private columnDISTRIBUTE_TO As Global.System.Data.DataColumn
        
        Private columnFILING As Global.System.Data.DataColumn
        
        Private columnCALL_WHEN_READY As Global.System.Data.DataColumn
        
        Private columnDOWNTIME As Global.System.Data.DataColumn
        
        Private columnTECHINCIAN As Global.System.Data.DataColumn
        
        Private columnCONFIRMATION As Global.System.Data.DataColumn
        
        Private columnTITLE As Global.System.Data.DataColumn
        
        Private columnVOLUME As Global.System.Data.DataColumn
        
        Private columnSPEED As Global.System.Data.DataColumn
        
        Private columnREQUESTOR_NAME As Global.System.Data.DataColumn
        
        Private columnBUILDING As Global.System.Data.DataColumn
        
        Private columnFROM_FLOOR As Global.System.Data.DataColumn
        
        Private columnCOMPANY As Global.System.Data.DataColumn
        
        Private columnATTENTION As Global.System.Data.DataColumn
        
        Private columnUSRDATE01 As Global.System.Data.DataColumn
        
        Private columnUSRDATE02 As Global.System.Data.DataColumn
        
        Private columnUSRDATE03 As Global.System.Data.DataColumn
        
        Private columnUSRDATE04 As Global.System.Data.DataColumn
        
        Private columnUSRDATE05 As Global.System.Data.DataColumn
        
        Private columnBIT01 As Global.System.Data.DataColumn
        
        Private columnBIT02 As Global.System.Data.DataColumn
        
        Private columnBIT03 As Global.System.Data.DataColumn
        
        Private columnBIT04 As Global.System.Data.DataColumn
        
        Private columnBIT05 As Global.System.Data.DataColumn
        
        Private columnBIT06 As Global.System.Data.DataColumn
        
        Private columnBIT07 As Global.System.Data.DataColumn
        
        Private columnBIT08 As Global.System.Data.DataColumn
        
        Private columnBIT09 As Global.System.Data.DataColumn
        
        Private columnBIT10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnBIT10 = MyBase.Columns("BIT10")
        End Sub
        
    End Class
    
End Class
End Namespace
