''' <summary>
''' Recomputes a length conversion into inches, feet or yards whenever the typed text or any unit
''' button changes, and the end button stops the program.
''' </summary>
Public Class Form1

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click

        End

    End Sub

    Private Sub radbtninch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbtninch.CheckedChanged, txtboxLen.TextChanged, radbtnfoot.CheckedChanged, radbtnyard.CheckedChanged
        Dim result As Object
        Dim l As Double
        ' Empty or non-numeric text gives 0.
        l = Val(txtboxLen.Text)
        If radbtninch.Checked Then
            ' For example, typing 10 shows 等於3.94英吋.
            result = "等於" & l * 0.394 & "英吋"
        ElseIf radbtnfoot.Checked Then
            result = "等於" & l * 0.033 & "英呎"
        ElseIf radbtnyard.Checked Then
            result = "等於" & l * 0.011 & "碼"
        End If

        ' If no unit button is checked, result is still Nothing here.
        lblShow.Text = result

    End Sub
End Class
