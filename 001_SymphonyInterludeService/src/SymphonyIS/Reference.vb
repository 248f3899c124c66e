' Six plain data classes that XmlSerializer maps to and from XML messages, with each type placed
' in the XML namespace named by its XmlType attribute. Each class keeps one private backing field
' per public property, and each accessor only reads or writes that field, with no validation,
' conversion or events. Whatever a caller or the deserializer stores therefore comes back
' unchanged. None of the classes refers to another, and the shown code needs no call order: an
' instance is filled before it is sent or by reading a reply, then read. XML element names come
' from the property names, so renaming a property changes the message format.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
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
        ''' Each field backs exactly one property. Because of the Serializable attribute, runtime
        ''' serialization copies these private fields by name, so renaming one changes that stored
        ''' form even though the XML, which uses property names, stays the same.
        ''' </summary>
        Private tableField As String
        
        Private fieldField As String
        
        Private promptField As String
        
        Private fieldTypeField As String
        
        ''' <summary>
        ''' Value is held as text like every field in this class, so whatever kind FieldType
        ''' suggests, nothing here converts or checks it; parsing is left to the caller.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        Public Property Table() As String
            Get
                Return Me.tableField
            End Get
            Set
                ' The setter stores whatever is assigned, null included; XmlSerializer leaves a
                ' null string property out of the XML rather than writing an empty element.
                Me.tableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Prompt() As String
            Get
                Return Me.promptField
            End Get
            Set
                Me.promptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FieldType() As String
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' VB names ignore case, yet inside this Set block 'value' binds to the setter's
                ' implicit parameter, not to the Value property, so this stores the incoming value
                ' instead of calling the property again.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class GCSJobRecord
        
        Private jobIdField As String
        
        ''' <summary>
        ''' JobStatus is an Integer here but a String in GCSVendorRecord. With Option Strict Off,
        ''' assigning one to the other compiles and converts implicitly, failing at run time when
        ''' the text is not a number, such as "Open".
        ''' </summary>
        Private jobStatusField As Integer
        
        Private costCenterField As String
        
        Private companyCodeField As String
        
        Private projectCodeField As String
        
        '''<remarks/>
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobStatus() As Integer
            Get
                ' As a value type this reads 0 when never set or when the element is absent from
                ' the XML, which cannot be told apart from an explicit 0.
                Return Me.jobStatusField
            End Get
            Set
                Me.jobStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyCode() As String
            Get
                Return Me.companyCodeField
            End Get
            Set
                Me.companyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProjectCode() As String
            Get
                Return Me.projectCodeField
            End Get
            Set
                Me.projectCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class GCSVendorRecord
        
        Private jobIdField As String
        
        ''' <summary>
        ''' Decimal keeps amounts exact in base ten and keeps scale, so 1.10 is written as 1.10
        ''' rather than 1.1. Like the other value-type fields, it defaults to 0 and is always
        ''' written, because the class has no matching Specified flag to leave it out.
        ''' </summary>
        Private costEstimateField As Decimal
        
        Private costFinalField As Decimal
        
        Private jobStatusField As String
        
        Private vendorJobIdField As String
        
        ''' <summary>
        ''' The delivery and payment dates are plain strings, so no date format is enforced or
        ''' parsed here. Comparing or sorting them needs conversion by the caller, and text order
        ''' follows date order only when every value uses one fixed layout.
        ''' </summary>
        Private deliveryDateEstimateField As String
        
        Private deliveryDateActualField As String
        
        Private vendorNotesField As String
        
        Private jobPaymentDateField As String
        
        '''<remarks/>
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CostEstimate() As Decimal
            Get
                Return Me.costEstimateField
            End Get
            Set
                ' No check ties CostEstimate to CostFinal; either may be 0, negative or larger
                ' than the other.
                Me.costEstimateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CostFinal() As Decimal
            Get
                Return Me.costFinalField
            End Get
            Set
                Me.costFinalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobStatus() As String
            Get
                ' This status is free text, unlike the Integer JobStatus in GCSJobRecord, so any
                ' string is accepted as is.
                Return Me.jobStatusField
            End Get
            Set
                Me.jobStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VendorJobId() As String
            Get
                Return Me.vendorJobIdField
            End Get
            Set
                Me.vendorJobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryDateEstimate() As String
            Get
                Return Me.deliveryDateEstimateField
            End Get
            Set
                Me.deliveryDateEstimateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryDateActual() As String
            Get
                Return Me.deliveryDateActualField
            End Get
            Set
                Me.deliveryDateActualField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VendorNotes() As String
            Get
                Return Me.vendorNotesField
            End Get
            Set
                Me.vendorNotesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobPaymentDate() As String
            Get
                Return Me.jobPaymentDateField
            End Get
            Set
                Me.jobPaymentDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class NotificationItem
        
        ''' <summary>
        ''' Only the property names reach the XML, and XML names are case-sensitive, so SITE,
        ''' METHOD, FULL_NAME and EMAIL must keep their exact capitals and underscore to match
        ''' incoming elements.
        ''' </summary>
        Private sITEField As String
        
        Private mETHODField As String
        
        Private fULL_NAMEField As String
        
        Private eMAILField As String
        
        '''<remarks/>
        Public Property SITE() As String
            Get
                Return Me.sITEField
            End Get
            Set
                Me.sITEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property METHOD() As String
            Get
                Return Me.mETHODField
            End Get
            Set
                Me.mETHODField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FULL_NAME() As String
            Get
                Return Me.fULL_NAMEField
            End Get
            Set
                Me.fULL_NAMEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EMAIL() As String
            Get
                Return Me.eMAILField
            End Get
            Set
                ' The address is stored exactly as given, with no format check.
                Me.eMAILField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class TransactionItem
        
        ''' <summary>
        ''' ID is a plain Integer that defaults to 0, while TRANID and TRAN_ROW are Guids that
        ''' XmlSerializer writes and reads in their hyphenated text form.
        ''' </summary>
        Private idField As Integer
        
        Private tRANIDField As System.Guid
        
        Private tRAN_SITEField As String
        
        Private tRAN_SERVICEField As String
        
        Private tRAN_OWNERField As String
        
        ''' <summary>
        ''' A reply whose TRAN_ROW text is not a valid Guid makes deserialization fail, rather than
        ''' leaving this field at its default.
        ''' </summary>
        Private tRAN_ROWField As System.Guid
        
        Private tRAN_TYPEField As String
        
        ''' <summary>
        ''' TRAN_QUEUED is written as an xs:dateTime, and the Date's Kind decides the suffix: Utc
        ''' adds Z, Local adds the machine's offset, and Unspecified adds none. Two values for the
        ''' same instant can therefore serialize differently.
        ''' </summary>
        Private tRAN_QUEUEDField As Date
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRANID() As System.Guid
            Get
                Return Me.tRANIDField
            End Get
            Set
                Me.tRANIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRAN_SITE() As String
            Get
                Return Me.tRAN_SITEField
            End Get
            Set
                Me.tRAN_SITEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRAN_SERVICE() As String
            Get
                Return Me.tRAN_SERVICEField
            End Get
            Set
                Me.tRAN_SERVICEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRAN_OWNER() As String
            Get
                Return Me.tRAN_OWNERField
            End Get
            Set
                Me.tRAN_OWNERField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRAN_ROW() As System.Guid
            Get
                Return Me.tRAN_ROWField
            End Get
            Set
                Me.tRAN_ROWField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRAN_TYPE() As String
            Get
                Return Me.tRAN_TYPEField
            End Get
            Set
                Me.tRAN_TYPEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRAN_QUEUED() As Date
            Get
                Return Me.tRAN_QUEUEDField
            End Get
            Set
                ' The setter keeps the Kind it is given, so converting to one Kind before
                ' assigning keeps the written text consistent.
                Me.tRAN_QUEUEDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/Symphony/SymphonyIntegrationService")>  _
    Partial Public Class JobTypeItem
        
        Private jobTypeField As String
        
        Private displayNameField As String
        
        Private titleField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Enabled reads False unless set, so an item whose XML lacks the element looks disabled.
        ''' On read, the texts true, false, 1 and 0 are accepted.
        ''' </summary>
        Private enabledField As Boolean
        
        '''<remarks/>
        Public Property JobType() As String
            Get
                Return Me.jobTypeField
            End Get
            Set
                ' JobType, DisplayName, Title and Description are separate unchecked strings;
                ' nothing here keeps them unique or non-empty.
                Me.jobTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                ' Setting Enabled only flips the stored flag; nothing else in the class reacts to
                ' it.
                Me.enabledField = value
            End Set
        End Property
    End Class
End Namespace
