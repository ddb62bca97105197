' Builds a wire-stringing design calculation report, shows it in an ActiveReports viewer and lets
' the user save it as PDF. The constructor stores the study kind and, for continuous-span kinds,
' the result screen that supplies the section checkboxes. On load, the form is sized, a PDF button
' is inserted, the default toolbar is trimmed and the report is generated, in that order. A
' single-span study runs one report; a continuous-span study runs each ticked section separately
' and appends their pages into one document. The toolbar button with Id 1000 is routed through
' ToolClick to Export, which writes that stored document to a file.
Imports DataDynamics.ActiveReports.Export.Pdf
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports
Imports Cls
Imports Cls.ClsCH
Imports PLCMessage
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys
Imports DEN = DMEnsenSekou
Imports DMWire.ConductorWire
Public Class FrmReport
#Region "プロパティ"
  ''' <summary>
  ''' Stays empty until AReport sets it; it feeds both the window caption and the default PDF file
  ''' name.
  ''' </summary>
  Private _Title As String = ""
  Private _KentouType As Cls.ClsCH.KentouType
  Private _Cyusyaku As String
  ''' <summary>
  ''' Assigned only for continuous-span kinds, and only the continuous-span branch of AReport reads
  ''' it.
  ''' </summary>
  Private _IstRSub As FrmRSub
  ''' <summary>
  ''' Set by AReport, and Export writes this object's Document, so Export relies on AReport having
  ''' run first.
  ''' </summary>
  Private _Report As ActiveReport3
  ''' <summary>
  ''' Shared slot that each constructor call overwrites, so it always refers to the most recently
  ''' created form.
  ''' </summary>
  Private Shared _IstFrmReport As FrmReport

  Public Shared ReadOnly Property IstFrmReport() As FrmReport
    Get
      Return _IstFrmReport
    End Get
  End Property
#End Region

#Region "コンストラクタ"
  '************************************************************************************
  ' 機能       : コンストラクタ  
  ' 返り値     : なし
  ' 機能説明   : 
  ' 備考       : 
  '************************************************************************************
  Public Sub New(ByVal kentouType As Cls.ClsCH.KentouType, Optional ByVal cyusyaku As String = "")
    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()
    ' InitializeComponent() 呼び出しの後で初期化を追加します。
    '検討種別の設定
    _KentouType = kentouType
    '中写一式ラベルの設定
    _Cyusyaku = cyusyaku
    '検討結果画面の取得
    If _KentouType <> KentouType.TanDokuKoukan Then _IstRSub = FrmRSub.IstFrmRSub
    ' Published through IstFrmReport so other code can reach this form.
    _IstFrmReport = Me
  End Sub
#End Region

#Region "イベント"
  '************************************************************************************
  ' 機能       : FrmReportのロード時  
  ' 返り値     : なし
  ' 機能説明   : 後処理  
  '　　　　　　　レポート生成、メニュー追加・変更
  '************************************************************************************
  Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '画面サイズ調整
    Setting()
    'Exportボタンの追加        
    AddExportMenu()
    'メニューの改変
    ChangeMenu()
    'レポート生成
    AReport()
  End Sub
  '************************************************************************************
  ' 機能       : レポートビューアーメニュークリック時  
  ' 返り値     : なし
  ' 機能説明   : 1000：PDF保存
  ' 備考       : 
  '************************************************************************************
  Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) _
  Handles Viewer.ToolClick
    Try
      ' ToolClick fires for every toolbar tool; only Id 1000, the button added in AddExportMenu,
      ' is handled here.
      Select Case e.Tool.Id
        Case 1000
          'PDF保存
          Call Export()
      End Select
    Catch ex As Exception
      ' Shows the full exception text, stack included.
      MessageBoxCust.Show(ex.ToString)
    End Try

  End Sub
#End Region

#Region "表示設定"
  '************************************************************************************
  ' 機能       : 表示設定
  ' 返り値     : なし
  ' 機能説明   : アイコン、表示位置、サイズを設定
  '　　　　　　　
  '************************************************************************************
  Private Sub Setting()
    'アイコンの取得
    Me.Icon = ClsMy.MyIcon
    '表示位置、大きさの変更
    If _KentouType = KentouType.TanDokuKoukan Then
      ' Single-span uses the Wd/Hi/InsideTopW sizes; the other kinds use the 01 variants below.
      FormControl.ChangeFormSize(Me, False, FrRSize.Wd, FrRSize.Hi, FrRSize.InsideLeftW, FrRSize.InsideTopW)
    Else
      FormControl.ChangeFormSize(Me, False, FrRSize.Wd01, FrRSize.Hi01, FrRSize.InsideLeftW, FrRSize.InsideTopW01)
    End If
    '中央表示
    Me.CenterToScreen()

  End Sub
#End Region

#Region "レポート"
  Private Sub AReport()
    Try
      Select Case _KentouType
        Case KentouType.TanDokuKoukan
          'タイトルの取得
          _Title = "吊金車による延線施工設計計算・単独径間"
          '報告書の生成
          _Report = New ARptTMain(_Cyusyaku)
          ' Running fills the report's Document with pages before the viewer is given it.
          _Report.Run(True)
        Case KentouType.RenKoukanEndEndEkidou, _
             KentouType.RenKoukanFreeEndEkidou, _
             KentouType.RenKoukanFreeFreeEkidou
          'タイトルの取得
          _Title = "吊金車による延線施工設計計算・連続径間"

          ' Using disposes the wait dialog whether generation finishes or throws; the result
          ' screen is passed to its constructor.
          Using waitDlg As New dlgWait(_IstRSub)
            waitDlg.Show()
            'チェックBOX情報の取得
            Dim printItems As Boolean() = _IstRSub.IsPrintItems
            '報告書の生成
            _Report = New ActiveReport3

            If printItems(0) = True Then
              waitDlg.FreeText = "設計条件を生成中"
              Dim report01 As ActiveReport3 = New ARptR01TettouJyuudan
              report01.Run(True)
              _Report.Document.Pages.AddRange(report01.Document.Pages)
            End If

            If printItems(1) = True Then
              waitDlg.FreeText = "入力条件を生成中"
              Dim report02 As ActiveReport3 = New ARptR02Input
              report02.Run(True)
              _Report.Document.Pages.AddRange(report02.Document.Pages)
            End If

            If printItems(2) = True Then
              waitDlg.FreeText = "弛度張力計算書を生成中"
              ' Row count minus one picks the layout. For example, 25 rows give 24 and Type2, 10
              ' rows give 9 and Type1, and 1 row gives 0, which falls through to Type3, as does
              ' anything from 40 up.
              Dim kensuu As Integer = FrmRMain.IstFrmRMain.DtEnsen.Rows.Count - 1
              Dim report03 As ActiveReport3
              If kensuu >= 1 AndAlso kensuu <= 19 Then
                report03 = New ARptR03ChidoTension_Type1
              ElseIf kensuu >= 20 AndAlso kensuu <= 39 Then
                report03 = New ARptR03ChidoTension_Type2
              Else
                report03 = New ARptR03ChidoTension_Type3
              End If

              report03.Run(True)
              _Report.Document.Pages.AddRange(report03.Document.Pages)
            End If

            If printItems(3) = True Then
              waitDlg.FreeText = "各種状況計算書を生成中"
              ' Same row-count thresholds as the tension section.
              Dim kensuu As Integer = FrmRMain.IstFrmRMain.DtEnsen.Rows.Count - 1
              Dim report04 As ActiveReport3
              If kensuu >= 1 AndAlso kensuu <= 19 Then
                report04 = New ARptR04VariousSituation_Type1
              ElseIf kensuu >= 20 AndAlso kensuu <= 39 Then
                report04 = New ARptR04VariousSituation_Type2
              Else
                report04 = New ARptR04VariousSituation_Type3
              End If
              report04.Run(True)
              _Report.Document.Pages.AddRange(report04.Document.Pages)
            End If

            If printItems(4) = True Then
              waitDlg.FreeText = "負荷係数計算書を生成中"
              ' Same row-count thresholds again.
              Dim kensuu As Integer = FrmRMain.IstFrmRMain.DtEnsen.Rows.Count - 1
              Dim report05 As ActiveReport3
              If kensuu >= 1 AndAlso kensuu <= 19 Then
                report05 = New ARptR05HukaKeisuu_Type1
              ElseIf kensuu >= 20 AndAlso kensuu <= 39 Then
                report05 = New ARptR05HukaKeisuu_Type2
              Else
                report05 = New ARptR05HukaKeisuu_Type3
              End If
              report05.Run(True)
              _Report.Document.Pages.AddRange(report05.Document.Pages)
            End If

          End Using

      End Select
      'フォームのタイトルに設定
      Me.Text = _Title & "[" & DateTime.Now().Date.ToString("yyyyMMdd") & "]"
      'レポートのセット
      Viewer.Document = _Report.Document
    Catch ex As Exception
      ' The error dialog lets the user choose: 終了 ends the whole application, and any other answer
      ' closes only this form.
      If MessageBoxError.Show("レポートの生成エラー", "レポートの生成に失敗しました", ex) = MessageBoxError.DialogResultMsg.終了 Then
        Application.Exit()
      Else
        Me.Close()
      End If
    End Try

  End Sub
#End Region

#Region "メニュー"
  '************************************************************************************
  ' 機能       : メニューの表示エリアを名称変更  
  ' 返り値     : なし
  ' 機能説明   : 
  ' 備考       : 
  '************************************************************************************
  Private Sub ChangeMenu()
    'アウトラインを表示しない
    Me.Viewer.Toolbar.Tools.RemoveAt(24)
    '名称変更
    Me.Viewer.Toolbar.Tools.RemoveAt(23)  '検索総当
    ' Removal runs from the highest index down so that each removal does not shift the tools still
    ' to be removed. These indices count the PDF button already inserted at position 3, which is
    ' why AddExportMenu must run first.
    Me.Viewer.Toolbar.Tools.RemoveAt(22)  '検索設定
    Me.Viewer.Toolbar.Tools.RemoveAt(21)  '検索設定区切り
    Me.Viewer.Toolbar.Tools.RemoveAt(6)  '連続
    Me.Viewer.Toolbar.Tools.RemoveAt(5)  '見開き
    Me.Viewer.Toolbar.Tools.RemoveAt(1)  'ズーム設定
    Me.Viewer.Toolbar.Tools.RemoveAt(0)  '概要を表示
    '拡大縮小、戻り

    Me.Viewer.Toolbar.Tools.Item(0).Caption = "印刷"
    ' From here the indices refer to the list left after the eight removals, where position 0 is
    ' the print tool.
    Me.Viewer.Toolbar.Tools.Item(0).ToolTip = "印刷"
    Me.Viewer.Toolbar.Tools.Item(3).ToolTip = "検索"
    Me.Viewer.Toolbar.Tools.Item(5).ToolTip = "単一ページ"
    Me.Viewer.Toolbar.Tools.Item(6).ToolTip = "複数ページ"
    Me.Viewer.Toolbar.Tools.Item(7).ToolTip = "連続ページ"
    Me.Viewer.Toolbar.Tools.Item(9).ToolTip = "縮小"
    Me.Viewer.Toolbar.Tools.Item(10).ToolTip = "拡大"
    Me.Viewer.Toolbar.Tools.Item(11).ToolTip = "ズーム"
    Me.Viewer.Toolbar.Tools.Item(13).ToolTip = "前ページ"
    Me.Viewer.Toolbar.Tools.Item(14).ToolTip = "次ページ"
    Me.Viewer.Toolbar.Tools.Item(15).ToolTip = "現在のページ番号"
  End Sub

  '************************************************************************************
  ' 機能       : PDF保存ボタンの追加
  ' 返り値     : なし
  ' 機能説明   : 
  ' 備考       : 
  '************************************************************************************
  Private Sub AddExportMenu()
    'Exportボタンの設定
    Dim button1 As New DataDynamics.ActiveReports.Toolbar.Button
    button1.ImageIndex = 13
    button1.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
    button1.Caption = "PDFの保存"
    ' ToolClick matches this Id to start the PDF export.
    button1.Id = 1000
    button1.ToolTip = "PDF形式で保存"
    'exportボタン追加
    Me.Viewer.Toolbar.Tools.Insert(3, button1)
  End Sub
  '************************************************************************************
  ' 機能       : PDFへの出力
  ' 返り値     : なし
  ' 機能説明   : 
  ' 備考       : 
  '************************************************************************************
  Private Sub Export()
    ' The Finally block disposes the dialog and the exporter on every path, including cancel and
    ' failure.
    Dim svf As New SaveFileDialog
    Dim pdfExporter As New PdfExport
    'タイトル領域にタイトルと作成日を表示する。
    Me.Text = _Title & "[" & DateTime.Now().Date.ToString("yyyyMMdd") & "]"
    Try
      'PDFファイル
      svf.AddExtension = True
      svf.DefaultExt = "pdf"
      svf.Filter = "PDFファイル(*.pdf)|*.pdf"
      ' The default file name equals the caption, and AddExtension appends .pdf if the user omits
      ' it.
      svf.FileName = _Title & "[" & DateTime.Now().Date.ToString("yyyyMMdd") & "]"
      If svf.ShowDialog() = Windows.Forms.DialogResult.OK Then
        ' Writes the document already built by AReport; nothing is regenerated.
        pdfExporter.Export(_Report.Document, svf.FileName)
      Else
        ' On cancel, Finally still runs, then the method returns without any message.
        Exit Sub
      End If
    Catch ex1 As Exception
      ' Any exception from the dialog or the export shows the save-failure message and skips the
      ' completion message.
      Call Report.MSG_SaveMiss()
      Exit Sub
    Finally
      svf.Dispose()
      pdfExporter.Dispose()
    End Try
    ' Reached only after a successful export; it reports the chosen file path.
    Call Report.MSG_SaveComplete(svf.FileName)
  End Sub
#End Region

End Class
