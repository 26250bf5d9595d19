''' <summary>
''' Closes this form on the first tick of tmrClose; its Load handler runs no code.
''' </summary>
Public Class splash

    Private Sub tmrClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClose.Tick
        Me.Close()
    End Sub

    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
