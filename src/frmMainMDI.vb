''' <summary>
''' Main MDI window of the tool. On load it exits if another process has the same name, opens the
''' Access database in the startup folder through Jet OLE DB, and fills shared data sets from
''' tblData and tblNick. Row 0 of tblData holds the configuration: LoadConfig copies its language
''' path into ChoosedLang, and Lang reads that file's lines into the lg fields and retitles three
''' help menu items. When cfgLang is "NotSet", Lang asks for a file, stores it through SaveConfig
''' and calls itself again. A read error makes DataErr reset the setting, which leads back to that
''' prompt. The Shared methods all reuse the same connection, adapter and data set fields.
''' </summary>
Public Class frmMainMDI

    ''' <summary>
    ''' Created once with the form, so every click of its menu item shows this same child instance;
    ''' the About, Help, Version and version-check windows are instead created anew on each click.
    ''' </summary>
    Dim ChildFormMM As New TTMineralsM
    Dim ChildFormSI As New TTMineralsI


    ''' <summary>
    ''' Order matters here: the single-instance check runs before the database is touched,
    ''' LoadConfig needs dtt already filled, and Lang needs the ChoosedLang that LoadConfig sets.
    ''' </summary>
    Public Sub frmMainMDI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Form Name
        Me.Text = "Eve Miner Tool  " & String.Format("{0}", My.Application.Info.Version.ToString) & "   " & My.Application.Info.Copyright

        'Verify if an instance of EMT is already running
        Dim ErrMSG As String
        ErrMSG = "Eve Miner Tool Is Already Running"

        ' End stops the whole process at once, so a second copy quits after the message without
        ' opening the database.
        If PrevInstance() Then
            MessageBox.Show(ErrMSG, "Eve Miner Tool", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        'Connect to The BDD
        cnxstr = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\data\emt.mdb;"
        ' The path is built from the startup folder, so the data folder must sit beside the
        ' executable; the connection is opened here and left open for the later Fill and Update
        ' calls on the shared adapter.
        cnx = New System.Data.OleDb.OleDbConnection
        cnx.ConnectionString = cnxstr
        cnx.Open()
        sql = "select * from tblData"
        cmd = New System.Data.OleDb.OleDbCommand(sql)
        ' The adapter is kept in a shared field because SaveConfig and DataErr later attach a
        ' command builder to it to write changes back to tblData.
        dta = New System.Data.OleDb.OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        ' Row 0 of this table is the configuration row that LoadConfig reads and SaveConfig
        ' writes.
        dta.Fill(dts, "tblData")
        dtt = dts.Tables("tblData")

        'Select The NickName in BDD to set with New Lang File
        sql2 = "select * from tblNick"
        cmd2 = New System.Data.OleDb.OleDbCommand(sql2)
        dta2 = New System.Data.OleDb.OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx

        dta2.Fill(dts2, "tblNick")
        dtt2 = dts2.Tables("tblNick")
        LoadConfig()
        Call Lang()
    End Sub


    ''' <summary>
    ''' The returned array includes this process, so UBound is 0 when it runs alone; with one other
    ''' copy of the same executable name the array has two entries, UBound is 1, and the result is
    ''' True.
    ''' </summary>
    Public Function PrevInstance() As Boolean

        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            Return True
        End If
        Return False

    End Function


#Region "Form & Lang Members"


    Public Sub MMinerals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMinerals.Click
        ChildFormMM.MdiParent = Me
        ' The caption is copied from the form type's default instance, not from ChildFormMM
        ' itself.
        ChildFormMM.Text = TTMineralsM.Text
        ChildFormMM.Show()

    End Sub
    Public Sub SIce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIce.Click
        ChildFormSI.MdiParent = Me
        ChildFormSI.Text = TTMineralsI.Text
        ChildFormSI.Show()

    End Sub

    Private Sub AboutToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim nfrmAbout As New frmAbout
        nfrmAbout.MdiParent = Me
        nfrmAbout.Show()

    End Sub

    Private Sub HelpToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

        Dim nfrmHelp As New frmHelp
        nfrmHelp.MdiParent = Me
        nfrmHelp.Show()

    End Sub

    Private Sub VersionToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        Dim nfrmVersionH As New frmVersionH
        nfrmVersionH.MdiParent = Me
        nfrmVersionH.Show()

    End Sub

#End Region

#Region "Lang"

    ''' <summary>
    ''' Assumes tblData has at least one row; the stored value is either a language file path or the
    ''' marker "NotSet" that Lang tests for.
    ''' </summary>
    Public Shared Sub LoadConfig()
        ChoosedLang = dtt.Rows(0).Item("cfgLang") 'Charge Value LangConfig
    End Sub


    ''' <summary>
    ''' Writes the tooltip settings and language path into row 0, saves them, then refills the data
    ''' set so dtt holds the stored values; Lang's recursive call depends on this to see the new
    ''' cfgLang.
    ''' </summary>
    Public Shared Sub SaveConfig()
        dtr = dts.Tables("tblData").Rows(0)
        dtr("cfgToolTipSI") = SIToolTip
        dtr("cfgToolTipMM") = MMToolTip
        dtr("cfgLang") = ChoosedLang
        ' The builder attaches to dta and supplies the UPDATE command that dta.Update needs,
        ' derived from the adapter's select * query.
        cmdb = New System.Data.OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tblData")
        ' Clearing first keeps the refill from adding to or merging with the old rows.
        dts.Clear()
        dta.Fill(dts, "tblData")
        dtt = dts.Tables("tblData")
    End Sub


    Public Shared Sub ToolTipsSet()

    End Sub

    ''' <summary>
    ''' The branch is chosen from cfgLang in dtt, not from ChoosedLang; the else branch then loads
    ''' whatever path ChoosedLang holds, set either by LoadConfig or by the first-run dialog.
    ''' </summary>
    Public Shared Sub Lang()
        Dim DefaultLang As String
        ' Stays the choice if the dialog is cancelled, so SaveConfig then stores the English file
        ' path.
        DefaultLang = Application.StartupPath.ToString & "\lang\lang-en.emt"

        If dtt.Rows(0).Item("cfgLang") = "NotSet" Then
            ChoosedLang = DefaultLang

            Dim langdir As String
            langdir = Application.StartupPath.ToString & "\lang\"

            Try

                ' A Shared method has no Me, so the dialog is reached through the form's default
                ' instance.
                With frmMainMDI.odlgTextFile
                    .CheckFileExists = True
                    .CheckPathExists = True
                    .DefaultExt = "emt"
                    .DereferenceLinks = True
                    .Filter = "Lang Files (*.emt)|*.emt"
                    .Multiselect = False
                    .RestoreDirectory = True
                    .ShowHelp = False
                    .ShowReadOnly = False
                    .ReadOnlyChecked = False
                    .InitialDirectory = langdir
                    .Title = "Language Configuration"
                    .ValidateNames = True

                    If .ShowDialog = DialogResult.OK Then
                        Try

                            ChoosedLang = .FileName

                        Catch ex As Exception
                            Throw ex
                        End Try
                    End If

                    ' Runs whether or not a file was picked, so cfgLang stops being "NotSet" once
                    ' the save succeeds.
                    SaveConfig()

                End With

            Catch ex As Exception
                ' Errors from the dialog or the save are only reported; execution still continues
                ' to the recursive call.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, frmMainMDI.Text)
            End Try

            ' This call takes the else branch because SaveConfig has just refilled dtt with the
            ' stored path.
            Call Lang()

            ' lg2 is filled by the recursive call above, so the language file's second line should
            ' be a culture name; otherwise the current culture is kept. The culture is only set on
            ' this first-run path.
            SetCulture()

        Else
            Try

                Dim LangConfig As String
                LangConfig = ChoosedLang
                Dim reader As System.IO.StreamReader

                ' Lines are read by position, line n into lg n. ReadLine returns Nothing once the
                ' file ends, so a file shorter than 150 lines leaves the remaining fields Nothing
                ' rather than failing.
                reader = My.Computer.FileSystem.OpenTextFileReader(LangConfig) ' load Lang
                lg1 = reader.ReadLine()
                lg2 = reader.ReadLine()
                lg3 = reader.ReadLine()
                lg4 = reader.ReadLine()
                lg5 = reader.ReadLine()
                lg6 = reader.ReadLine()
                lg7 = reader.ReadLine()
                lg8 = reader.ReadLine()
                lg9 = reader.ReadLine()
                lg10 = reader.ReadLine()
                lg11 = reader.ReadLine()
                lg12 = reader.ReadLine()
                lg13 = reader.ReadLine()
                lg14 = reader.ReadLine()
                lg15 = reader.ReadLine()
                lg16 = reader.ReadLine()
                lg17 = reader.ReadLine()
                lg18 = reader.ReadLine()
                lg19 = reader.ReadLine()
                lg20 = reader.ReadLine()
                lg21 = reader.ReadLine()
                lg22 = reader.ReadLine()
                lg23 = reader.ReadLine()
                lg24 = reader.ReadLine()
                lg25 = reader.ReadLine()
                lg26 = reader.ReadLine()
                lg27 = reader.ReadLine()
                lg28 = reader.ReadLine()
                lg29 = reader.ReadLine()
                lg30 = reader.ReadLine()
                lg31 = reader.ReadLine()
                lg32 = reader.ReadLine()
                lg33 = reader.ReadLine()
                lg34 = reader.ReadLine()
                lg35 = reader.ReadLine()
                lg36 = reader.ReadLine()
                lg37 = reader.ReadLine()
                lg38 = reader.ReadLine()
                lg39 = reader.ReadLine()
                lg40 = reader.ReadLine()
                lg41 = reader.ReadLine()
                lg42 = reader.ReadLine()
                lg43 = reader.ReadLine()
                lg44 = reader.ReadLine()
                lg45 = reader.ReadLine()
                lg46 = reader.ReadLine()
                lg47 = reader.ReadLine()
                lg48 = reader.ReadLine()
                lg49 = reader.ReadLine()
                lg50 = reader.ReadLine()
                lg51 = reader.ReadLine()
                lg52 = reader.ReadLine()
                lg53 = reader.ReadLine()
                lg54 = reader.ReadLine()
                lg55 = reader.ReadLine()
                lg56 = reader.ReadLine()
                lg57 = reader.ReadLine()
                lg58 = reader.ReadLine()
                lg59 = reader.ReadLine()
                lg60 = reader.ReadLine()
                lg61 = reader.ReadLine()
                lg62 = reader.ReadLine()
                lg63 = reader.ReadLine()
                lg64 = reader.ReadLine()
                lg65 = reader.ReadLine()
                lg66 = reader.ReadLine()
                lg67 = reader.ReadLine()
                lg68 = reader.ReadLine()
                lg69 = reader.ReadLine()
                lg70 = reader.ReadLine()
                lg71 = reader.ReadLine()
                lg72 = reader.ReadLine()
                lg73 = reader.ReadLine()
                lg74 = reader.ReadLine()
                lg75 = reader.ReadLine()
                lg76 = reader.ReadLine()
                lg77 = reader.ReadLine()
                lg78 = reader.ReadLine()
                lg79 = reader.ReadLine()
                lg80 = reader.ReadLine()
                lg81 = reader.ReadLine()
                lg82 = reader.ReadLine()
                lg83 = reader.ReadLine()
                lg84 = reader.ReadLine()
                lg85 = reader.ReadLine()
                lg86 = reader.ReadLine()
                lg87 = reader.ReadLine()
                lg88 = reader.ReadLine()
                lg89 = reader.ReadLine()
                lg90 = reader.ReadLine()
                lg91 = reader.ReadLine()
                lg92 = reader.ReadLine()
                lg93 = reader.ReadLine()
                lg94 = reader.ReadLine()
                lg95 = reader.ReadLine()
                lg96 = reader.ReadLine()
                lg97 = reader.ReadLine()
                lg98 = reader.ReadLine()
                lg99 = reader.ReadLine()
                lg100 = reader.ReadLine()
                lg101 = reader.ReadLine()
                lg102 = reader.ReadLine()
                lg103 = reader.ReadLine()
                lg104 = reader.ReadLine()
                lg105 = reader.ReadLine()
                lg106 = reader.ReadLine()
                lg107 = reader.ReadLine()
                lg108 = reader.ReadLine()
                lg109 = reader.ReadLine()
                lg110 = reader.ReadLine()
                lg111 = reader.ReadLine()
                lg112 = reader.ReadLine()
                lg113 = reader.ReadLine()
                lg114 = reader.ReadLine()
                lg115 = reader.ReadLine()
                lg116 = reader.ReadLine()
                lg117 = reader.ReadLine()
                lg118 = reader.ReadLine()
                lg119 = reader.ReadLine()
                lg120 = reader.ReadLine()
                lg121 = reader.ReadLine()
                lg122 = reader.ReadLine()
                lg123 = reader.ReadLine()
                lg124 = reader.ReadLine()
                lg125 = reader.ReadLine()
                lg126 = reader.ReadLine()
                lg127 = reader.ReadLine()
                lg128 = reader.ReadLine()
                lg129 = reader.ReadLine()
                lg130 = reader.ReadLine()
                lg131 = reader.ReadLine()
                lg132 = reader.ReadLine()
                lg133 = reader.ReadLine()
                lg134 = reader.ReadLine()
                lg135 = reader.ReadLine()
                lg136 = reader.ReadLine()
                lg137 = reader.ReadLine()
                lg138 = reader.ReadLine()
                lg139 = reader.ReadLine()
                lg140 = reader.ReadLine()
                lg141 = reader.ReadLine()
                lg142 = reader.ReadLine()
                lg143 = reader.ReadLine()
                lg144 = reader.ReadLine()
                lg145 = reader.ReadLine()
                lg146 = reader.ReadLine()
                lg147 = reader.ReadLine()
                lg148 = reader.ReadLine()
                lg149 = reader.ReadLine()
                lg150 = reader.ReadLine()

                ' Only a file whose first line matches this header exactly updates the menus from
                ' lg48, lg49 and lg50; otherwise the lg fields keep what was read but the menu
                ' texts stay as they were.
                If lg1 = "LangFile for EMT1.4" Then

                    frmMainMDI.HelpToolStripMenuItem.Text = lg48
                    frmMainMDI.VersionToolStripMenuItem.Text = lg49
                    frmMainMDI.AboutToolStripMenuItem1.Text = lg50
                Else
                    MsgBox("Incorrect Lang File")
                End If

                ' SetToolTips
                reader.Close()
                ToolTipsSet()

            Catch ex As Exception
                ' Any failure, such as no file at the stored path, goes to DataErr, which resets
                ' the setting and calls Lang again, bringing up the language dialog.
                MsgBox("Directory Changed, Reloading Lang File...")
                Call DataErr()
            End Try
        End If
    End Sub


    ' Sets the thread's culture from the language file's second line, lg2. A name that is not a
    ' culture is reported and the current culture is kept.
    Public Shared Sub SetCulture()
        Try
            ' If the file had fewer than two lines, lg2 is Nothing and the constructor throws
            ' ArgumentNullException, which derives from ArgumentException and is caught the same
            ' way.
            Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lg2)
        Catch ex As ArgumentException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, frmMainMDI.Text)
        End Try
    End Sub


    ' Loads an .xml language file (root emt, element lang, children lg1 to lg150), as frmOptions
    ' lists them, into the lg fields, then applies the main window's texts as Lang does.
    Public Shared Sub lang2()
        Dim LangXml As New System.Xml.XmlDocument
        ' A missing file or malformed XML throws here, and nothing in this method catches it.
        LangXml.Load(ChoosedLang)
        ' The indexers return the first child element with each name; if emt or lang is absent
        ' they yield Nothing and the loop throws.
        For Each Entry As System.Xml.XmlNode In LangXml("emt")("lang").ChildNodes
            ' Each element name is looked up as a public field of Var; ?. skips names that match
            ' no field, so extra elements are ignored and absent ones leave their field as it was.
            ' The target is Nothing because the fields are static.
            GetType(Var).GetField(Entry.Name)?.SetValue(Nothing, Entry.InnerText)
        Next
        frmMainMDI.HelpToolStripMenuItem.Text = lg48
        frmMainMDI.VersionToolStripMenuItem.Text = lg49
        frmMainMDI.AboutToolStripMenuItem1.Text = lg50
    End Sub


    'Badly Formed Config : Reset to Defaut Lang
    Public Shared Sub DataErr()
        ' Writes the marker, saves it, and refills dtt before calling Lang, which tests row 0 of
        ' dtt for "NotSet" to decide whether to prompt.
        dtr = dts.Tables("tblData").Rows(rownum)
        dtr("cfgLang") = "NotSet"
        cmdb = New System.Data.OleDb.OleDbCommandBuilder(dta)
        dta.Update(dts, "tblData")
        dts.Clear()
        dta.Fill(dts, "tblData")
        dtt = dts.Tables("tblData")
        Call Lang()


    End Sub


#End Region

    Private Sub CheckForNewVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForNewVersionToolStripMenuItem.Click
        ' A new window on each click, shown as a child of this frame like the other menu windows.
        Dim nfrmcheckver As New frmcheckver
        nfrmcheckver.MdiParent = Me
        nfrmcheckver.Show()
    End Sub
End Class
