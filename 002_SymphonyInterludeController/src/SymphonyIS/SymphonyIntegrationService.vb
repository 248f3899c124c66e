' Written for the missing SymphonyIntegrationService proxy: the client class of the web reference
' SymphonyIS (SymphonyIntegrationService.asmx), of which only the item classes (Reference.vb),
' the completed-event classes (Reference.CompletedEventArgs.vb), their delegates (Reference.CompletedEventHandlers.vb) and GCS are in
' the tree. It holds the synchronous operations the service and the controller call, in the
' pattern of the SymphonyWS proxy; return types follow the Result of each CompletedEventArgs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyIS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SymphonyIntegrationServiceSoap", [Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class SymphonyIntegrationService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Creates a proxy whose base class handles the SOAP-over-HTTP exchange. No request is sent
        ''' until one of the operation methods is called.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The endpoint is read from application settings each time a proxy is built. Setting
            ' Url afterwards redirects only that instance, since Invoke posts to whatever Url
            ' holds at the moment of the call.
            Me.Url = My.MySettings.Default.Symphony_Interlude_Controller_SymphonyIS_SymphonyIntegrationService
        End Sub
        
        ''' <summary>
        ''' Every operation below has an attribute of this shape. Its first argument becomes the
        ''' SOAPAction header. With Wrapped and Literal, the arguments are sent as child elements,
        ''' named after the parameters, of one element named after the operation in the service
        ''' namespace. Renaming a parameter therefore changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetTransactionList", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionList(ByVal sak As String, ByVal site As String, ByVal service As String, ByVal trantype As String, ByVal tzStandardName As String) As TransactionItem()
            ' Invoke looks up the proxy method by this string and serializes the array against its
            ' parameters by position. The method name and the string must therefore change
            ' together, and the array order must follow the signature. A SOAP fault comes back as
            ' a SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("GetTransactionList", New Object() {sak, site, service, trantype, tzStandardName})
            ' results(0) holds the deserialized return element. CType of Nothing to an array type
            ' gives Nothing, so if results(0) is Nothing the caller receives Nothing rather than
            ' an empty array and must check before looping.
            Return CType(results(0),TransactionItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetTransactionRecord", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionRecord(ByVal sak As String, ByVal site As String, ByVal tran As TransactionItem) As System.Data.DataSet
            ' XmlSerializer sends the XML of tran's public members, and nothing in this call
            ' writes values back into tran.
            Dim results() As Object = Me.Invoke("GetTransactionRecord", New Object() {sak, site, tran})
            ' The DataSet is rebuilt from the XML in the response, and CType passes Nothing
            ' through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/DeleteTransactionRecord", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteTransactionRecord(ByVal sak As String, ByVal site As String, ByVal tran As TransactionItem)
            ' The operation has no return value, so Invoke's results are ignored. Returning
            ' without an exception is the only sign the call completed, and a fault surfaces as a
            ' SoapException.
            Me.Invoke("DeleteTransactionRecord", New Object() {sak, site, tran})
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetBigHandID", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBigHandID(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobsubno As String) As String
            ' The four strings are sent in the order sak, site, jobno, jobsubno. The single string
            ' reply is returned as is, and CType of Nothing to String leaves Nothing.
            Dim results() As Object = Me.Invoke("GetBigHandID", New Object() {sak, site, jobno, jobsubno})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetMaxRequestLength", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMaxRequestLength(ByVal sak As String) As Long
            ' With one argument, the request wrapper holds only the sak element.
            Dim results() As Object = Me.Invoke("GetMaxRequestLength", New Object() {sak})
            ' The value travels as a 64-bit xs:long. CType of Nothing to Long gives 0, so an
            ' absent value would read as 0 rather than throw.
            Return CType(results(0),Long)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetFileSize", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileSize(ByVal sak As String, ByVal filename As String) As Long
            ' The same Long conversion applies here. filename is sent exactly as given, with no
            ' path handling on this side.
            Dim results() As Object = Me.Invoke("GetFileSize", New Object() {sak, filename})
            Return CType(results(0),Long)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/RetrieveChuckAttachedFile", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveChuckAttachedFile(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The return value is marked base64Binary, so the bytes travel as base64 text in which
            ' every 3 bytes become 4 characters. For example, 3000 bytes take 4000 characters in
            ' the response.
            Dim results() As Object = Me.Invoke("RetrieveChuckAttachedFile", New Object() {sak, filename, numbytes, offset})
            Return CType(results(0),Byte())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/AppendChunkToClientFile", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendChunkToClientFile(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal buffer() As Byte, ByVal Offset As Long) As Boolean
            ' buffer is marked base64Binary in the same way, so the request grows by a third over
            ' the raw chunk: a 30000-byte buffer is sent as 40000 characters. Element names follow
            ' the parameter casing, such as Sak, DestKey, FileName and Offset, because XML names
            ' are case-sensitive.
            Dim results() As Object = Me.Invoke("AppendChunkToClientFile", New Object() {Sak, DestKey, FileName, buffer, Offset})
            ' CType of Nothing to Boolean gives False, so an absent reply reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetJobTemplateHeaders", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTemplateHeaders(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As JobHeaderInfoItem()
            ' The JobHeaderInfoItem array is rebuilt as new objects from the response, and Nothing
            ' passes through CType as Nothing.
            Dim results() As Object = Me.Invoke("GetJobTemplateHeaders", New Object() {sak, site, jobtype})
            Return CType(results(0),JobHeaderInfoItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetJobTypes", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTypes(ByVal sak As String, ByVal site As String) As JobTypeItem()
            ' The same positional pattern applies with two arguments, and the JobTypeItem array is
            ' converted as in GetTransactionList.
            Dim results() As Object = Me.Invoke("GetJobTypes", New Object() {sak, site})
            Return CType(results(0),JobTypeItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/CreateJobTicket", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateJobTicket(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal fields() As JobHeaderInfoItem, ByVal tzoffset As String) As String
            ' fields is serialized element by element in array order. tzoffset goes as a plain
            ' string, so its format is whatever the caller builds. The returned string is passed
            ' back unchanged.
            Dim results() As Object = Me.Invoke("CreateJobTicket", New Object() {sak, site, jobtype, fields, tzoffset})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetNotifactionEmails", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNotifactionEmails(ByVal sak As String, ByVal site As String, ByVal service As String) As NotificationItem()
            ' The three strings are sent as sak, site, service, and the reply becomes new
            ' NotificationItem objects; a Nothing reply stays Nothing.
            Dim results() As Object = Me.Invoke("GetNotifactionEmails", New Object() {sak, site, service})
            Return CType(results(0),NotificationItem())
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetGCSMapping", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGCSMapping(ByVal sak As String) As GCS
            ' GCS is a single object, not an array, and CType of Nothing gives Nothing.
            Dim results() As Object = Me.Invoke("GetGCSMapping", New Object() {sak})
            Return CType(results(0),GCS)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetGCSJobFromSymphony", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGCSJobFromSymphony(ByVal sak As String, ByVal tranrow As String) As GCSVendorRecord
            ' tranrow travels as a string, not as a TransactionItem, so the caller supplies the
            ' text form the service reads.
            Dim results() As Object = Me.Invoke("GetGCSJobFromSymphony", New Object() {sak, tranrow})
            Return CType(results(0),GCSVendorRecord)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/SelectGCSJobData", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectGCSJobData(ByVal sak As String, ByVal jobid As Integer) As GCSJobRecord
            ' jobid is an Integer and is serialized as xs:int.
            Dim results() As Object = Me.Invoke("SelectGCSJobData", New Object() {sak, jobid})
            Return CType(results(0),GCSJobRecord)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/UpdateGCSJobInSymphony", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateGCSJobInSymphony(ByVal sak As String, ByVal jobstatus As String, ByVal tranrow As String, ByVal costcenter As String, ByVal companycode As String, ByVal projectcode As String) As Boolean
            ' The six strings go in the order sak, jobstatus, tranrow, costcenter, companycode,
            ' projectcode. Swapping two of them at a call site still compiles and sends the values
            ' under the wrong element names.
            Dim results() As Object = Me.Invoke("UpdateGCSJobInSymphony", New Object() {sak, jobstatus, tranrow, costcenter, companycode, projectcode})
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/UpdateGCSVendor", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateGCSVendor(ByVal sak As String, ByVal jobid As Integer, ByVal costestimate As Decimal, ByVal costfinal As Decimal, ByVal jobstatus As Integer, ByVal vendorjobid As String, ByVal jobpaymentdate As String, ByVal deliverydateestimate As String, ByVal deliverydateactual As String, ByVal vendornotes As String) As Boolean
            ' The Decimal amounts are sent as xs:decimal with no rounding on this side. The three
            ' dates and vendornotes are plain strings, so their formats are fixed only by the
            ' caller. jobstatus is an Integer here, unlike the String in UpdateGCSJobInSymphony.
            Dim results() As Object = Me.Invoke("UpdateGCSVendor", New Object() {sak, jobid, costestimate, costfinal, jobstatus, vendorjobid, jobpaymentdate, deliverydateestimate, deliverydateactual, vendornotes})
            Return CType(results(0),Boolean)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/LogEvent", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LogEvent(ByVal sak As String, ByVal site As String, ByVal message As String)
            ' Like DeleteTransactionRecord, this returns nothing. Completing without a
            ' SoapException or WebException is its only result.
            Me.Invoke("LogEvent", New Object() {sak, site, message})
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Symphony/SymphonyIntegrationService/GetLastError", RequestNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", ResponseNamespace:="http://tempuri.org/Symphony/SymphonyIntegrationService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastError(ByVal sak As String) As String
            ' The single string reply is converted directly, and CType of Nothing to String gives
            ' Nothing.
            Dim results() As Object = Me.Invoke("GetLastError", New Object() {sak})
            Return CType(results(0),String)
        End Function
    End Class
End Namespace
