''' <summary>
''' Shows the program's VERSION text in Label1 when the form loads.
''' </summary>
Public Class cydeviainfo

    Private Sub cydeviainfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = VERSION
    End Sub
End Class
