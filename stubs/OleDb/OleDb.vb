' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' It is compiled into the program only when it is not built on Windows. It keeps the database
' that the connection string's "data source" names as one file: a DataSet's XML with its schema.
' Only the members the program calls are here.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String

        ' The file named by "data source = ..." in the connection string.
        Friend ReadOnly Property DataSource As String
            Get
                Return Regex.Match(ConnectionString, "data source\s*=\s*([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value.Trim
            End Get
        End Property

        Public Sub Open()
            If Not File.Exists(DataSource) Then
                Throw New FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
            End If
        End Sub

        Friend Function Load() As DataSet
            Dim Db As New DataSet
            Db.ReadXml(DataSource, XmlReadMode.ReadSchema)
            Return Db
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        ' The table of a "select * from T" command.
        Friend ReadOnly Property SourceTable As String
            Get
                Return Regex.Match(CommandText, "from\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly SelectCommand As OleDbCommand
        Friend Builder As OleDbCommandBuilder

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ' Adds the stored rows of the command's table to dataSet's table srcTable, creating that
        ' table's columns when it has none, as Fill does without a primary key.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim Source As DataTable = SelectCommand.Connection.Load.Tables(SelectCommand.SourceTable)
            Dim Target As DataTable = dataSet.Tables(srcTable)
            If Target Is Nothing Then Target = dataSet.Tables.Add(srcTable)
            For Each Column As DataColumn In Source.Columns
                If Not Target.Columns.Contains(Column.ColumnName) Then
                    Target.Columns.Add(Column.ColumnName, Column.DataType)
                End If
            Next
            For Each Row As DataRow In Source.Rows
                Target.Rows.Add(Row.ItemArray).AcceptChanges()
            Next
            Return Source.Rows.Count
        End Function

        ' Writes the added, changed and deleted rows of dataSet's table srcTable back to the file,
        ' finding stored rows by the table's primary key, then accepts the changes.
        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim Changes As DataTable = dataSet.Tables(srcTable).GetChanges
            If Changes Is Nothing Then Return 0
            If Builder Is Nothing Then
                Throw New InvalidOperationException("Update requires a valid command when passed DataRow collection with changed rows.")
            End If
            Dim Db As DataSet = SelectCommand.Connection.Load
            Dim Stored As DataTable = Db.Tables(SelectCommand.SourceTable)
            Dim Key As DataColumn = Stored.PrimaryKey(0)
            For Each Row As DataRow In Changes.Rows
                Dim Target As DataRow
                If Row.RowState = DataRowState.Added Then
                    Target = Stored.NewRow
                Else
                    Target = Stored.Rows.Find(Row(Key.ColumnName, DataRowVersion.Original))
                End If
                If Row.RowState = DataRowState.Deleted Then
                    Target.Delete()
                    Continue For
                End If
                ' The stored key stays as it is; a new row takes the next one.
                For Each Column As DataColumn In Changes.Columns
                    If Column.ColumnName <> Key.ColumnName Then Target(Column.ColumnName) = Row(Column)
                Next
                If Row.RowState = DataRowState.Added Then Stored.Rows.Add(Target)
            Next
            Db.WriteXml(SelectCommand.Connection.DataSource, XmlWriteMode.WriteSchema)
            dataSet.Tables(srcTable).AcceptChanges()
            Return Changes.Rows.Count
        End Function
    End Class

    Public Class OleDbCommandBuilder
        ' Attaching a builder is what lets the adapter write changes back.
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            adapter.Builder = Me
        End Sub
    End Class

End Namespace
