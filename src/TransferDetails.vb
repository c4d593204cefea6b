' Shows a summary of new payments grouped by payment method next to the bank records in tblBank,
' and lets the user post transfers and withdrawals into tblBank from a shared set of text boxes.
' Every query goes through the usableselect and Save helpers. After each insert, the bank grid is
' reloaded and the running balance is recomputed. Clicking a payment row fills the text boxes for
' a transfer. A withdrawal is reachable only after btnEreasn shows WdReason, because each reload
' disables btnWithdrawal again.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class TransferDetails

    Private Sub TransferDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        usableselect.IxvoTraselect("SELECT PaymentMethod as [Description], Sum([Amount]) as  [Total Amount] FROM Payment WHERE Status='New' GROUP BY PaymentMethod")
        ' filltable binds the last selected result, so each IxvoTraselect must be followed by its
        ' filltable before the next query replaces it.
        usableselect.filltable(PayGridView)
        PayGridView.Columns(0).Visible = True

        usableselect.IxvoTraselect("SELECT ID, AccDescription as [Description], Voucher, AccNo as [Account Number], TransAmount as [Amount], Bank, DepositDate as [Date], User FROM(tblBank)")
        usableselect.filltable(BankGridView)

        BankGridView.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        BankGridView.Columns(4).DefaultCellStyle.Format = "n2"

        btnWithdrawal.Enabled = False

        ' Adds up the Amount column, which is index 4 in the select list. The label is rewritten
        ' on every pass, so it ends with the full total; if the grid has no rows, lbBal keeps its
        ' earlier text.
        Dim bath As Decimal
        For Each row1 As DataGridViewRow In BankGridView.Rows()

            bath += row1.Cells(4).Value
            lbBal.Text = bath.ToString()

        Next

        lbBankID.Text = ""

        btnVoid.Enabled = False

        ' With no bank rows there is no CurrentRow for btnView_Click to read, so the button is
        ' disabled.
        If BankGridView.Rows.Count < 1 Then

            btnView.Enabled = False

        End If

    End Sub

    Private Sub PayGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PayGridView.CellClick

        ' Nothing separates the two parts, so a method named Cash becomes "CashTransfered".
        txtAccDes.Text = PayGridView.CurrentRow.Cells(0).Value.ToString + "Transfered"
        ' The total is converted from its string form and negated. A summed amount of 500 shows as
        ' -500 in txtTrans.
        txtTrans.Text = PayGridView.CurrentRow.Cells(1).Value.ToString * -1
        txtPay.Text = "From Sales"

        txtAccNo.Enabled = True
        txtBank.Enabled = True

    End Sub

    Private Sub BankGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BankGridView.CellClick

        lbBankID.Text = BankGridView.CurrentRow.Cells(0).Value.ToString

        btnVoid.Enabled = True

    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click

        ' Quotes are doubled so the text stays inside its SQL literal. The amount is inserted as
        ' text, and the status is fixed as Transfered.
        Dim INS3 As String = "INSERT INTO tblBank(AccDescription, Voucher, AccNo, TransAmount, Status, Bank)  VALUES('" & Replace(Me.txtAccDes.Text, "'", "''") & "', '" & Replace(Me.txtPay.Text, "'", "''") & "', '" & Replace(Me.txtAccNo.Text, "'", "''") & "',  '" & Replace(Me.txtTrans.Text, "'", "''") & "', '" & "Transfered" & "', '" & Replace(Me.txtBank.Text, "'", "''") & "')"

        Save.IxvoTrainsert(INS3)

        usableselect.IxvoTraselect("SELECT ID, AccDescription as [Description], Voucher, AccNo as [Account Number], TransAmount as [Amount], Bank, DepositDate as [Date], User FROM(tblBank)")
        usableselect.filltable(BankGridView)

        BankGridView.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        BankGridView.Columns(4).DefaultCellStyle.Format = "n2"

        btnWithdrawal.Enabled = False

        Dim bath As Decimal
        For Each row2 As DataGridViewRow In BankGridView.Rows()

            bath += row2.Cells(4).Value
            lbBal.Text = bath.ToString()

        Next

        ' There is no WHERE clause, so every Payment row is set to Transfer, not just the New rows
        ' summed at load.
        Save.IxvoTraupdate("UPDATE Payment SET Status='Transfer'")

    End Sub

    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click

        txtAccDes.Enabled = True
        txtAccNo.Enabled = True
        txtBank.Enabled = True
        txtPay.Enabled = True
        txtTrans.Enabled = True

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub btnEreasn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEreasn.Click

        ' ShowDialog blocks until WdReason closes, and only then are the fields and btnWithdrawal
        ' enabled.
        WdReason.ShowDialog()

        txtAccDes.Enabled = True
        txtAccNo.Enabled = True
        txtBank.Enabled = True
        txtPay.Enabled = True
        txtTrans.Enabled = True

        btnWithdrawal.Enabled = True

    End Sub

    Private Sub btnWithdrawal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWithdrawal.Click

        ' Negates the typed amount, so an entry of 200 is stored as -200. Text that cannot be read
        ' as a number throws here, before anything is inserted.
        Dim total As Decimal = Me.txtTrans.Text * -1

        ' Unlike the transfer insert, total is written as an unquoted number, and the status is
        ' Withdrawed.
        Dim INS3 As String = "INSERT INTO tblBank(AccDescription, Voucher, AccNo, TransAmount, Status, Bank)  VALUES('" & Replace(Me.txtAccDes.Text, "'", "''") & "', '" & Replace(Me.txtPay.Text, "'", "''") & "', '" & Replace(Me.txtAccNo.Text, "'", "''") & "',  " & total & ", '" & "Withdrawed" & "', '" & Replace(Me.txtBank.Text, "'", "''") & "')"

        Save.IxvoTrainsert(INS3)

        usableselect.IxvoTraselect("SELECT ID, AccDescription as [Description], Voucher, AccNo as [Account Number], TransAmount as [Amount], Bank, DepositDate as [Date], User FROM(tblBank)")
        usableselect.filltable(BankGridView)

        BankGridView.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        BankGridView.Columns(4).DefaultCellStyle.Format = "n2"

        ' Each withdrawal needs a fresh pass through btnEreasn_Click to enable this button again.
        btnWithdrawal.Enabled = False

        Dim bath As Decimal
        For Each row3 As DataGridViewRow In BankGridView.Rows()

            bath += row3.Cells(4).Value
            lbBal.Text = bath.ToString()

        Next

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        txtAccDes.Text = ""
        txtPay.Text = ""
        txtAccNo.Text = ""
        txtTrans.Text = ""
        txtBank.Text = ""

    End Sub

    ''' <summary>
    ''' Copies the selected bank row into the text boxes by column position and locks them, so the
    ''' user can only view them. The indices follow the tblBank select list: 1 Description, 2
    ''' Voucher, 3 Account Number, 4 Amount, 5 Bank.
    ''' </summary>
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click

        txtAccDes.Enabled = False
        txtAccNo.Enabled = False
        txtBank.Enabled = False
        txtPay.Enabled = False
        txtTrans.Enabled = False

        txtAccDes.Text = BankGridView.CurrentRow.Cells(1).Value.ToString
        txtTrans.Text = BankGridView.CurrentRow.Cells(4).Value.ToString
        txtAccNo.Text = BankGridView.CurrentRow.Cells(3).Value.ToString
        txtPay.Text = BankGridView.CurrentRow.Cells(2).Value.ToString
        txtBank.Text = BankGridView.CurrentRow.Cells(5).Value.ToString

    End Sub

End Class
