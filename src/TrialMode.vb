Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports system.IO


Public Class TrialMode

    Private cmd As New OleDb.OleDbCommand
    Private da As New OleDb.OleDbDataAdapter
    Private da1 As New OleDb.OleDbDataAdapter
    Private sql, sql2 As String
#Region " LICENSE VERIFICATION "

    Private Const MyProductName As String = "IxvoTra"
    Private Function IsKeyValid(
                         ByVal KeyCode As Object, ByRef UserName As Object, _
                         ByRef ProdName As String) As Boolean
        Dim bReturn As Boolean = False
        Dim DKey, HKey As String
        'Decode Base32 licensekey
        DKey = StrFuncs.Base32Dec(StrFuncs.RemoveDashes(KeyCode))
        'Convert license key to Hex string 
        HKey = StrFuncs.BinStrToHexStr(DKey)
        ' The product name is the serial text followed by MyProductName, so the serial "10405979"
        ' gives "10405979IxvoTra".
        bReturn = KeyCodes.ValidateKeyCode(HKey, UserName, ProdName + MyProductName)

        'Return Validation result
        Return bReturn
    End Function

    Private Function GetKeyFeat(
                         ByVal KeyCode As Object, ByRef UserName As Object, _
                         ByRef ProdName As String) As Integer
        Dim KeyFeat As Integer
        Dim DKey, HKey As String
        Dim bReturn As Object = False
        'Decode Base32 licensekey
        DKey = StrFuncs.Base32Dec(StrFuncs.RemoveDashes(KeyCode))
        'Get features if licensekey is valid
        If Len(DKey) <> 16 Then
            KeyFeat = 0
        Else
            'Convert license key to Hex string 
            HKey = StrFuncs.BinStrToHexStr(DKey)

            KeyFeat = KeyCodes.ExtractKeyFBits(HKey, UserName, ProdName + MyProductName)
        End If

        'Return feature setting
        Return KeyFeat
    End Function


#End Region
    Private Sub TrialMode_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MsgBox("Are you sure to exit", MsgBoxStyle.YesNo, "Exit") = MsgBoxResult.Yes Then
            User.Close()
            IxvoTraPOS.Close()
            Return
        End If
        e.Cancel = True

    End Sub

    Private Sub TrialMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Stat.Text = "Enter Registration Information"
    End Sub

    Public Sub fade_in()
        Dim opaque As Double
        opaque = 0.0
        Do Until opaque > 1.1
            Me.Opacity = opaque
            Me.Refresh()
            Threading.Thread.Sleep(100)
            opaque += 0.1

        Loop
    End Sub
    Public Sub fade_out()
        Dim opaque As Integer
        opaque = 90
        ' Opacity steps from 0.9 down to 0.1 in 50 ms steps and never reaches 0.
        Do Until opaque < 10
            Me.Opacity = opaque / 100
            Me.Refresh()
            Threading.Thread.Sleep(50)
            opaque -= 10
        Loop

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim KeyVal As String
        Dim UsrName, SName As String
        Dim ky As Object
        Dim dt As DataTable
        UsrName = Trim(UName.Text)
        SName = Trim(SerNo.Text)
        KeyVal = Trim(LKey.Text)
        ' The serial number is passed as the product name, so editing SerNo changes which keys
        ' pass.
        If IsKeyValid(KeyVal, UsrName, SName) Then
            ky = GetKeyFeat(KeyVal, UsrName, SName)
            Stat.Text = "Key Validated."
        Else
            Stat.Text = "Invalid Key.  Please try again!"
            Stat.BackColor = Color.DarkGreen

        End If
        ' Saving depends on this exact status text, so it must match the text set on a valid key
        ' or a valid key is never stored.
        If Stat.Text = "Key Validated." Then

            dt = New DataTable

            ' Single quotes are doubled so the name and key stay inside their SQL literals. The
            ' update has no WHERE, so it sets every Settings row.
            Save.IxvoTraupdate("UPDATE Settings SET BusinessName='" & Replace(UName.Text, "'", "''") & "', KeyCode='" & Replace(LKey.Text, "'", "''") & "', RegStatus='True'")


        End If
        ' Hiding does not raise FormClosing, so the exit prompt is skipped whatever the result.
        Me.Hide()

    End Sub
    Private Sub CheckCode(ByVal sql As String)
        Try
            Publicvariables.con.Open()
            With cmd
                .Connection = Publicvariables.con
                .CommandText = sql
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        Publicvariables.con.Close()
        da.Dispose()
    End Sub


End Class
