Option Strict Off
Option Explicit On

''' <summary>
''' The user's own word list: two-character words in 二字詞, three- and four-character words in 三四字詞,
''' five- to nine-character words in 五至九字詞.
''' </summary>
Partial Public Class 狂龍自訂詞庫DataSet
    Inherits Global.System.Data.DataSet

    Private table二字詞 As New WordDataTable("二字詞")

    Private table三四字詞 As New WordDataTable("三四字詞")

    Private table五至九字詞 As New WordDataTable("五至九字詞")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "狂龍自訂詞庫DataSet"
        MyBase.Tables.Add(Me.table二字詞)
        MyBase.Tables.Add(Me.table三四字詞)
        MyBase.Tables.Add(Me.table五至九字詞)
    End Sub

    Public ReadOnly Property 二字詞() As WordDataTable
        Get
            Return Me.table二字詞
        End Get
    End Property

    Public ReadOnly Property 三四字詞() As WordDataTable
        Get
            Return Me.table三四字詞
        End Get
    End Property

    Public ReadOnly Property 五至九字詞() As WordDataTable
        Get
            Return Me.table五至九字詞
        End Get
    End Property
End Class

Namespace 狂龍自訂詞庫DataSetTableAdapters

    ''' <summary>The 二字詞 table of the SQLite file named by My.Settings.狂龍自訂詞庫ConnectionString.</summary>
    Partial Public Class 二字詞TableAdapter
        Inherits WordTableAdapter

        Public Sub New()
            MyBase.New(Global.evtenor.My.MySettings.Default.狂龍自訂詞庫ConnectionString, "二字詞")
        End Sub
    End Class

    ''' <summary>The 三四字詞 table of the SQLite file named by My.Settings.狂龍自訂詞庫ConnectionString.</summary>
    Partial Public Class 三四字詞TableAdapter
        Inherits WordTableAdapter

        Public Sub New()
            MyBase.New(Global.evtenor.My.MySettings.Default.狂龍自訂詞庫ConnectionString, "三四字詞")
        End Sub
    End Class

    ''' <summary>The 五至九字詞 table of the SQLite file named by My.Settings.狂龍自訂詞庫ConnectionString.</summary>
    Partial Public Class 五至九字詞TableAdapter
        Inherits WordTableAdapter

        Public Sub New()
            MyBase.New(Global.evtenor.My.MySettings.Default.狂龍自訂詞庫ConnectionString, "五至九字詞")
        End Sub
    End Class
End Namespace
