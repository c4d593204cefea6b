''' <summary>
''' Opens the four stock forms: stock into the main location and the store room, and their
''' adjustments.
''' </summary>
Public Class InventoryLocation

    Private Sub btnMainLoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainLoc.Click
        InvMainLoc.ShowDialog()
    End Sub

    Private Sub btnStoreRm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreRm.Click
        InvStoreRm.ShowDialog()
    End Sub

    Private Sub btnAdjustLoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjustLoc.Click
        AdjustmentInvLoc.ShowDialog()
    End Sub

    Private Sub btnAdjustStore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjustStore.Click
        AdjustmentStore.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
