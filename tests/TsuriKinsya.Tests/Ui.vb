Imports System.IO
Imports System.Reflection

''' <summary>
''' テスト共通処理: HASP確認の後ろから、プログラム自身の画面を操作する
''' </summary>
Public Module Ui

    Private _Started As Boolean
    Private _Failure As Exception
    Private ReadOnly _Queue As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private _Thread As Threading.Thread
    Private _Top As TsuriKinsya.FrmTop

    ''' <summary>
    ''' body を1本の画面スレッド(STA)で実行する。全テストの画面は同じスレッドで作られ、
    ''' メインメニュー(FrmTop)はプログラムと同じく最初に1度だけ作られて表示される
    ''' </summary>
    Public Sub Run(ByVal body As Action(Of TsuriKinsya.FrmTop))
        If _Thread Is Nothing Then
            _Thread = New Threading.Thread(Sub()
                                               For Each a As Action In _Queue.GetConsumingEnumerable()
                                                   a()
                                               Next
                                           End Sub)
            _Thread.SetApartmentState(Threading.ApartmentState.STA)
            _Thread.IsBackground = True
            _Thread.Start()
        End If
        Dim err As Exception = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        _Queue.Add(Sub()
                       Try
                           Behind()
                           If _Top Is Nothing Then
                               _Top = New TsuriKinsya.FrmTop
                               _Top.Show()
                           End If
                           _Top.Visible = True
                           body(_Top)
                           Application.DoEvents()
                           Rethrow()
                       Catch ex As Exception
                           err = ex
                       Finally
                           ' 現れなかった画面の監視を次のテストへ残さない
                           _Timers.ForEach(Sub(t) t.Dispose())
                           _Timers.Clear()
                           done.Set()
                       End Try
                   End Sub)
        If Not done.WaitOne(180000) Then Throw New TimeoutException("画面操作が終わらない")
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>
    ''' 作業フォルダ(./backup と ./C:/PLCData)を用意し、HASP確認フォームを表示せずに生成する
    ''' (コンストラクタが IstFrmHaspCheck を登録する。表示すると拒否されるため表示しない)
    ''' </summary>
    Public Sub Behind()
        If _Started Then Return
        _Started = True
        Dim here As String = Path.GetDirectoryName(GetType(Ui).Assembly.Location)
        Dim backup As String = Path.Combine(here, "backup")
        Dim work As String = Path.Combine(Path.GetTempPath(), "tk-tests-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Path.Combine(work, "backup"))
        For Each f As String In Directory.GetFiles(backup, "*.mdb")
            File.Copy(f, Path.Combine(work, "backup", Path.GetFileName(f)), True)
        Next
        Environment.CurrentDirectory = work
        ' 起動時の復元処理(「はい」と答えた後)と同じ経路でデータベースを用意する
        For Each name As String In New String() {"EnsenSekou.mdb", "PowerLine.mdb", "Wire.mdb"}
            Cls.ClsDB.MdbExistent(Cls.ClsDB.PLCDataDirPath, name)
        Next
        Dim hasp As New gshsck.FrmHsck(Guid.NewGuid().ToString())
    End Sub

    ''' <summary>フォームの非公開フィールド(コントロール、メニュー項目)を取り出す</summary>
    Public Function Fld(Of T)(ByVal obj As Object, ByVal name As String) As T
        Dim tp As Type = obj.GetType()
        While tp IsNot Nothing
            ' WithEvents のフィールドは "_" + 名前 で保持される
            Dim fi As FieldInfo = If(tp.GetField("_" & name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase),
                                     tp.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase))
            If fi IsNot Nothing Then Return CType(fi.GetValue(obj), T)
            tp = tp.BaseType
        End While
        Throw New MissingFieldException(obj.GetType().Name, name)
    End Function

    ''' <summary>非公開メソッドを呼ぶ</summary>
    Public Function Invoke(ByVal obj As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return obj.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(obj, args)
    End Function

    ''' <summary>
    ''' 型 T のフォームが表示されたら act を1度だけ実行する(モーダルのメッセージループ中に動く)
    ''' </summary>
    Public Sub OnShown(Of T As Form)(ByVal act As Action(Of T))
        Watch(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>メインメニューの検討開始ボタンで検討画面 T を開き、act を実行して閉じる</summary>
    Public Sub OpenStudy(Of T As Form)(ByVal top As TsuriKinsya.FrmTop, ByVal act As Action(Of T))
        OnShown(Of T)(Sub(frm)
                          Try
                              act(frm)
                          Finally
                              frm.Close()
                          End Try
                      End Sub)
        Fld(Of Button)(top, "btnKentouStart").PerformClick()
    End Sub

    ''' <summary>
    ''' 次に表示されたメッセージボックスの本文を控え、ボタン(Yes/No/OK/Cancel)を押す
    ''' </summary>
    Public Sub Answer(ByVal button As String, Optional ByVal seen As List(Of String) = Nothing)
        Watch(Function(f) f.GetType().Name = "MessageBoxForm",
              Sub(f)
                  If seen IsNot Nothing Then seen.Add(MessageText(f))
                  For Each c As Control In f.Controls
                      If TypeOf c Is Button AndAlso c.Text = button Then DirectCast(c, Button).PerformClick() : Return
                  Next
                  Throw New InvalidOperationException("button " & button & " not found")
              End Sub)
    End Sub

    ''' <summary>
    ''' 次に表示されたファイルダイアログ(Mono では CommonDialog の DialogForm)で path のフォルダへ移り
    ''' (初期フォルダの Desktop が無いと保存/開くが拒まれるため)、ファイル名欄に path を入れて保存/開くを押す
    ''' </summary>
    Public Sub AnswerFile(ByVal path As String)
        Watch(Function(f) f.GetType().Name = "DialogForm",
              Sub(f)
                  Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
                  Dim dlg As Object = f.GetType().GetField("owner", flags).GetValue(f)
                  Dim name As ComboBox = CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dlg), ComboBox)
                  Dim ok As Button = CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dlg), Button)
                  Dim view As Object = GetType(FileDialog).GetField("mwfFileView", flags).GetValue(dlg)
                  view.GetType().GetMethod("ChangeDirectory", flags Or BindingFlags.Public, Nothing, {GetType(Object), GetType(String)}, Nothing).
                      Invoke(view, {Nothing, IO.Path.GetDirectoryName(path)})
                  name.Text = path
                  ok.PerformClick()
              End Sub)
    End Sub

    ''' <summary>次に表示された印刷ダイアログ(Mono では CommonDialog の DialogForm)で OK を押す</summary>
    Public Sub AnswerPrint()
        Watch(Function(f) f.GetType().Name = "DialogForm", Sub(f) CType(f.AcceptButton, Button).PerformClick())
    End Sub

    Friend Function MessageText(ByVal f As Form) As String
        Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(fi Is Nothing, f.Text, CStr(fi.GetValue(f)))
    End Function

    Private ReadOnly _Timers As New List(Of Timer)

    ''' <summary>
    ''' 表示中のフォームが match に合えば act を実行する監視タイマーを始める(once なら1度だけ)。act の失敗は控えて Rethrow で投げる
    ''' (Mono のタイマーは処理中に同じタイマーを呼ばないため、監視ごとに別のタイマーを使う)
    ''' </summary>
    Friend Function Watch(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form), Optional ByVal once As Boolean = True) As Timer
        Dim tmr As New Timer With {.Interval = 50}
        _Timers.Add(tmr)
        AddHandler tmr.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Visible AndAlso match(f) Then
                        If once Then
                            tmr.Stop()
                            tmr.Dispose()
                        End If
                        Try
                            act(f)
                        Catch ex As Exception
                            If _Failure Is Nothing Then _Failure = ex
                            f.Close()
                        End Try
                        Return
                    End If
                Next
            End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>帳票ドキュメントの各ページに印字された文字列(ページごとに改行で連結)</summary>
    Public Function PageTexts(ByVal doc As DataDynamics.ActiveReports.Document.Document) As List(Of String)
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim pages As IEnumerable = CType(doc.Pages.GetType().GetField("List", flags).GetValue(doc.Pages), IEnumerable)
        Dim result As New List(Of String)
        For Each page As Object In pages
            Dim texts As New List(Of String)
            For Each item As Object In CType(page.GetType().GetField("Items", flags).GetValue(page), IEnumerable)
                texts.Add(CStr(item.GetType().GetField("Text", flags).GetValue(item)))
            Next
            result.Add(String.Join(vbLf, texts))
        Next
        Return result
    End Function

    ''' <summary>モーダル中に起きた失敗をテストへ返す</summary>
    Public Sub Rethrow()
        Dim ex As Exception = _Failure
        _Failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("モーダル画面での失敗", ex)
    End Sub

End Module
