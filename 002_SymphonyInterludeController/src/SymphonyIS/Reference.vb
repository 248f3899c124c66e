' Defines six data classes that carry job header prompts, job and vendor records, notification
' recipients, queued transactions and job types between this program and the XML web service in
' the SymphonyIS namespace. Each class is only private backing fields behind public read/write
' properties, with no logic, validation or shared state, so properties may be set and read in any
' order. XmlSerializer reads and writes these public properties, using each property name as the
' element name and the XmlType namespace given on every class, so names and types here form the
' wire contract. Because every class is Partial, other declarations of the same class can add
' members alongside these.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyIS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class JobHeaderInfoItem
        
        ''' <summary>
        ''' All five JobHeaderInfoItem fields are strings that start as Nothing, and XmlSerializer
        ''' leaves a Nothing string out of the XML rather than writing an empty element, so a reader
        ''' cannot tell an unset value from a missing one.
        ''' </summary>
        Private tableField As String
        
        Private fieldField As String
        
        Private promptField As String
        
        Private fieldTypeField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' The property name, not the backing field, becomes the XML element name, so renaming
        ''' Table or any sibling property changes what is sent and what can be read back.
        ''' </summary>
        Public Property Table() As String
            Get
                Return Me.tableField
            End Get
            Set
                Me.tableField = value
            End Set
        End Property
        
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        Public Property Prompt() As String
            Get
                Return Me.promptField
            End Get
            Set
                Me.promptField = value
            End Set
        End Property
        
        Public Property FieldType() As String
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside a Set block the lower-case value names the implicit setter parameter,
                ' which shadows the property Value here, so this line stores the incoming string
                ' rather than reading the property back.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class GCSJobRecord
        
        ''' <summary>
        ''' GCSJobRecord mixes string identifiers with one numeric status; the string fields follow
        ''' the same Nothing-is-omitted rule as the header item.
        ''' </summary>
        Private jobIdField As String
        
        ''' <summary>
        ''' Integer is a value type, so the status is always written, as 0 if never set, and a
        ''' record whose status was never assigned is indistinguishable in the XML from one set to
        ''' 0.
        ''' </summary>
        Private jobStatusField As Integer
        
        Private costCenterField As String
        
        Private companyCodeField As String
        
        Private projectCodeField As String
        
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deserializing an element whose text is not a valid integer, such as "Open", makes
        ''' XmlSerializer throw instead of storing the text, unlike the string JobStatus on
        ''' GCSVendorRecord.
        ''' </summary>
        Public Property JobStatus() As Integer
            Get
                Return Me.jobStatusField
            End Get
            Set
                Me.jobStatusField = value
            End Set
        End Property
        
        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
        Public Property CompanyCode() As String
            Get
                Return Me.companyCodeField
            End Get
            Set
                Me.companyCodeField = value
            End Set
        End Property
        
        Public Property ProjectCode() As String
            Get
                Return Me.projectCodeField
            End Get
            Set
                Me.projectCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class GCSVendorRecord
        
        ''' <summary>
        ''' The Serializable attribute makes runtime serialization work from these private fields,
        ''' so renaming a field alters that form even though the XML output, which follows the
        ''' properties, stays the same.
        ''' </summary>
        Private jobIdField As String
        
        ''' <summary>
        ''' Both cost fields are Decimal, so they default to 0 and are always written; an estimate
        ''' never supplied looks the same as one of zero cost.
        ''' </summary>
        Private costEstimateField As Decimal
        
        Private costFinalField As Decimal
        
        Private jobStatusField As String
        
        Private vendorJobIdField As String
        
        ''' <summary>
        ''' Delivery and payment dates are kept as plain strings, so whatever text arrives is stored
        ''' unparsed and unchecked, and callers comparing or sorting them must parse them first.
        ''' </summary>
        Private deliveryDateEstimateField As String
        
        Private deliveryDateActualField As String
        
        Private vendorNotesField As String
        
        Private jobPaymentDateField As String
        
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        Public Property CostEstimate() As Decimal
            Get
                Return Me.costEstimateField
            End Get
            Set
                Me.costEstimateField = value
            End Set
        End Property
        
        Public Property CostFinal() As Decimal
            Get
                Return Me.costFinalField
            End Get
            Set
                Me.costFinalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here JobStatus is a string, while GCSJobRecord.JobStatus is an Integer, so copying a
        ''' status between the two record types needs an explicit conversion, for example Integer 3
        ''' to "3".
        ''' </summary>
        Public Property JobStatus() As String
            Get
                Return Me.jobStatusField
            End Get
            Set
                Me.jobStatusField = value
            End Set
        End Property
        
        Public Property VendorJobId() As String
            Get
                Return Me.vendorJobIdField
            End Get
            Set
                Me.vendorJobIdField = value
            End Set
        End Property
        
        Public Property DeliveryDateEstimate() As String
            Get
                Return Me.deliveryDateEstimateField
            End Get
            Set
                Me.deliveryDateEstimateField = value
            End Set
        End Property
        
        Public Property DeliveryDateActual() As String
            Get
                Return Me.deliveryDateActualField
            End Get
            Set
                Me.deliveryDateActualField = value
            End Set
        End Property
        
        Public Property VendorNotes() As String
            Get
                Return Me.vendorNotesField
            End Get
            Set
                Me.vendorNotesField = value
            End Set
        End Property
        
        Public Property JobPaymentDate() As String
            Get
                Return Me.jobPaymentDateField
            End Get
            Set
                Me.jobPaymentDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class NotificationItem
        
        ''' <summary>
        ''' The upper-case property names below become element names verbatim, and XML matching is
        ''' case-sensitive, so renaming SITE to Site would stop an element named SITE from binding.
        ''' </summary>
        Private sITEField As String
        
        Private mETHODField As String
        
        Private fULL_NAMEField As String
        
        Private eMAILField As String
        
        ''' <summary>
        ''' Each NotificationItem property is an independent string; nothing ties SITE, METHOD,
        ''' FULL_NAME and EMAIL together or checks their contents.
        ''' </summary>
        Public Property SITE() As String
            Get
                Return Me.sITEField
            End Get
            Set
                Me.sITEField = value
            End Set
        End Property
        
        Public Property METHOD() As String
            Get
                Return Me.mETHODField
            End Get
            Set
                Me.mETHODField = value
            End Set
        End Property
        
        Public Property FULL_NAME() As String
            Get
                Return Me.fULL_NAMEField
            End Get
            Set
                Me.fULL_NAMEField = value
            End Set
        End Property
        
        Public Property EMAIL() As String
            Get
                Return Me.eMAILField
            End Get
            Set
                Me.eMAILField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class TransactionItem
        
        ''' <summary>
        ''' TransactionItem mixes value types (Integer, Guid, Date) that are always serialized with
        ''' strings that are dropped when Nothing.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' As a Guid is a value type, TRANID is written even when never assigned, holding the Guid
        ''' default; only deliberate assignment gives it a meaningful identifier.
        ''' </summary>
        Private tRANIDField As Guid
        
        Private tRAN_SITEField As String
        
        Private tRAN_SERVICEField As String
        
        Private tRAN_OWNERField As String
        
        ''' <summary>
        ''' TRAN_ROW is a second, separate Guid; the class keeps no rule linking it to TRANID or to
        ''' the integer ID.
        ''' </summary>
        Private tRAN_ROWField As Guid
        
        Private tRAN_TYPEField As String
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, which is still written, so a queued time that was
        ''' never set appears in the XML as that minimum date.
        ''' </summary>
        Private tRAN_QUEUEDField As Date
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property TRANID() As Guid
            Get
                Return Me.tRANIDField
            End Get
            Set
                Me.tRANIDField = value
            End Set
        End Property
        
        Public Property TRAN_SITE() As String
            Get
                Return Me.tRAN_SITEField
            End Get
            Set
                Me.tRAN_SITEField = value
            End Set
        End Property
        
        Public Property TRAN_SERVICE() As String
            Get
                Return Me.tRAN_SERVICEField
            End Get
            Set
                Me.tRAN_SERVICEField = value
            End Set
        End Property
        
        Public Property TRAN_OWNER() As String
            Get
                Return Me.tRAN_OWNERField
            End Get
            Set
                Me.tRAN_OWNERField = value
            End Set
        End Property
        
        Public Property TRAN_ROW() As Guid
            Get
                Return Me.tRAN_ROWField
            End Get
            Set
                Me.tRAN_ROWField = value
            End Set
        End Property
        
        Public Property TRAN_TYPE() As String
            Get
                Return Me.tRAN_TYPEField
            End Get
            Set
                Me.tRAN_TYPEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime and its Kind affects the text: a Utc value
        ''' gets a Z suffix, a Local value gets an offset and an Unspecified value gets neither,
        ''' which matters if sender and receiver are in different time zones.
        ''' </summary>
        Public Property TRAN_QUEUED() As Date
            Get
                Return Me.tRAN_QUEUEDField
            End Get
            Set
                Me.tRAN_QUEUEDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class JobTypeItem
        
        ''' <summary>
        ''' JobTypeItem holds four strings and one Boolean; only Enabled has a value that is always
        ''' present in the XML.
        ''' </summary>
        Private jobTypeField As String
        
        Private displayNameField As String
        
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so a JobTypeItem built without setting Enabled serializes as
        ''' false and reads as disabled.
        ''' </summary>
        Private enabledField As Boolean
        
        Public Property JobType() As String
            Get
                Return Me.jobTypeField
            End Get
            Set
                Me.jobTypeField = value
            End Set
        End Property
        
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enabled is written as the XML text true or false, and an incoming element holding other
        ''' text such as "yes" makes deserialization fail.
        ''' </summary>
        Public Property Enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
            End Set
        End Property
    End Class
End Namespace
