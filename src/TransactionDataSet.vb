''' <summary>
''' What the Transaction2, Transactions and DatastoreDataSet7 data sets share: a data set holding
''' the Transaction table, which their TransactionTableAdapter fills with the day's lines.
''' </summary>
Public Class TransactionDataSet
    Inherits DataSet

    Public ReadOnly Property Transaction As DataTable

    Public Sub New()
        Transaction = Tables.Add("Transaction")
    End Sub
End Class

Public Class TransactionTableAdapter
    Inherits DatastoreTableAdapter

    Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
        Return FillFrom(dataTable, "SELECT ID, ItemID, CategoryID, Description, Location, Qty, Price, Amount, Status, TableNo, UserID, DateAdded, ReceiptNo, AccCode FROM [Transaction] ORDER BY UserID, ReceiptNo, ID")
    End Function
End Class

Public Class Transaction2
    Inherits TransactionDataSet
End Class

Public Class Transactions
    Inherits TransactionDataSet
End Class

Public Class DatastoreDataSet7
    Inherits TransactionDataSet
End Class

Namespace Transaction2TableAdapters
    Public Class TransactionTableAdapter
        Inherits Global.QuataTia.TransactionTableAdapter
    End Class
End Namespace

Namespace TransactionsTableAdapters
    Public Class TransactionTableAdapter
        Inherits Global.QuataTia.TransactionTableAdapter
    End Class
End Namespace

Namespace DatastoreDataSet7TableAdapters
    Public Class TransactionTableAdapter
        Inherits Global.QuataTia.TransactionTableAdapter
    End Class
End Namespace
