''' <summary>
''' Form whose ButtonClose click handler closes the form itself.
''' </summary>
Public Class Instructions

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
