''' <summary>
''' Walks the user through the 1001 trick: a three-digit entry is written twice, then divided by 7,
''' 11 and 13 in turn, each button enabling the next step and each division reading the previous
''' step's box.
''' </summary>
Public Class FrmMathThing

    Private Sub btnDouble3Digit_Click(sender As Object, e As EventArgs) Handles btnDouble3Digit.Click

        Dim IntUserEnter As Integer

        Try
            IntUserEnter = CInt(txtUserEnter.Text)

        Catch
            MsgBox("Please enter a number.")
            txtUserEnter.Focus()
            Exit Sub


        End Try

        If IntUserEnter < 100 Then
            MsgBox("Please enter a three-digit number.")
            txtUserEnter.Clear()
            txtUserEnter.Focus()
            Exit Sub

        Else
            ' Joins the text rather than doing arithmetic, so 123 becomes 123123, which is 123 × 7
            ' × 11 × 13.
            txtDouble3Digit.Text = txtUserEnter.Text & txtUserEnter.Text
            btnDivide7.Enabled = True

        End If

    End Sub


    Private Sub btnDivide7_Click(sender As Object, e As EventArgs) Handles btnDivide7.Click
        ' The text is converted implicitly for the division, so 123123 / 7 gives 17589.
        txtDivide7.Text = CStr(txtDouble3Digit.Text / 7)
        btnDivide11.Enabled = True
    End Sub

    Private Sub btnDivide11_Click(sender As Object, e As EventArgs) Handles btnDivide11.Click
        ' 17589 / 11 gives 1599.
        txtDivide11.Text = CStr(txtDivide7.Text / 11)
        btnDivide13.Enabled = True
    End Sub

    Private Sub btnDivide13_Click(sender As Object, e As EventArgs) Handles btnDivide13.Click
        ' 1599 / 13 gives back the original entry, 123.
        txtDivide13.Text = CStr(txtDivide11.Text / 13)

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtDouble3Digit.Clear()
        txtDivide7.Clear()
        txtDivide11.Clear()
        txtDivide13.Clear()
        txtUserEnter.Clear()
        ' This must follow clearing txtUserEnter, because that raises TextChanged, whose handler
        ' would otherwise re-enable this button.
        btnDouble3Digit.Enabled = False
        btnDivide7.Enabled = False
        btnDivide11.Enabled = False
        btnDivide13.Enabled = False

    End Sub

    Private Sub txtUserEnter_TextChanged(sender As Object, e As EventArgs) Handles txtUserEnter.TextChanged
        btnDouble3Digit.Enabled = True

    End Sub
End Class
