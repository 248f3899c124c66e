Option Strict On
Option Explicit On


Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
    End Class
    
End Namespace
