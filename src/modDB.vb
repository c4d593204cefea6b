' Supplies data access for the Jet database. A factory returns a new, unopened OLE DB connection
' to Datastore.mdb under the application's data directory, and a LINQ DataContext subclass passes
' each constructor through to the base class.
Imports System.Data.OleDb
Imports System.Reflection
Module IxvoTradb

    Public Function IxvoTraconn() As OleDbConnection
        Dim Conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Datastore.mdb")
        Return Conn
    End Function

End Module


Public Class IxvoTraDataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared by the constructors that take no mapping source, so mappings come from attributes on
    ''' the entity classes.
    ''' </summary>
    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New(ByVal connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub
End Class
