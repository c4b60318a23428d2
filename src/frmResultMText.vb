Imports System.Threading
Imports System.Globalization

Public Class frmResultMText
    Public Sub frmResultMText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the culture for the whole UI thread, not only this form.
        Try
            Thread.CurrentThread.CurrentCulture = New CultureInfo(lg2)
        Catch ex As ArgumentException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, frmMainMDI.Text)
        End Try
        ResultTextBox.Text = ResultText
    End Sub
End Class
