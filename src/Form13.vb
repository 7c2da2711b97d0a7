''' <summary>
''' Form13 declares a form whose load handler is empty, so it adds no behaviour.
''' </summary>
Public Class Form13

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
