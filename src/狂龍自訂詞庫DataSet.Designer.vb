Option Strict Off
Option Explicit On

Imports Mono.Data.Sqlite

''' <summary>
''' The user's own word list: 二字詞, 三四字詞 and 五至九字詞 by word length.
''' Every table holds rows of (ID, Word, Code); a new row's ID is the table's Count + 1.
''' </summary>
Partial Public Class 狂龍自訂詞庫DataSet
    Inherits Global.System.Data.DataSet

    Private table二字詞 As 二字詞DataTable

    Private table三四字詞 As 三四字詞DataTable

    Private table五至九字詞 As 五至九字詞DataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "狂龍自訂詞庫DataSet"
        Me.table二字詞 = New 二字詞DataTable()
        MyBase.Tables.Add(Me.table二字詞)
        Me.table三四字詞 = New 三四字詞DataTable()
        MyBase.Tables.Add(Me.table三四字詞)
        Me.table五至九字詞 = New 五至九字詞DataTable()
        MyBase.Tables.Add(Me.table五至九字詞)
    End Sub

    Public ReadOnly Property 二字詞() As 二字詞DataTable
        Get
            Return Me.table二字詞
        End Get
    End Property

    Public ReadOnly Property 三四字詞() As 三四字詞DataTable
        Get
            Return Me.table三四字詞
        End Get
    End Property

    Public ReadOnly Property 五至九字詞() As 五至九字詞DataTable
        Get
            Return Me.table五至九字詞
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

    Partial Public Class 三四字詞DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("三四字詞")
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

    Partial Public Class 五至九字詞DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("五至九字詞")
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

Namespace 狂龍自訂詞庫DataSetTableAdapters

    ''' <summary>
    ''' Reads and writes the 二字詞 table of the SQLite file named by My.Settings.狂龍自訂詞庫ConnectionString.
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
            Dim connection As New SqliteConnection(Global.evtenor.My.MySettings.Default.狂龍自訂詞庫ConnectionString)
            connection.Open()
            Dim create As New SqliteCommand("CREATE TABLE IF NOT EXISTS [二字詞] (ID INTEGER PRIMARY KEY, Word TEXT, Code TEXT)", connection)
            create.ExecuteNonQuery()
            connection.Close()
            Me._adapter = New SqliteDataAdapter("SELECT ID, Word, Code FROM [二字詞]", connection)
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO [二字詞] (ID, Word, Code) VALUES (@ID, @Word, @Code)", connection)
            Me._adapter.InsertCommand.Parameters.Add("@ID", Global.System.Data.DbType.Int32, 0, "ID")
            Me._adapter.InsertCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.InsertCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As 狂龍自訂詞庫DataSet.二字詞DataTable) As Integer
            dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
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
    ''' Reads and writes the 三四字詞 table of the SQLite file named by My.Settings.狂龍自訂詞庫ConnectionString.
    ''' The table is created on first use when the file does not have it yet.
    ''' </summary>
    Partial Public Class 三四字詞TableAdapter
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
            Dim connection As New SqliteConnection(Global.evtenor.My.MySettings.Default.狂龍自訂詞庫ConnectionString)
            connection.Open()
            Dim create As New SqliteCommand("CREATE TABLE IF NOT EXISTS [三四字詞] (ID INTEGER PRIMARY KEY, Word TEXT, Code TEXT)", connection)
            create.ExecuteNonQuery()
            connection.Close()
            Me._adapter = New SqliteDataAdapter("SELECT ID, Word, Code FROM [三四字詞]", connection)
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO [三四字詞] (ID, Word, Code) VALUES (@ID, @Word, @Code)", connection)
            Me._adapter.InsertCommand.Parameters.Add("@ID", Global.System.Data.DbType.Int32, 0, "ID")
            Me._adapter.InsertCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.InsertCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As 狂龍自訂詞庫DataSet.三四字詞DataTable) As Integer
            dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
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
    ''' Reads and writes the 五至九字詞 table of the SQLite file named by My.Settings.狂龍自訂詞庫ConnectionString.
    ''' The table is created on first use when the file does not have it yet.
    ''' </summary>
    Partial Public Class 五至九字詞TableAdapter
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
            Dim connection As New SqliteConnection(Global.evtenor.My.MySettings.Default.狂龍自訂詞庫ConnectionString)
            connection.Open()
            Dim create As New SqliteCommand("CREATE TABLE IF NOT EXISTS [五至九字詞] (ID INTEGER PRIMARY KEY, Word TEXT, Code TEXT)", connection)
            create.ExecuteNonQuery()
            connection.Close()
            Me._adapter = New SqliteDataAdapter("SELECT ID, Word, Code FROM [五至九字詞]", connection)
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO [五至九字詞] (ID, Word, Code) VALUES (@ID, @Word, @Code)", connection)
            Me._adapter.InsertCommand.Parameters.Add("@ID", Global.System.Data.DbType.Int32, 0, "ID")
            Me._adapter.InsertCommand.Parameters.Add("@Word", Global.System.Data.DbType.String, 0, "Word")
            Me._adapter.InsertCommand.Parameters.Add("@Code", Global.System.Data.DbType.String, 0, "Code")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As 狂龍自訂詞庫DataSet.五至九字詞DataTable) As Integer
            dataTable.Clear()
            Return Me.Adapter.Fill(dataTable)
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
