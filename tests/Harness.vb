Imports System.IO
Imports System.Reflection
Imports QuataTia.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a fresh database in its own folder and answers the dialogs the program
''' opens, keeping what each of them said.
''' </summary>
Public MustInherit Class Harness
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "quatatia-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Said As New List(Of String)
    ''' <summary>
    ''' What to do, once, in the next dialog of a form type instead of closing it.
    ''' </summary>
    Protected ReadOnly Within As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly handled As New HashSet(Of Form)

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.SetEnvironmentVariable("QUATATIA_SPOOL", Folder)
    End Sub

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs an action; every modal dialog it opens is read and closed with the given answer.
    ''' </summary>
    Protected Sub Answering(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If handled.Contains(f) Then
                                       ElseIf f.Modal AndAlso Within.ContainsKey(f.GetType()) Then
                                           Dim handler As Action(Of Form) = Within(f.GetType())
                                           Within.Remove(f.GetType())
                                           handled.Add(f)
                                           f.BeginInvoke(Sub()
                                                             handler(f)
                                                             handled.Remove(f)
                                                         End Sub)
                                       ElseIf f.Modal AndAlso f.Visible Then
                                           Said.Add(DialogText(f))
                                           f.DialogResult = answer
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
    End Sub

    Private Shared Function DialogText(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return f.Text
    End Function

    ''' <summary>
    ''' Reads the database through the program's own connection.
    ''' </summary>
    Protected Function Query(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Dim conn As Common.DbConnection = QuataTia.IxvoTradb.IxvoTraconn()
        conn.Open()
        Try
            Dim cmd As Common.DbCommand = conn.CreateCommand()
            cmd.CommandText = sql
            dt.Load(cmd.ExecuteReader())
        Finally
            conn.Close()
        End Try
        Return dt
    End Function

    Protected Sub Execute(ByVal sql As String)
        QuataTia.Save.IxvoTrainsert(sql)
    End Sub

    ''' <summary>
    ''' Shows a form as the program does and lets its Load run.
    ''' </summary>
    Protected Function Opened(Of T As Form)(ByVal f As T) As T
        Answering(Sub()
                      f.Show()
                      Application.DoEvents()
                  End Sub)
        Return f
    End Function

    ''' <summary>
    ''' Clicks a grid cell as a user would: it becomes the current cell, then CellClick is raised.
    ''' </summary>
    Protected Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal column As Integer = 0)
        Answering(Sub() CellClick(grid, row, column))
    End Sub

    Protected Shared Sub CellClick(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal column As Integer = 0)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Dim onCellClick As MethodInfo = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        onCellClick.Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    Protected Sub Click(ByVal button As Button, Optional ByVal answer As DialogResult = DialogResult.OK)
        Answering(Sub() button.PerformClick(), answer)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each field As FieldInfo In GetType(MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.Instance)
            Dim f As Form = TryCast(field.GetValue(Forms), Form)
            If f IsNot Nothing Then f.Dispose()
            field.SetValue(Forms, Nothing)
        Next
    End Sub
End Class
