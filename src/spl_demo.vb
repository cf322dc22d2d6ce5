''' <summary>
''' A non-inheritable class whose Load event handler does nothing.
''' </summary>
Public NotInheritable Class spl_demo

    Private Sub spl_demo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
