Imports System.Data.OleDb

Module Publicvariables
    ''' <summary>
    ''' A single connection shared by every caller, taken from IxvoTradb.IxvoTraconn when the
    ''' module is first used.
    ''' </summary>
    Public con As OleDbConnection = IxvoTradb.IxvoTraconn

End Module
