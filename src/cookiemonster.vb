Public Class cookiemonster


    ''' <summary>
    ''' Matching is exact: only all-lower, all-upper and capitalised spellings are recognised, so
    ''' "cOOkie" or " cookie" falls through to the disappointed window.
    ''' </summary>
    Private Sub give_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles give.Click
        'yum is a cookie answer form. 

        If input.Text = "cookie" Then
            Dim newYUM As New yum
            yum.Show()
            ' Closing the start window does not end the program, because shutdown waits until
            ' every form is closed.
            Me.Close()
        ElseIf input.Text = "COOKIE" Then
            Dim newYUM As New yum
            yum.Show()
            Me.Close()
        ElseIf input.Text = "Cookie" Then
            Dim newYUM As New yum
            yum.Show()
            Me.Close()
        ElseIf input.Text = "fruit" Then
            Dim newwth As New wth
            wth.Show()
        ElseIf input.Text = "FRUIT" Then
            Dim newwth As New wth
            wth.Show()
        ElseIf input.Text = "Fruit" Then
            Dim newwth As New wth
            wth.Show()

        ElseIf input.Text = "delete" Then
            Dim newdel As New delcookie
            delcookie.Show()
            Me.Close()
        ElseIf input.Text = "DELETE" Then
            Dim newdel As New delcookie
            delcookie.Show()
            Me.Close()
        ElseIf input.Text = "Delete" Then
            Dim newdel As New delcookie
            delcookie.Show()
            Me.Close()

        Else
            Dim newno As New nocookie
            nocookie.Show()
        End If
    End Sub

End Class
