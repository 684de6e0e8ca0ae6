''' <summary>
''' Assigns the text box contents to the Name user setting whenever Button1 is clicked.
''' </summary>
Public Class Name1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.Name = TextBox1.Text
    End Sub
End Class
