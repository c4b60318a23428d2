' Options dialog that fills its captions from lg entries, shows the Tray, UpdateEMT (stored as 1
' or 0) and Opacity settings in its controls, and writes each change straight back to My.Settings
' from that control's handler. Closing is cancelled and the form hidden, so the same instance and
' its control state persist between openings. Saving a language points ChoosedLang at the chosen
' file, then refreshes text through frmMainMDI and TTMineralsM, resets the thread culture and
' saves the configuration.
Imports System.ComponentModel
Imports System.Xml
Imports System.Globalization
Imports System.IO

Public Class frmOptions

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = lg(72)
        Me.OK_Button.Text = lg(74)
        Me.CheckBoxUpdates.Text = lg(70)
        Me.CheckBoxTray.Text = lg(77)
        Me.boxGeneral.Text = lg(75)
        Me.boxLang.Text = lg(79)
        Me.langConfig.Text = lg(5)
        Me.lblOpacity.Text = lg(78)
        Me.lblLangVers.Text = lg(43)
        Me.lblLanguage.Text = lg(79)
        Me.butSaveLang.Text = lg(95) '"Save"
        'end language

        If My.Settings.Tray = 1 Then
            CheckBoxTray.Checked = True
        ElseIf My.Settings.Tray = 0 Then
            CheckBoxTray.Checked = False
        End If

        If My.Settings.UpdateEMT = 1 Then
            CheckBoxUpdates.Checked = True
        ElseIf My.Settings.UpdateEMT = 0 Then
            CheckBoxUpdates.Checked = False
        End If

        ' TrackBar.Value throws if the stored value falls outside the bar's Minimum to Maximum
        ' range.
        TrackBarOpacity.Value = My.Settings.Opacity

        CheckFiles()
    End Sub


    ''' <summary>
    ''' Lists only XML files in the lang folder whose emt/lang/lg1 element holds "EMT"; a file that
    ''' fails to load or lacks that path throws and is skipped.
    ''' </summary>
    Private Sub CheckFiles()
        Dim lgNames As New List(Of String)

        For Each langFile As String In Directory.GetFiles(Application.StartupPath & "\lang\", "*.xml")
            Try
                Dim langXml As New XmlDocument
                langXml.Load(langFile)
                If langXml("emt")("lang")("lg1").InnerXml = "EMT" Then
                    lgNames.Add(Path.GetFileNameWithoutExtension(langFile))
                End If
            Catch ex As Exception

            End Try
        Next
        comboLang.DataSource = lgNames.ToArray
    End Sub

    Private Sub frmOptions_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Cancel the Closing event from closing the form.

        e.Cancel = True

        ' Hide the Options form.
        Me.Hide()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub CheckBoxUpdates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUpdates.CheckedChanged
        If CheckBoxUpdates.Checked Then
            My.Settings.UpdateEMT = 1
        Else
            CheckBoxUpdates.Checked = False
            My.Settings.UpdateEMT = 0
        End If
    End Sub

    Private Sub CheckBoxTray_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTray.CheckedChanged
        If CheckBoxTray.Checked Then
            My.Settings.Tray = 1
            frmMainMDI.NotifyIcon.Visible = True
        ElseIf CheckBoxTray.Checked = False Then
            My.Settings.Tray = 0
            frmMainMDI.NotifyIcon.Visible = False
        End If
    End Sub

    Private Sub CheckBoxToolTips_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxToolTips.CheckedChanged
    End Sub

    Private Sub butSaveLang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSaveLang.Click
        ' Read before the combo is rebound, since assigning a new DataSource can change its
        ' selection and Text.
        Dim selLang As String = comboLang.Text
        Dim langFiles() As String = Directory.GetFiles(Application.StartupPath & "\lang\", "*.xml")

        For i As Integer = 0 To langFiles.Length - 1
            langFiles(i) = Path.GetFileNameWithoutExtension(langFiles(i))
        Next
        ' This list includes every XML file unfiltered; CheckFiles below replaces it with the
        ' checked list.
        comboLang.DataSource() = langFiles

        Dim dirlang As String = ""
        dirlang = Application.StartupPath.ToString & "\lang\"
        ChoosedLang = dirlang & comboLang.Text
        ' For example, picking "English" gives StartupPath\lang\English.xml.
        ChoosedLang = dirlang & selLang & ".xml"
        frmMainMDI.lang2()
        MsgBox(lg(39), MsgBoxStyle.Information)
        ' CultureInfo throws if lg(2) is not a recognised culture name.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(lg(2))
        TTMineralsM.LangMM()
        CheckFiles()
        frmMainMDI.SaveConfig()
    End Sub

    Private Sub TrackBarOpacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarOpacity.Scroll
        ' A value of 5 becomes 10, so the main form's opacity never drops below 0.10.
        If TrackBarOpacity.Value < 10 Then
            TrackBarOpacity.Value = 10
        End If
        My.Settings.Opacity = TrackBarOpacity.Value
        frmMainMDI.Opacity = My.Settings.Opacity / 100
    End Sub
End Class
