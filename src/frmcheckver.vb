Imports System.Net

Public Class frmcheckver

    ' The page's body is the bare number of the newest published version, such as 1.5.0.0.
    Private Const VersionPage As String = "http://emt.example/index.php?page=version"

    Private Sub frmcheckver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblInstalled.Text = "Installed version : " & My.Application.Info.Version.ToString
        Try
            Dim Published As New Version(New WebClient().DownloadString(VersionPage).Trim)
            lblPublished.Text = "Published version : " & Published.ToString
            If Published > My.Application.Info.Version Then
                lblResult.Text = "A newer version is available."
            Else
                lblResult.Text = "Eve Miner Tool is up to date."
            End If
        Catch ex As Exception
            ' The window stays open with the installed version shown.
            lblPublished.Text = "Published version : unknown"
            lblResult.Text = "The Eve Miner Tool site can't be reached."
            MsgBox(lblResult.Text & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub
End Class
