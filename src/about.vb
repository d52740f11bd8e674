Public Class about

    ''' <summary>
    ''' Closes just this window; the app keeps running until Form1 closes.
    ''' </summary>
    Private Sub btnCloseAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseAbout.Click
        ' simply close the window
        Me.Close()
    End Sub

End Class
