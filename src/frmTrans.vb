''' <summary>
''' Declares the frmTrans class; no members are defined in it here.
''' </summary>
Public Class frmTrans
End Class
