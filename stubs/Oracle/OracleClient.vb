'/*-------------------------------------------------------------------------------
'/*　代役 : ODP.NET (Oracle.DataAccess.Client) の OracleConnection, OracleTransaction,
'/*　       OracleCommand, OracleParameter(Collection), OracleDataAdapter の代わり。
'/*　       Oracle サーバーが無いので、呼び出しはすべて Mono.Data.Sqlite (SQLite) に渡す。
'/*　       接続文字列は "Data Source=<ファイル>"。SQL の :NAME はそのまま SQLite が受ける。
'/*　       プロジェクトが使うメンバーだけを持つ。
'/*　       (SDK が空の RootNamespace を既定のプロジェクト名で埋めるため Global. で名前空間を固定する。)
'/*-------------------------------------------------------------------------------
Imports Mono.Data.Sqlite

Namespace Global.Oracle.DataAccess.Client

    ''' <summary>
    ''' Unlike ODP.NET's OracleConnection, which derives from DbConnection and can be disposed, this
    ''' class has no Dispose and implements no IDisposable. Close is therefore the only way to
    ''' release the SQLite connection it wraps.
    ''' </summary>
    Public Class OracleConnection

        Friend mcnnSqlite As New SqliteConnection()
        Friend mtrnActive As OracleTransaction          '/* 終わっていないトランザクション */

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return mcnnSqlite.ConnectionString
            End Get
            Set(value As String)
                mcnnSqlite.ConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return mcnnSqlite.State
            End Get
        End Property

        ' SQLite は無いファイルを黙って作るが、サーバーに届かなければ接続は失敗する。
        ' それに合わせて、Data Source のファイルが無ければ例外にする。
        Public Sub Open()
            Dim bld As New System.Data.Common.DbConnectionStringBuilder()
            Dim strFile As String = ""

            bld.ConnectionString = ConnectionString
            If bld.ContainsKey("Data Source") Then strFile = CStr(bld("Data Source"))
            If strFile = "" OrElse Not IO.File.Exists(strFile) Then
                Throw New InvalidOperationException("データベースに接続できません: " & strFile)
            End If
            mcnnSqlite.Open()
        End Sub

        Public Sub Close()
            mcnnSqlite.Close()
            mtrnActive = Nothing
        End Sub

        ' SQLite は入れ子を数えるだけで内側の Commit は何もしない。Oracle の接続は 2 つ目の
        ' トランザクションを受け付けないので、終わっていないものがあれば例外にする。
        Public Function BeginTransaction() As OracleTransaction
            If mtrnActive IsNot Nothing Then
                Throw New InvalidOperationException("トランザクションが終わっていません。")
            End If
            mtrnActive = New OracleTransaction(Me, mcnnSqlite.BeginTransaction())
            Return mtrnActive
        End Function

    End Class

    Public Class OracleTransaction

        Friend mtrnSqlite As SqliteTransaction
        Private mcnn As OracleConnection

        Friend Sub New(cnn As OracleConnection, trn As SqliteTransaction)
            mcnn = cnn
            mtrnSqlite = trn
        End Sub

        Public Sub Commit()
            mtrnSqlite.Commit()
            mcnn.mtrnActive = Nothing
        End Sub

        Public Sub Rollback()
            mtrnSqlite.Rollback()
            mcnn.mtrnActive = Nothing
        End Sub

    End Class

    Public Class OracleParameter

        Friend mprmSqlite As SqliteParameter

        Friend Sub New(prm As SqliteParameter)
            mprmSqlite = prm
        End Sub

        Public Property Value As Object
            Get
                Return mprmSqlite.Value
            End Get
            Set(value As Object)
                mprmSqlite.Value = value
            End Set
        End Property

    End Class

    Public Class OracleParameterCollection

        Private mcmdSqlite As SqliteCommand

        Friend Sub New(cmd As SqliteCommand)
            mcmdSqlite = cmd
        End Sub

        ' 名前はコロン無し (SQL 側は :NAME)。
        Public Function Add(name As String, value As Object) As OracleParameter
            Dim prm As New SqliteParameter(":" & name, value)
            mcmdSqlite.Parameters.Add(prm)
            Return New OracleParameter(prm)
        End Function

    End Class

    Public Class OracleCommand

        Friend mcmdSqlite As New SqliteCommand()
        Private mcnn As OracleConnection
        Private mtrn As OracleTransaction
        Private mprms As OracleParameterCollection

        Public Sub New(commandText As String, connection As OracleConnection)
            mprms = New OracleParameterCollection(mcmdSqlite)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Property CommandText As String
            Get
                Return mcmdSqlite.CommandText
            End Get
            Set(value As String)
                mcmdSqlite.CommandText = value
            End Set
        End Property

        Public Property Connection As OracleConnection
            Get
                Return mcnn
            End Get
            Set(value As OracleConnection)
                mcnn = value
                mcmdSqlite.Connection = If(value Is Nothing, Nothing, value.mcnnSqlite)
            End Set
        End Property

        Public Property Transaction As OracleTransaction
            Get
                Return mtrn
            End Get
            Set(value As OracleTransaction)
                mtrn = value
                mcmdSqlite.Transaction = If(value Is Nothing, Nothing, value.mtrnSqlite)
            End Set
        End Property

        ' SQLite は元々名前で結び付けるので、値を持つだけ。
        Public Property BindByName As Boolean

        ''' <summary>
        ''' Parameters always match by their :NAME here, whatever BindByName holds. In ODP.NET,
        ''' BindByName False, its default, binds them by position in the order they are added.
        ''' </summary>
        Public ReadOnly Property Parameters As OracleParameterCollection
            Get
                Return mprms
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return mcmdSqlite.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return mcmdSqlite.ExecuteScalar()
        End Function

    End Class

    Public Class OracleDataAdapter

        Private mcmd As OracleCommand

        Public Sub New(command As OracleCommand)
            mcmd = command
        End Sub

        ' 列の型は宣言型から: INTEGER → Int64, NUMERIC(p,s) → Decimal, VARCHAR(n) → String。
        Public Function Fill(table As DataTable) As Integer
            Dim da As New SqliteDataAdapter(mcmd.mcmdSqlite)
            Return da.Fill(table)
        End Function

    End Class

End Namespace
