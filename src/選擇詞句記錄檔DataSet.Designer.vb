Option Strict Off
Option Explicit On

Imports Mono.Data.Sqlite

''' <summary>
''' The record of chosen phrases: two-character words in 二字詞, three- and four-character words in 三_四字詞.
''' Every table holds rows of (ID, Word, Code); a new row's ID is the table's Count + 1.
''' </summary>
Partial Public Class 選擇詞句記錄檔DataSet
    Inherits Global.System.Data.DataSet

    Private table二字詞 As 二字詞DataTable

    Private table_三_四字詞 As _三_四字詞DataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "選擇詞句記錄檔DataSet"
        Me.table二字詞 = New 二字詞DataTable()
        MyBase.Tables.Add(Me.table二字詞)
        Me.table_三_四字詞 = New _三_四字詞DataTable()
        MyBase.Tables.Add(Me.table_三_四字詞)
    End Sub

    Public ReadOnly Property 二字詞() As 二字詞DataTable
        Get
            Return Me.table二字詞
        End Get
    End Property

    Public ReadOnly Property _三_四字詞() As _三_四字詞DataTable
        Get
            Return Me.table_三_四字詞
        End Get
    End Property

    Partial Public Class 二字詞DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("二字詞")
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

    ''' <summary>Its TableName, and so a BindingSource's DataMember, is 三_四字詞, without the leading underscore.</summary>
    Partial Public Class _三_四字詞DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("三_四字詞")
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
End Class

Namespace 選擇詞句記錄檔DataSetTableAdapters

    ''' <summary>
    ''' Reads and writes the 二字詞 table of the SQLite file named by My.Settings.選擇詞句記錄檔ConnectionString.
    ''' The table is created on first use when the file does not have it yet.
    ''' </summary>
    Partial Public Class 二字詞TableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As SqliteDataAdapter

        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub InitAdapter()
            Dim connection As New SqliteConnection(Global.evtenor.My.MySettings.Default.選擇詞句記錄檔ConnectionString)
            connection.Open()
            Dim create As New SqliteCommand("CREATE TABLE IF NOT EXISTS [二字詞] (ID INTEGER PRIMARY KEY, Word TEXT, Code TEXT)", connection)
            create.ExecuteNonQuery()
            connection.Close()
            Me._adapter = New SqliteDataAdapter("SELECT ID, Word, Code FROM [二字詞]", connection)
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO [二字詞] (ID, Word, Code) VALUES (@ID, @Word, @Code)", connection)
            Me._adapter.InsertCommand.Parameters.Add("@ID", Global.System.Data.DbType.Int32, 0, "ID")
            Me._adapter.InsertCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.InsertCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
            Me._adapter.UpdateCommand = New SqliteCommand("UPDATE [二字詞] SET Word = @Word, Code = @Code WHERE ID = @Original_ID", connection)
            Me._adapter.UpdateCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.UpdateCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
            Me._adapter.UpdateCommand.Parameters.Add("@Original_ID", Global.System.Data.DbType.Int32, 0, "ID").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Public Overridable Function Fill(ByVal dataTable As 選擇詞句記錄檔DataSet.二字詞DataTable) As Integer
            dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As 選擇詞句記錄檔DataSet.二字詞DataTable) As Integer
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

    ''' <summary>
    ''' Reads and writes the 三_四字詞 table of the SQLite file named by My.Settings.選擇詞句記錄檔ConnectionString.
    ''' The table is created on first use when the file does not have it yet.
    ''' </summary>
    Partial Public Class 三_四字詞TableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As SqliteDataAdapter

        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub InitAdapter()
            Dim connection As New SqliteConnection(Global.evtenor.My.MySettings.Default.選擇詞句記錄檔ConnectionString)
            connection.Open()
            Dim create As New SqliteCommand("CREATE TABLE IF NOT EXISTS [三_四字詞] (ID INTEGER PRIMARY KEY, Word TEXT, Code TEXT)", connection)
            create.ExecuteNonQuery()
            connection.Close()
            Me._adapter = New SqliteDataAdapter("SELECT ID, Word, Code FROM [三_四字詞]", connection)
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO [三_四字詞] (ID, Word, Code) VALUES (@ID, @Word, @Code)", connection)
            Me._adapter.InsertCommand.Parameters.Add("@ID", Global.System.Data.DbType.Int32, 0, "ID")
            Me._adapter.InsertCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.InsertCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
            Me._adapter.UpdateCommand = New SqliteCommand("UPDATE [三_四字詞] SET Word = @Word, Code = @Code WHERE ID = @Original_ID", connection)
            Me._adapter.UpdateCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.UpdateCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
            Me._adapter.UpdateCommand.Parameters.Add("@Original_ID", Global.System.Data.DbType.Int32, 0, "ID").SourceVersion = Global.System.Data.DataRowVersion.Original
        End Sub

        Public Overridable Function Fill(ByVal dataTable As 選擇詞句記錄檔DataSet._三_四字詞DataTable) As Integer
            dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As 選擇詞句記錄檔DataSet._三_四字詞DataTable) As Integer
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
End Namespace
