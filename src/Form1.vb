Public Class Form1

    ''' <summary>
    ''' This hides the main window, then shows the Molecular Weight window.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form3.Show()
    End Sub
End Class
