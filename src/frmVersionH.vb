''' <summary>
''' Form whose load handler is empty, so opening it runs no setup code.
''' </summary>
Public Class frmVersionH

    Private Sub frmVersionH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
