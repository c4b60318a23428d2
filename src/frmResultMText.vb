Imports System.Threading
Imports System.Globalization

Public Class frmResultMText
    Public Sub frmResultMText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the culture for the whole UI thread, not only this form.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(lg2)
        ResultTextBox.Text = ResultText
    End Sub
End Class
