Option Strict Off
Option Explicit On

''' <summary>
''' The record of chosen phrases: two-character words in 二字詞, three- and four-character words in 三_四字詞.
''' </summary>
Partial Public Class 選擇詞句記錄檔DataSet
    Inherits Global.System.Data.DataSet

    Private table二字詞 As New WordDataTable("二字詞")

    ''' <summary>Its TableName, and so a BindingSource's DataMember, is 三_四字詞, without the leading underscore.</summary>
    Private table_三_四字詞 As New WordDataTable("三_四字詞")

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "選擇詞句記錄檔DataSet"
        MyBase.Tables.Add(Me.table二字詞)
        MyBase.Tables.Add(Me.table_三_四字詞)
    End Sub

    Public ReadOnly Property 二字詞() As WordDataTable
        Get
            Return Me.table二字詞
        End Get
    End Property

    Public ReadOnly Property _三_四字詞() As WordDataTable
        Get
            Return Me.table_三_四字詞
        End Get
    End Property
End Class

Namespace 選擇詞句記錄檔DataSetTableAdapters

    ''' <summary>The 二字詞 table of the SQLite file named by My.Settings.選擇詞句記錄檔ConnectionString.</summary>
    Partial Public Class 二字詞TableAdapter
        Inherits WordTableAdapter

        Public Sub New()
            MyBase.New(Global.evtenor.My.MySettings.Default.選擇詞句記錄檔ConnectionString, "二字詞")
        End Sub
    End Class

    ''' <summary>The 三_四字詞 table of the SQLite file named by My.Settings.選擇詞句記錄檔ConnectionString.</summary>
    Partial Public Class 三_四字詞TableAdapter
        Inherits WordTableAdapter

        Public Sub New()
            MyBase.New(Global.evtenor.My.MySettings.Default.選擇詞句記錄檔ConnectionString, "三_四字詞")
        End Sub
    End Class
End Namespace
