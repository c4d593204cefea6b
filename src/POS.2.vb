' Prints a receipt on a thermal printer as raw text lines mixed with Chr(27) control sequences,
' through the prn object and the shared PrinterName. StartPrint must run first because it sets
' PrinterName. The section printers then run in order: header, semi-header, body, totals and
' footer. EndPrint closes the job. PrintHeader and PrintFooter read the Settings table through the
' shared con, cmd and da fields, so they overwrite sql and cmd, and every line goes out through
' Print.
Imports System.Data.OleDb
Partial Public Class POS
    Inherits System.Windows.Forms.Form

#Region "Thermal Printer"
    Sub StartPrint()
        ' PrinterName is read from the text box only here, so editing the box mid-receipt takes
        ' effect at the next StartPrint.
        PrinterName = txtPrinterN.Text
        prn.OpenPrint(PrinterName)
    End Sub

    Sub PrintHeader()
        sql = "SELECT BusinessName, Address2, City, Phone, Email FROM Settings"
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' The connection is closed before filling because the adapter's Fill opens a closed
        ' connection itself and closes it again.
        con.Close()
        da.Dispose()
        Dim ds As New DataTable
        Try
            da.SelectCommand = cmd
            da.Fill(ds)
            ' Only the first Settings row is used; if the table is empty, Rows(0) throws and the
            ' catch shows a message instead of printing the header.
            Print((Chr(27) & "!" & Chr(0) & vbCr & Chr(27) & "c6" & Chr(1) & Chr(27) & "R3" & vbCrLf & Chr(27) & "a1") + ds.Rows(0)(0))
            Print(ds.Rows(0)(1) & ", " & ds.Rows(0)(2))
            Print(ds.Rows(0)(3) & ", " & ds.Rows(0)(4))
            PrintDashes()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Sub PrintSemiHeader()
        Print("Emp: " & User.txtUsername.Text & "  Chk:" & txtReceiptNo.Text & " ")
        PrintDashes()
    End Sub

    Sub PrintSemiHeader1()
        Print("Description   Qty:   Amount")
    End Sub

    Sub PrintBody()
        Dim price As String
        Dim amount As String
        Dim qty As String
        Dim des As String

        For Each row As DataGridViewRow In ItemGridView.Rows
            des = row.Cells(0).Value.ToString
            qty = row.Cells(1).Value.ToString
            price = row.Cells(2).Value.ToString
            amount = row.Cells(3).Value.ToString
            Print(Chr(27) & "!" & Chr(0) & vbCr & Chr(27) & "c6" & Chr(1) & Chr(27) & "R3" & vbCrLf & Chr(27) & "a2" & price & "  " & qty & "     " & amount)
        Next
        PrintDashes()
    End Sub

    Sub PrintSemiBody()
        ' Val converts the box text to a number, so "12.50" prints as 12.5 and non-numeric text
        ' prints as 0.
        Print(Chr(27) & "!" & Chr(0) & vbCr & Chr(27) & "c6" & Chr(1) & Chr(27) & "R3" & vbCrLf & Chr(27) & "a2" & "Subtotal:    " & Val(txtSubTotal.Text) & "")
        Print(Chr(27) & "!" & Chr(0) & vbCr & Chr(27) & "c6" & Chr(1) & Chr(27) & "R3" & vbCrLf & Chr(27) & "a2" & "Total Tax:   " & Val(txtTaxTotal.Text) & "")
        Print(Chr(27) & "!" & Chr(0) & vbCr & Chr(27) & "c6" & Chr(1) & Chr(27) & "R3" & vbCrLf & Chr(27) & "a2" & "Grand Total: " & Val(txtTotal.Text) & "")
        PrintDashes()
    End Sub

    Sub PrintFooter()
        sql = "SELECT Message FROM Settings"
        Try
            con.Open()
            With cmd
                .Connection = con
                .CommandText = sql
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        con.Close()
        da.Dispose()
        Dim ds As New DataTable
        Try
            da.SelectCommand = cmd
            da.Fill(ds)
            Print(eCentre + ds.Rows(0)(0) & "" & "!" & Chr(27) & "a0")
            Print(vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & Chr(27) & "i" & vbCrLf & Chr(27) & "@" & Chr(27) & "p" & Chr(0) & ".}")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Public Sub Print(ByVal [Line] As String)
        ' Each call sends one string plus a line feed straight to the named printer, so callers
        ' embed any control sequences in the text itself.
        prn.SendStringToPrinter(PrinterName, (Line & ControlChars.Lf))
    End Sub

    Public Sub PrintDashes()
        ' PadRight extends the single dash to 42 dashes, drawing one fixed-width separator line.
        Print(Chr(27) & "a0" & Chr(27) & "!" & Chr(0) & "-".PadRight(42, "-"c))
    End Sub

    Sub EndPrint()
        prn.ClosePrint()
    End Sub
#End Region

End Class
