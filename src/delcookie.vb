''' <summary>
''' Clicking OK ends the whole application through Application.Exit, which the Handles clause ties
''' to OK_Button.Click.
''' </summary>
Public Class delcookie

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Application.Exit()
    End Sub
End Class
