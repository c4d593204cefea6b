''' <summary>
''' A plain calculator: each operator applies the pending one to the running value.
''' </summary>
Public Class Calculator
    Private total As Double
    Private pending As String = ""
    Private startNew As Boolean = True

    Private Sub Digit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnPoint.Click
        Dim key As String = CType(sender, Button).Text
        If startNew Then txtDisplay.Text = If(key = ".", "0", "") : startNew = False
        If key = "." AndAlso txtDisplay.Text.Contains(".") Then Return
        txtDisplay.Text &= key
    End Sub

    Private Sub Operator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click, btnSubtract.Click, btnMultiply.Click, btnDivide.Click, btnEquals.Click
        Dim value As Double = Val(txtDisplay.Text)
        Select Case pending
            Case "+" : total += value
            Case "-" : total -= value
            Case "*" : total *= value
            Case "/" : total /= value
            Case Else : total = value
        End Select
        txtDisplay.Text = total.ToString()
        pending = CType(sender, Button).Text
        startNew = True
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        total = 0
        pending = ""
        txtDisplay.Text = "0"
        startNew = True
    End Sub
End Class
