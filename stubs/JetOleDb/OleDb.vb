' Jet OLE DB エンジン (System.Data.OleDb の OleDbConnection / OleDbCommand / OleDbDataAdapter /
' OleDbTransaction と Parameters) の代わり。Mono の System.Data.OleDb は動かず、Access ファイルを
' 読み書きできる部品もないため、.mdb ファイルを SQLite のデータベースとして Mono.Data.Sqlite で開く。
' メンバは ClsDB と保守フォーム (DMEnsenSekou / DMPowerLine / DMWire) が呼ぶものだけ。
Imports System.Data.Common
Imports Mono.Data.Sqlite

''' <summary>
''' データベースへの接続。Jet の接続文字列を SQLite の接続文字列に直して開く。
''' </summary>
Public Class OleDbConnection
    Implements IDisposable

    Private ReadOnly _cn As New SqliteConnection
    Private _connectionString As String = ""

    ''' <summary>
    ''' "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=&lt;path&gt;" の形。Data Source だけを SQLite に渡す。
    ''' Jet と同じく、ファイルが無ければ開くときに失敗させる (FailIfMissing)。
    ''' </summary>
    Public Property ConnectionString() As String
        Get
            Return _connectionString
        End Get
        Set(ByVal value As String)
            Dim jet As New DbConnectionStringBuilder()
            jet.ConnectionString = value
            Dim lite As New DbConnectionStringBuilder()
            ' Only Data Source is carried over to SQLite. Provider and every other keyword, such
            ' as a Jet password, are dropped, unlike OleDbConnection, which passes them to the
            ' provider. A string with no Data Source keyword makes the builder's indexer throw
            ' ArgumentException here, at the moment the property is set.
            lite("Data Source") = jet("Data Source")
            lite("Version") = 3
            lite("FailIfMissing") = True
            _cn.ConnectionString = lite.ConnectionString
            _connectionString = value
        End Set
    End Property

    Friend ReadOnly Property Sqlite() As SqliteConnection
        Get
            Return _cn
        End Get
    End Property

    Public Sub Open()
        _cn.Open()
    End Sub

    Public Sub Close()
        _cn.Close()
    End Sub

    Public Function CreateCommand() As OleDbCommand
        Return New OleDbCommand(Me)
    End Function

    ''' <summary>
    ''' 開いた接続の上でトランザクションを始める。
    ''' </summary>
    Public Function BeginTransaction() As OleDbTransaction
        Return New OleDbTransaction(_cn.BeginTransaction())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _cn.Dispose()
    End Sub

End Class

''' <summary>
''' SQL 文の実行。パラメータは Jet と同じく名前ではなく並び順で ? に当てはめる。
''' </summary>
Public Class OleDbCommand
    Implements IDisposable

    Private ReadOnly _cmd As SqliteCommand
    Private ReadOnly _parameters As OleDbParameterCollection
    Private _transaction As OleDbTransaction

    Friend Sub New(ByVal cn As OleDbConnection)
        _cmd = cn.Sqlite.CreateCommand()
        _parameters = New OleDbParameterCollection(_cmd)
    End Sub

    Friend ReadOnly Property Sqlite() As SqliteCommand
        Get
            Return _cmd
        End Get
    End Property

    Public Property CommandText() As String
        Get
            Return _cmd.CommandText
        End Get
        Set(ByVal value As String)
            _cmd.CommandText = value
        End Set
    End Property

    Public ReadOnly Property Parameters() As OleDbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Public Property Transaction() As OleDbTransaction
        Get
            Return _transaction
        End Get
        Set(ByVal value As OleDbTransaction)
            _transaction = value
            ' Setting Nothing throws NullReferenceException here, unlike OleDbCommand, which
            ' accepts Nothing to clear the transaction.
            _cmd.Transaction = value.Sqlite
        End Set
    End Property

    ''' <summary>
    ''' 変更した行数を返す。
    ''' </summary>
    Public Function ExecuteNonQuery() As Integer
        Return _cmd.ExecuteNonQuery()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _cmd.Dispose()
    End Sub

End Class

''' <summary>
''' コマンドのパラメータ。
''' </summary>
Public Class OleDbParameterCollection

    Private ReadOnly _cmd As SqliteCommand

    Friend Sub New(ByVal cmd As SqliteCommand)
        _cmd = cmd
    End Sub

    ''' <summary>
    ''' 値を次の ? に当てはめる。名前は Jet と同じく使わない (SQLite の名前無しパラメータにする)。
    ''' </summary>
    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        Dim p As New SqliteParameter()
        p.Value = value
        _cmd.Parameters.Add(p)
    End Sub

End Class

''' <summary>
''' 接続上のトランザクション。Commit せずに Dispose すると取り消す。
''' </summary>
Public Class OleDbTransaction
    Implements IDisposable

    Private ReadOnly _tr As SqliteTransaction

    Friend Sub New(ByVal tr As SqliteTransaction)
        _tr = tr
    End Sub

    Friend ReadOnly Property Sqlite() As SqliteTransaction
        Get
            Return _tr
        End Get
    End Property

    Public Sub Commit()
        _tr.Commit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _tr.Dispose()
    End Sub

End Class

''' <summary>
''' SELECT の結果を DataTable に読み込む。接続が閉じていれば Fill の間だけ開く。
''' </summary>
Public Class OleDbDataAdapter
    Implements IDisposable

    Private ReadOnly _da As SqliteDataAdapter

    Public Sub New(ByVal selectCommand As OleDbCommand)
        _da = New SqliteDataAdapter(selectCommand.Sqlite)
    End Sub

    ''' <summary>
    ''' 読み込んだ行数を返す。
    ''' </summary>
    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Return _da.Fill(dataTable)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _da.Dispose()
    End Sub

End Class
