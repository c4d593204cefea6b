Imports System.Data.OleDb

Module Publicvariables
    ''' <summary>
    ''' A single connection shared by every caller, taken from IxvoTradb.IxvoTraconn when the
    ''' module is first used.
    ''' </summary>
    Public con As OleDbConnection = IxvoTradb.IxvoTraconn

    ''' <summary>
    ''' The escape character that starts the receipt printer's control codes (POS.vb).
    ''' </summary>
    Public Const vbEsc As String = ChrW(27)

End Module
