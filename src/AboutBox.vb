''' <summary>
''' Shows the program version in its label on load, and closes when OK is clicked.
''' </summary>
Public Class AboutBox
    Private Sub AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Close()
    End Sub
End Class
