''' <summary>
''' Clicks on BTN_Monthsalary reach an empty handler, so clicking has no effect.
''' </summary>
Class Rep_Attendance


    Private Sub BTN_Monthsalary_Click(sender As Object, e As EventArgs) Handles BTN_Monthsalary.Click

    End Sub
End Class
