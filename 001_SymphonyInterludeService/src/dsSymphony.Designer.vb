' Stands in for the typed DataSet dsSymphony (dsSymphony.xsd and its generated dsSymphony.Designer.vb),
' which no piece of the project holds. Only what its callers use (ArchiverClass, EmailNotifications,
' SymphonyCommunication): the Transactions, PasswordReset and Notifications tables with their typed
' rows, NewRow giving the typed row, AddPasswordResetRow and AddNotificationsRow.
Option Strict Off
Option Explicit On

Partial Public Class dsSymphony
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Transactions"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TransactionID", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Site", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Owner", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Service", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TransactionRow", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TransactionType", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Queued", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Attempts", GetType(String)))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransactionsRow(builder)
        End Function
    End Class
    
    Partial Public Class TransactionsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property TransactionID() As String
            Get
                Return CType(Me("TransactionID"),String)
            End Get
            Set
                Me("TransactionID") = value
            End Set
        End Property
        
        Public Property Site() As String
            Get
                Return CType(Me("Site"),String)
            End Get
            Set
                Me("Site") = value
            End Set
        End Property
        
        Public Property Owner() As String
            Get
                Return CType(Me("Owner"),String)
            End Get
            Set
                Me("Owner") = value
            End Set
        End Property
        
        Public Property Service() As String
            Get
                Return CType(Me("Service"),String)
            End Get
            Set
                Me("Service") = value
            End Set
        End Property
        
        Public Property TransactionRow() As String
            Get
                Return CType(Me("TransactionRow"),String)
            End Get
            Set
                Me("TransactionRow") = value
            End Set
        End Property
        
        Public Property TransactionType() As String
            Get
                Return CType(Me("TransactionType"),String)
            End Get
            Set
                Me("TransactionType") = value
            End Set
        End Property
        
        Public Property Queued() As String
            Get
                Return CType(Me("Queued"),String)
            End Get
            Set
                Me("Queued") = value
            End Set
        End Property
        
        Public Property Attempts() As String
            Get
                Return CType(Me("Attempts"),String)
            End Get
            Set
                Me("Attempts") = value
            End Set
        End Property
    End Class
    
    Partial Public Class PasswordResetDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PasswordReset"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UID", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PWD", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FIRST_NAME", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Last_Name", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Email", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("RGUID", GetType(String)))
        End Sub
        
        Public Sub AddPasswordResetRow(ByVal row As PasswordResetRow)
            Me.Rows.Add(row)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PasswordResetRow(builder)
        End Function
    End Class
    
    Partial Public Class PasswordResetRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property UID() As String
            Get
                Return CType(Me("UID"),String)
            End Get
            Set
                Me("UID") = value
            End Set
        End Property
        
        Public Property PWD() As String
            Get
                Return CType(Me("PWD"),String)
            End Get
            Set
                Me("PWD") = value
            End Set
        End Property
        
        Public Property FIRST_NAME() As String
            Get
                Return CType(Me("FIRST_NAME"),String)
            End Get
            Set
                Me("FIRST_NAME") = value
            End Set
        End Property
        
        Public Property Last_Name() As String
            Get
                Return CType(Me("Last_Name"),String)
            End Get
            Set
                Me("Last_Name") = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return CType(Me("Email"),String)
            End Get
            Set
                Me("Email") = value
            End Set
        End Property
        
        Public Property RGUID() As String
            Get
                Return CType(Me("RGUID"),String)
            End Get
            Set
                Me("RGUID") = value
            End Set
        End Property
    End Class
    
    Partial Public Class NotificationsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Notifications"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SendTo", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("JobNo", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Requested", GetType(Date)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Requested_By", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Source", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ChargeCode", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Due", GetType(Date)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SLA", GetType(Decimal)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SLA_Date", GetType(Date)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Completed", GetType(String)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Updated", GetType(Date)))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Updated_By", GetType(String)))
        End Sub
        
        Public Sub AddNotificationsRow(ByVal row As NotificationsRow)
            Me.Rows.Add(row)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NotificationsRow(builder)
        End Function
    End Class
    
    Partial Public Class NotificationsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        Public Property SendTo() As String
            Get
                Return CType(Me("SendTo"),String)
            End Get
            Set
                Me("SendTo") = value
            End Set
        End Property
        
        Public Property JobNo() As String
            Get
                Return CType(Me("JobNo"),String)
            End Get
            Set
                Me("JobNo") = value
            End Set
        End Property
        
        Public Property Requested() As Date
            Get
                Return CType(Me("Requested"),Date)
            End Get
            Set
                Me("Requested") = value
            End Set
        End Property
        
        Public Property Requested_By() As String
            Get
                Return CType(Me("Requested_By"),String)
            End Get
            Set
                Me("Requested_By") = value
            End Set
        End Property
        
        Public Property Source() As String
            Get
                Return CType(Me("Source"),String)
            End Get
            Set
                Me("Source") = value
            End Set
        End Property
        
        Public Property ChargeCode() As String
            Get
                Return CType(Me("ChargeCode"),String)
            End Get
            Set
                Me("ChargeCode") = value
            End Set
        End Property
        
        Public Property Due() As Date
            Get
                Return CType(Me("Due"),Date)
            End Get
            Set
                Me("Due") = value
            End Set
        End Property
        
        Public Property SLA() As Decimal
            Get
                Return CType(Me("SLA"),Decimal)
            End Get
            Set
                Me("SLA") = value
            End Set
        End Property
        
        Public Property SLA_Date() As Date
            Get
                Return CType(Me("SLA_Date"),Date)
            End Get
            Set
                Me("SLA_Date") = value
            End Set
        End Property
        
        Public Property Completed() As String
            Get
                Return CType(Me("Completed"),String)
            End Get
            Set
                Me("Completed") = value
            End Set
        End Property
        
        Public Property Updated() As Date
            Get
                Return CType(Me("Updated"),Date)
            End Get
            Set
                Me("Updated") = value
            End Set
        End Property
        
        Public Property Updated_By() As String
            Get
                Return CType(Me("Updated_By"),String)
            End Get
            Set
                Me("Updated_By") = value
            End Set
        End Property
    End Class
End Class
