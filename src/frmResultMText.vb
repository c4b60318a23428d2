' Applies frmMainMDI's culture setting on load, then displays ResultText in the result text box.
Imports System.Threading
Imports System.Globalization

Public Class frmResultMText
    Public Sub frmResultMText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMainMDI.SetCulture()
        ResultTextBox.Text = ResultText
    End Sub
End Class
