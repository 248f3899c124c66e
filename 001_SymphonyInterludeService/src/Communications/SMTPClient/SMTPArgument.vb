#Region "Imports"
Imports System.Net.Mail
Imports System.Web
Imports System.Security.Cryptography.X509Certificates
Imports Zalrano.LEA.Controls.CPSMTPClient
Imports Zalrano.LEA

#End Region

Namespace Communications.SMTPClient
''' <summary>
''' EventArgs carrying a message text.
''' </summary>
Public Class SMTPArgument
	Inherits EventArgs
	''' <summary>
	''' The constructor always overwrites this empty default, so passing Nothing leaves Message as
	''' Nothing.
	''' </summary>
	Private mvarMessage As String = ""

	''' <summary>
	''' The message text.
	''' </summary>
	Public ReadOnly Property Message() As String
		Get
			Return Me.mvarMessage
		End Get
	End Property


	''' <summary>
	''' The text is set only here and cannot change afterwards.
	''' </summary>
	Public Sub New(ByVal mssg As String)
		mvarMessage = mssg
	End Sub
End Class
End Namespace
