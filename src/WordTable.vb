Option Strict Off
Option Explicit On

Imports Mono.Data.Sqlite

''' <summary>
''' The shape of every table of the two word DataSets: rows of (ID, Word, Code), where a new row's
''' ID is the table's Count + 1.
''' </summary>
Public Class WordDataTable
    Inherits Global.System.Data.DataTable

    Public Sub New(ByVal tableName As String)
        MyBase.New(tableName)
        Me.Columns.Add("ID", GetType(Integer))
        Me.Columns.Add("Word", GetType(String))
        Me.Columns.Add("Code", GetType(String))
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property
End Class

''' <summary>
''' Reads and writes one (ID, Word, Code) table of a SQLite file. The table is created on first use
''' when the file does not have it yet.
''' </summary>
Public MustInherit Class WordTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private ReadOnly connectionString As String
    Private ReadOnly tableName As String
    Private _adapter As SqliteDataAdapter

    Protected Sub New(ByVal connectionString As String, ByVal tableName As String)
        Me.connectionString = connectionString
        Me.tableName = tableName
    End Sub

    Private ReadOnly Property Adapter() As SqliteDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    Private Sub InitAdapter()
        Dim connection As New SqliteConnection(Me.connectionString)
        connection.Open()
        Dim create As New SqliteCommand("CREATE TABLE IF NOT EXISTS [" & Me.tableName & "] (ID INTEGER PRIMARY KEY, Word TEXT, Code TEXT)", connection)
        create.ExecuteNonQuery()
        connection.Close()
        Me._adapter = New SqliteDataAdapter("SELECT ID, Word, Code FROM [" & Me.tableName & "]", connection)
        Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO [" & Me.tableName & "] (ID, Word, Code) VALUES (@ID, @Word, @Code)", connection)
        Me._adapter.InsertCommand.Parameters.Add("@ID", Global.System.Data.DbType.Int32, 0, "ID")
        Me._adapter.InsertCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
        Me._adapter.InsertCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
        Me._adapter.UpdateCommand = New SqliteCommand("UPDATE [" & Me.tableName & "] SET Word = @Word, Code = @Code WHERE ID = @Original_ID", connection)
        Me._adapter.UpdateCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
        Me._adapter.UpdateCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
        Me._adapter.UpdateCommand.Parameters.Add("@Original_ID", Global.System.Data.DbType.Int32, 0, "ID").SourceVersion = Global.System.Data.DataRowVersion.Original
    End Sub

    Public Overridable Function Fill(ByVal dataTable As WordDataTable) As Integer
        dataTable.Clear()
        Return Me.Adapter.Fill(dataTable)
    End Function

    Public Overridable Function Update(ByVal dataTable As WordDataTable) As Integer
        ' Mono's BindingSource leaves the edit of its last row open when MoveNext cannot move on
        ' (.NET ends it on every move): end it here, so a word bound into that row is written too.
        For Each row As Global.System.Data.DataRow In dataTable.Rows
            row.EndEdit()
        Next
        Return Me.Adapter.Update(dataTable)
    End Function

    Public Overridable Function Insert(ByVal ID As Integer, ByVal Word As String, ByVal Code As String) As Integer
        Me.Adapter.InsertCommand.Parameters(0).Value = ID
        Me.Adapter.InsertCommand.Parameters(1).Value = Word
        Me.Adapter.InsertCommand.Parameters(2).Value = Code
        Me.Adapter.InsertCommand.Connection.Open()
        Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery()
        Me.Adapter.InsertCommand.Connection.Close()
        Return returnValue
    End Function
End Class
