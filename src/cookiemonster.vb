''' <summary>
''' Checks the input box text when the give button is clicked and shows yum, wth or delcookie for
''' exact lower, upper or capitalised matches of cookie, fruit or delete, and nocookie for anything
''' else.
''' </summary>
Public Class cookiemonster


    Private Sub give_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles give.Click
        'yum is a cookie answer form. 

        If input.Text = "cookie" Then
            yum.Show()
            Me.Close()
        ElseIf input.Text = "COOKIE" Then
            yum.Show()
            Me.Close()
        ElseIf input.Text = "Cookie" Then
            yum.Show()
            Me.Close()
        ElseIf input.Text = "fruit" Then
            wth.Show()
        ElseIf input.Text = "FRUIT" Then
            wth.Show()
        ElseIf input.Text = "Fruit" Then
            wth.Show()

        ElseIf input.Text = "delete" Then
            delcookie.Show()
            Me.Close()
        ElseIf input.Text = "DELETE" Then
            delcookie.Show()
            Me.Close()
        ElseIf input.Text = "Delete" Then
            delcookie.Show()
            Me.Close()

        Else
            ' Comparisons are exact, so mixed casing like "cOOKIE" or added spaces land here.
            nocookie.Show()
        End If
    End Sub

End Class
