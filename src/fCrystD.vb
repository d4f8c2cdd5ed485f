Public Class fCrystD

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click

        ' The same checks as fMain's input; the dialog stays open until the spacing is usable.
        If tbCrystD.Text = "" Then
            MsgBox("You must enter the value !!!", , "Error")
        ElseIf Not IsNumeric(tbCrystD.Text) Then
            MsgBox("Input value must be a number !!!", , "Error")
        ElseIf CDbl(tbCrystD.Text) <= 0 Then
            MsgBox("Input value must be positive !!!", , "Error")
        Else
            D_Cryst = tbCrystD.Text
            Me.Close()
        End If

    End Sub

End Class
