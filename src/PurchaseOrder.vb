''' <summary>
''' Lists the purchase orders. New opens AddPurchaseOrder with lbId "Label1", Change with the picked
''' order's PurchaseOrderID; AddPurchaseOrder reloads DataGridView1 when it saves.
''' </summary>
Public Class PurchaseOrder

    Private Sub PurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IxvoTraselect("SELECT PurchaseOrders.PurchaseOrderID As [#], PurchaseOrders.VendorID As [Vendor],  PurchaseOrders.StatusID As [Status], PurchaseOrders.PaymentAmount As [Amount],  PurchaseOrders.CreatedBy As [Submitted By], PurchaseOrders.CreationDate As [Submitted],  PurchaseOrders.SubmittedBy as [Approved By], PurchaseOrders.SubmittedDate as [Approved]  FROM(PurchaseOrders)")
        filltable(DataGridView1)
        DataGridView1.Columns(3).DefaultCellStyle.Format = "n2"
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        lbId.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString
    End Sub

    ''' <summary>
    ''' A fresh AddPurchaseOrder each time, so its Load reads the order anew.
    ''' </summary>
    Private Sub OpenOrder()
        AddPurchaseOrder.ShowDialog()
        AddPurchaseOrder.Dispose()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        lbId.Text = "Label1"
        OpenOrder()
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        If lbId.Text = "Label1" Then
            MsgBox("Select to Change")
        Else
            OpenOrder()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
