Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own code on one thread, as the program does: VB's default form instances,
''' such as the frmMainMDI that Lang uses, belong to the thread that asks for them. A timer on that
''' thread answers the modal boxes the program opens: message boxes are read and closed, and the
''' language file dialog chooses FileAnswer, or is cancelled when it is Nothing.
''' </summary>
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private Worker As Thread
    Private Dialog As OpenFileDialog
    Private Answered As Boolean

    Public ReadOnly Messages As New List(Of String)
    Public FileAnswer As String
    Public FileDialogs As Integer

    Public ReadOnly Folder As String = Application.StartupPath
    Public ReadOnly LangFile As String = Path.Combine(Folder, "lang", "lang-en.emt")
    Public ReadOnly DataFile As String = Path.Combine(Folder, "data", "emt.mdb")

    Public Sub Run(ByVal action As Action)
        If Worker Is Nothing Then
            Worker = New Thread(AddressOf Serve) With {.IsBackground = True}
            Worker.SetApartmentState(ApartmentState.STA)
            Worker.Start()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     Done.Set()
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Throw New TargetInvocationException(Failure)
    End Sub

    Private Sub Serve()
        Dim Answerer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler Answerer.Tick, AddressOf Answer
        Answerer.Start()
        For Each Item As Action In Work.GetConsumingEnumerable()
            Item()
        Next
    End Sub

    Private Function Field(ByVal owner As Object, ByVal name As String) As Object
        Dim Type As Type = owner.GetType
        Do Until Type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic) IsNot Nothing
            Type = Type.BaseType
        Loop
        Return Type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
    End Function

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList
            If Open.GetType.Name = "MessageBoxForm" AndAlso Open.Visible Then
                Messages.Add(CStr(Field(Open, "msgbox_text")))
                Open.Close()
            End If
        Next
        Dim Showing As Boolean = Dialog IsNot Nothing AndAlso CType(Field(Dialog, "form"), Form).Visible
        If Showing And Not Answered Then
            FileDialogs += 1
            Answered = True
            If FileAnswer Is Nothing Then
                CType(Field(Dialog, "cancelButton"), Button).PerformClick()
            Else
                CType(Field(Dialog, "fileNameComboBox"), ComboBox).Text = FileAnswer
                CType(Field(Dialog, "openSaveButton"), Button).PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts the program's main window on this thread as a new run of the program would: every
    ''' Shared field of Var back to its initial value and a new default frmMainMDI, which loads the
    ''' data file. With fresh, the data file is first replaced by the shipped one.
    ''' </summary>
    Public Function Start(Optional ByVal fresh As Boolean = True, Optional ByVal language As String = Nothing) As frmMainMDI
        If fresh Then File.Copy(Path.Combine(Folder, "pristine", "emt.mdb"), DataFile, True)
        FileAnswer = language
        FileDialogs = 0
        Messages.Clear()
        Dim Main As frmMainMDI = Nothing
        Run(Sub()
                For Each Shared_ As FieldInfo In GetType(Var).GetFields(BindingFlags.Public Or BindingFlags.Static)
                    Shared_.SetValue(Nothing, If(Shared_.FieldType Is GetType(DataSet), New DataSet, Nothing))
                Next
                EveMinerTool.My.MyProject.Forms.frmMainMDI = Nothing
                Main = EveMinerTool.My.MyProject.Forms.frmMainMDI
                Dialog = Main.odlgTextFile
                AddHandler CType(Field(Dialog, "form"), Form).VisibleChanged, Sub(Shown, e) Answered = Answered And CType(Shown, Form).Visible
                Main.Show()
                Application.DoEvents()
            End Sub)
        Return Main
    End Function

    ''' <summary>Clicks a toolbar button or menu item of the main window and returns the window it opened.</summary>
    Public Function OpenChild(Of T As Form)(ByVal main As frmMainMDI, ByVal item As ToolStripItem) As T
        Dim Window As T = Nothing
        Run(Sub()
                item.PerformClick()
                Window = main.MdiChildren.OfType(Of T).Single
            End Sub)
        Return Window
    End Function

    ''' <summary>A table as the data file holds it now.</summary>
    Public Function StoredTable(ByVal name As String) As DataTable
        Dim Db As New DataSet
        Db.ReadXml(DataFile)
        Return Db.Tables(name)
    End Function

    ''' <summary>A copy of the English language file in the temporary folder, with line number changed to text.</summary>
    Public Function LangFileWith(ByVal number As Integer, ByVal text As String) As String
        Dim Lines As String() = File.ReadAllLines(LangFile)
        Lines(number - 1) = text
        LangFileWith = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString & ".emt")
        File.WriteAllLines(LangFileWith, Lines)
    End Function
End Module
