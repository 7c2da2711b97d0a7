''' <summary>
''' A component that adds itself to the container passed to its constructor.
''' </summary>
Public Class Component1
    Inherits System.ComponentModel.Component

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

End Class
