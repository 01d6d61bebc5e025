''' <summary>
''' Handles the base Load event with an empty handler, so loading runs nothing extra.
''' </summary>
Public Class about

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
