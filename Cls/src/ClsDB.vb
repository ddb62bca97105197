' Loads the power-line, wire-rope and construction data from Access databases under PLCDataDirPath
' through Jet OLE DB into shared DataTables. Before reading the power-line and wire databases,
' MdbExistent checks that the file exists and, if the user agrees, restores it from the backup
' folder under the program's directory. GetDtFromMdb is the common query helper: GetPowerLineDt
' and GetWireDt add a display-name column and rescale values, ReadMasterTable binds the line list
' to a ListBox, and GetEnsenDt loads the rows for one control code. The tables are shared state,
' and the properties return copies. DTMaster and DtEnsen throw until ReadMasterTable and
' GetEnsenDt have set their tables.
Imports JetOleDb
Imports Gslsn08.Win.Forms
Imports System.IO


Public Class ClsDB

#Region "メンバ変数"

    ''' <summary>
    ''' Stays Nothing until ReadMasterTable succeeds; this is the same table instance the ListBox is
    ''' bound to.
    ''' </summary>
    Private Shared _dtMaster As DataTable


    Private Shared _dtEnsen As DataTable

    ''' <summary>
    ''' These are built once from the path properties when the class is first used.
    ''' </summary>
    Private Shared ReadOnly _CnEnsenName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & EnsenSekouMdbPath
    Private Shared ReadOnly _CnPowerLineName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PowerLineMdbPath
    Private Shared ReadOnly _CnWireName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & WireMdbPath

    ''' <summary>
    ''' Created empty and refilled on each load, so DtPowerLine and DtWire return an empty copy
    ''' before the first load.
    ''' </summary>
    Private Shared _dtPowerLine As New DataTable
    Private Shared _dtWire As New DataTable

    Private Sub New()
    End Sub

#End Region

#Region "プロパティ"

    Public Shared ReadOnly Property PLCDataDirPath() As String
        Get
            Return ClsCH.PLCDATA_DIR
        End Get
    End Property

    ''' <summary>復元元のバックアップ(.mdb)のフォルダ。作業フォルダではなくプログラムのフォルダの backup</summary>
    Public Shared ReadOnly Property BackupDirPath() As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "backup")
        End Get
    End Property


#Region "電力線データ"

    Public Shared ReadOnly Property PowerLineMdbName() As String
        Get
            Return ClsCH.POWERLINE_MDBNAME
        End Get
    End Property

    Public Shared ReadOnly Property PowerLineMdbPath() As String
        Get
            Return PLCDataDirPath & PowerLineMdbName
        End Get
    End Property

    Public Shared ReadOnly Property DtPowerLine() As DataTable
        Get
            ' A copy is returned so callers cannot change the shared cache or the rows of a later
            ' reload.
            Return _dtPowerLine.Copy
        End Get
    End Property

#End Region

#Region "ワイヤロープデータ"

    Public Shared ReadOnly Property WireMdbName() As String
        Get
            Return ClsCH.WIRE_MDBNAME
        End Get
    End Property


    Public Shared ReadOnly Property WireMdbPath() As String
        Get
            Return PLCDataDirPath & WireMdbName
        End Get
    End Property

    Public Shared ReadOnly Property DtWire() As DataTable
        Get
            Return _dtWire.Copy
        End Get
    End Property

#End Region

#Region "延線データ"

    Public Shared ReadOnly Property EnsenSekouMdbName() As String
        Get
            Return ClsCH.ENSEN_MDBNAME
        End Get
    End Property

    Public Shared ReadOnly Property EnsenSekouMdbPath() As String
        Get
            Return PLCDataDirPath & EnsenSekouMdbName
        End Get
    End Property

    Public Shared ReadOnly Property DtEnsen() As DataTable
        Get
            Return _dtEnsen.Copy
        End Get
    End Property

#End Region

    Public Shared ReadOnly Property DTMaster() As DataTable
        Get
            Return _dtMaster.Copy()
        End Get
    End Property

#End Region

#Region "メソッド"

#Region "mdbファイルの存在を確認"

    ''' <summary>
    ''' 対象のmdbファイルが指定のディレクトリに存在するかを調べる
    ''' </summary>
    ''' <param name="DirPath"></param>
    ''' <param name="FileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function MdbExistent(ByVal DirPath As String, ByVal FileName As String, _
                                       ByVal ErrorMsg As String, ByVal ErrorMsgTitle As String) As Boolean

        Dim strPath As String
        ' Adds a separator only when one is missing, e.g. "C:/PLCData" with "Wire.mdb" becomes
        ' "C:/PLCData/Wire.mdb".
        If DirPath.EndsWith("/") Then
            strPath = DirPath & FileName
        Else
            strPath = DirPath & "/" & FileName
        End If

        If Not File.Exists(strPath) Then


                ' The user decides whether to restore. Only No, or a missing backup file, returns
                ' False; any other dialog result ends with True.
                Select Case PLCMessage.Share.MSG_FileRestore(strPath)

                    Case Windows.Forms.DialogResult.No

                        Return False

                    Case Windows.Forms.DialogResult.Yes

                        ' The backup folder is resolved against the program folder, not the
                        ' process's current directory.
                        Dim backUpSrc As String = Path.Combine(BackupDirPath, FileName)

                        Dim copyDist As String = strPath

                        ' ErrorMsg and ErrorMsgTitle are shown only in this case, where the backup
                        ' copy itself is absent.
                        If Not File.Exists(backUpSrc) Then

                            MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)

                            Return False

                        End If

                        ' The folder is created first so the copy does not fail when the data
                        ' folder has never existed.
                        IO.Directory.CreateDirectory(PLCDataDirPath)

                        ' No overwrite flag is passed; the destination was just found missing.
                        File.Copy(backUpSrc, copyDist)

                End Select


        End If

        Return True

    End Function

    ''' <summary>
    ''' Restores from the backup without asking and without existence checks. File.Copy throws if
    ''' the backup is missing or the destination already exists.
    ''' </summary>
    Public Shared Sub MdbExistent(ByVal DirPath As String, ByVal FileName As String)

        Dim strPath As String
        If DirPath.EndsWith("/") Then
            strPath = DirPath & FileName
        Else
            strPath = DirPath & "/" & FileName
        End If

        Dim backUpSrc As String = Path.Combine(BackupDirPath, FileName)

        Dim copyDist As String = strPath

        IO.Directory.CreateDirectory(PLCDataDirPath)

        File.Copy(backUpSrc, copyDist)
    End Sub

#End Region

#Region "データベースからデータを取得し、DataTableを作成する"

    ''' <summary>
    ''' DBからテーブルを作成する
    ''' </summary>
    ''' <param name="cnName">接続文字列</param>
    ''' <param name="dt">データテーブル</param>
    ''' <param name="sql">SQL文</param>
    ''' <param name="blnMsg">メッセージ表示</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetDtFromMdb(ByVal cnName As String,
                                         ByRef dt As DataTable,
                                         ByVal sql As String,
                                         Optional ByVal blnMsg As Boolean = True) As Boolean

        'DBに接続する
        Dim adoCn As New OleDbConnection
        ' Fill opens and closes the connection itself, so the method never calls Open.
        adoCn.ConnectionString = cnName
        Dim adoCmd As OleDbCommand = adoCn.CreateCommand
        Dim adoDp As New OleDbDataAdapter(adoCmd)

        Try
            'SQLコマンド設定
            adoCmd.CommandText = sql
            'データテーブルクリア
            dt.Clear()
            'データ取得
            Call adoDp.Fill(dt)

        Catch ex As Exception

            ' Every failure makes the method return False; blnMsg only controls whether the
            ' database-access message is shown.
            If blnMsg = True Then
                Call PLCMessage.Share.MSG_DBAccessMiss()
            End If

            Return False

        Finally

            ' These run on both the success and the failure path, including the Return False in
            ' Catch.
            Call adoCn.Close()
            Call adoCn.Dispose()
            Call adoDp.Dispose()

        End Try

        Return True

    End Function

#Region "電力線データを作成"

    ''' <summary>
    ''' 電力線データを作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPowerLineDt() As DataTable

        Dim backUpMsg As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim backUpTitle As String = "復元の失敗"

        ' Returns Nothing when the file is missing and is not restored, so callers must handle a
        ' Nothing table.
        If Not MdbExistent(PLCDataDirPath, PowerLineMdbName, backUpMsg, backUpTitle) Then
            Return Nothing
        End If

        Dim sql As String = ""
        sql = "SELECT "
        sql &= "Key, 種別, サイズ, 弾性係数_SI, 弾性係数_CGS, "
        sql &= "線膨張係数, 合計断面積, 直径, 重量, "
        sql &= "張力_SI, 張力_CGS"
        sql &= " FROM PowerLineData ORDER BY 種別, サイズ"

        ' blnMsg is False, so a failed query returns Nothing without a message.
        If Not GetDtFromMdb(_CnPowerLineName, _dtPowerLine, sql, False) Then Return Nothing

        ' After a reload, dt.Clear removes rows but keeps the added column, so this check prevents
        ' adding a duplicate.
        If _dtPowerLine.Columns.Item(ClsCH.PL_DT_CN_SYUBETSU_FULL) Is Nothing Then

            _dtPowerLine.Columns.Add(ClsCH.PL_DT_CN_SYUBETSU_FULL, GetType(String))

        End If

        ' Each load starts from rows freshly filled from the database, so the scaling below is
        ' applied only once to each value.
        For i As Integer = 0 To _dtPowerLine.Rows.Count - 1

            With _dtPowerLine.Rows(i)
                ' The number is the 1-based position in 種別/サイズ order, e.g. the third row gives
                ' "[3]：<種別> <サイズ>[mm²]".
                .Item(ClsCH.PL_DT_CN_SYUBETSU_FULL) = "[" & (i + 1).ToString & "]：" & _
                        _dtPowerLine.Rows(i)(ClsCH.PL_DT_CN_SYUBETSU).ToString & " " & _
                        _dtPowerLine.Rows(i)(ClsCH.PL_DT_CN_SIZE).ToString & "[mm²]"
            End With

            _dtPowerLine.Rows(i).Item(ClsCH.PL_DT_CN_DANSEIKEISUU_CGS) = String.Format("{0:0}",
                                                                                        Convert.ToDecimal(_dtPowerLine.Rows(i) _
                                                                                        (ClsCH.PL_DT_CN_DANSEIKEISUU_CGS)) * 1000.0)

            _dtPowerLine.Rows(i).Item(ClsCH.PL_DT_CN_SENBOUTYOUKEISUU) = Convert.ToDecimal(_dtPowerLine.Rows(i) _
                                                                                      (ClsCH.PL_DT_CN_SENBOUTYOUKEISUU)) / 1000000.0

        Next

        _dtPowerLine.TableName = "電力線"

        Return _dtPowerLine.Copy()

    End Function

#End Region

#Region "ワイヤロープデータを作成"

    ''' <summary>
    ''' ワイヤロープデータを作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetWireDt() As DataTable

        Dim backUpMsg As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim backUpTitle As String = "復元の失敗"

        If Not MdbExistent(PLCDataDirPath, WireMdbName, backUpMsg, backUpTitle) Then
            Return Nothing
        End If

        Dim sql As String = ""
        sql = "SELECT "
        sql &= "Key, [No], 種別, 線種, "
        sql &= "径, 上層素線径, 計算断面積, "
        sql &= "切断荷重_SI, 切断荷重_CGS, 単位重量"
        sql &= " FROM WireData ORDER BY 種別, 径, 線種"

        ' The result is not checked, so a failed query still continues with whatever rows _dtWire
        ' holds.
        Call GetDtFromMdb(_CnWireName, _dtWire, sql)

        If _dtWire.Columns.Item(ClsCH.WIRE_DT_CN_SYUBETSU_FULL) Is Nothing Then
            _dtWire.Columns.Add(ClsCH.WIRE_DT_CN_SYUBETSU_FULL, GetType(String))
        End If

        For i As Integer = 0 To _dtWire.Rows.Count - 1

            With _dtWire.Rows(i)
                ' The 線種 digits are mapped in sequence: "0" is removed, then 1 to 5 become A種, B種,
                ' C種, G種 and 特種. For example, "2" gives "B種" and "10" gives "1" and then "A種".
                .Item(ClsCH.WIRE_DT_CN_SYUBETSU_FULL) = "[" & (i + 1).ToString & "]：" & _
                        _dtWire.Rows(i)(ClsCH.WIRE_DT_CN_SYUBETSU).ToString & " " & _
                        _dtWire.Rows(i)(ClsCH.WIRE_DT_CN_SENSYU).ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " & _
                        _dtWire.Rows(i)(ClsCH.WIRE_DT_CN_KEI).ToString & "[mm]"
            End With

            ' The CGS breaking load is multiplied by 1000 and stored as a rounded whole-number
            ' string.
            _dtWire.Rows(i).Item(ClsCH.WIRE_DT_CN_SETSUDANKAJYU_CGS) = String.Format("{0:0}",
                                                                                        Convert.ToDecimal(_dtWire.Rows(i) _
                                                                                        (ClsCH.WIRE_DT_CN_SETSUDANKAJYU_CGS)) * 1000)

        Next

        _dtWire.TableName = "ワイヤロープ"

        Return _dtWire.Copy()

    End Function

#End Region

    ''' <summary>
    ''' On success it returns True and the list shows LineName while its SelectedValue is
    ''' ControlCode. On failure it shows a message and leaves the list unbound.
    ''' </summary>
    Public Shared Function ReadMasterTable(ByVal lbx As ListBox) As Boolean

        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = _CnEnsenName
        Dim adoCmd As OleDbCommand = adoCn.CreateCommand
        Dim adoDp As New OleDbDataAdapter(adoCmd)
        Dim sql As String = "SELECT LineName, ControlCode FROM Master"

        ' dtEnsenMaster is disposed when the Using block ends, so a copy is cached and bound instead.
        Using dtEnsenMaster As New DataTable("EnsenMaster")
            Try
                'SQLコマンド設定
                adoCmd.CommandText = sql
                'データ取得
                adoDp.Fill(dtEnsenMaster)

                _dtMaster = dtEnsenMaster.Copy()

                ' The list is bound to the cached table itself, not a copy, so _dtMaster must not
                ' be replaced while the list still uses it.
                lbx.DataSource = _dtMaster
                lbx.DisplayMember = "LineName"
                lbx.ValueMember = "ControlCode"

            Catch ex As Exception

                Call MessageBoxCust.Show(EnsenSekouMdbName & "へのアクセスに失敗しました。", _
                                     "Connection Error",
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Error)
                ' Returning inside Using still disposes dtEnsenMaster and runs Finally.
                Return False

            Finally
                adoCn.Close()
                adoCn.Dispose()
                adoDp.Dispose()
            End Try
        End Using

        Return True

    End Function

    ''' <summary>
    ''' Every call replaces _dtEnsen with a new table that holds only the rows for ctrlCode, ordered
    ''' by No.
    ''' </summary>
    Public Shared Function GetEnsenDt(ByVal ctrlCode As String) As DataTable

        Dim sql As String = ""
        sql = "SELECT"
        sql &= " EnsenSekou.No AS [No],"
        sql &= " EnsenSekou.TettouNo AS [鉄塔番号],"
        sql &= " EnsenSekou.L1 AS [L1(m)],"
        sql &= " EnsenSekou.L2 AS [L2(m)],"
        sql &= " EnsenSekou.L3 AS [L38m)],"
        sql &= " EnsenSekou.Shita1 AS [θ(°)],"
        sql &= " EnsenSekou.Shita2 AS [θ(’)],"
        sql &= " EnsenSekou.NoToNo AS [鉄塔～鉄塔],"
        sql &= " EnsenSekou.H AS [H(m)],"
        sql &= " EnsenSekou.S AS [S(m)],"
        sql &= " EnsenSekou.a AS [a(m)],"
        sql &= " EnsenSekou.b AS [b(m)]"

        ' Single quotes are doubled so the code stays one SQL literal, e.g. A'B becomes 'A''B'.
        sql &= " FROM EnsenSekou WHERE ControlCode = '" & Replace(ctrlCode, "'", "''") & "'"

        sql &= " ORDER BY [No]"

        Dim dtWork As New DataTable()

        ' On failure a message is shown and the table is still returned, possibly without the
        ' queried columns.
        Call GetDtFromMdb(_CnEnsenName, dtWork, sql, True)

        ' These two columns are not in the database and start empty for every row.
        dtWork.Columns.Add("c(m)", GetType(String))
        dtWork.Columns.Add("δ(m)", GetType(String))

        dtWork.TableName = "延線データ"

        _dtEnsen = dtWork

        Return _dtEnsen.Copy()

    End Function
#End Region
#End Region

End Class
