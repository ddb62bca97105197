' Serves as the main menu form, which picks between a single-span and a continuous-span study and
' opens the maintenance screens. On load it restores the saved position, selects single-span mode
' and fills the line list from the master table, closing when that table can't be read or
' restored. The button, the menu item and a list double-click all reach KinsenLoad, which opens
' the matching study dialog and then shows the menu again or ends the process. The radio buttons
' and the row count of the list's DataTable together decide what is enabled, and closing asks for
' confirmation before saving settings.
Imports System
Imports PLCMessage.Share
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms
Imports Cls
Imports Cls.ClsMy

Public Class FrmTop
    Inherits Gslsn08.Win.Forms.Form_Cust

    ''' <summary>
    ''' Set only in KinsenLoad from the list's SelectedValue and passed with _lineName to FrmRMain.
    ''' </summary>
    Private _controlCode As String
    Private _lineName As String
    ''' <summary>
    ''' True only while Load runs Setting, so Setting's one-time setup is skipped when
    ''' DataMainteEnsen calls it again later.
    ''' </summary>
    Private _FormLoading As Boolean     'フォームロード中

    'Form唯一のインスタンス
    Private Shared _IstFrmTop As FrmTop
    ''' <summary>
    ''' Returns the instance stored by the last constructor call, or Nothing before any FrmTop is
    ''' built.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmTop() As FrmTop
        Get
            Return _IstFrmTop
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Sub New()
        ' 設計時に必要です。
        InitializeComponent()
        ' When IstFrmHaspCheck has not been set, the form is made invisible and the process exits
        ' with code 1 before _IstFrmTop is assigned.
        If gshsck.FrmHsck.IstFrmHaspCheck Is Nothing Then
            Me.Opacity = 0.0R
            Environment.Exit(1)
        End If
        _IstFrmTop = Me
    End Sub

#Region " イベントプロシージャ "

    '******************************目次***************************************************
    '      イベント                                     プロシージャ
    'ー＞[Form]　Load	                    　           FrmTop_Load
    'ー＞[Form]　Closing	                               FrmTop_FormClosing
    'ー＞[Form]　KeyDown	                               FrmTop_KeyDown
    'ー＞[Button]　Click	                               btnExit_Click              
    'ー＞[Button]　Click	                               btnEnsenMainte_Click       
    'ー＞[Button]　Click	                               btnKentouStart_Click
    'ー＞[ListBox] DoubleClick	                           lbxLineName_DoubleClick                 
    'ー＞[RadioButton] CheckedChanged	                   rdoTandoku_CheckedChanged     
    'ー＞[ToolStripMenuItem] Click	                       tspKentouStart_Click
    'ー＞[ToolStripMenuItem] Click	                       tspExit_Click    
    'ー＞[ToolStripMenuItem] Click	                       tsmVerInfo_Click
    'ー＞[ToolStripMenuItem] Click	                       tspEnsenMainte_Click   
    '************************************************************************************

    Private Sub FrmTop_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        _FormLoading = True
        'フォーム　ロード Setting
        Setting()
        _FormLoading = False
    End Sub

    'ー＞[Form]　Form_Closing	
    Private Sub FrmTop_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a user close asks for confirmation; other close reasons go straight to saving.
        ' Answering No cancels the close and skips all saving below.
        Select Case e.CloseReason
            Case CloseReason.UserClosing
                Dim result As DialogResult = PLCMessage.Share.MSG_ProgramExit()
                If result = Windows.Forms.DialogResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If

        End Select
        'フォームの位置を保存
        My.Settings.FrmTopLocationSave = True
        ' A minimized window's Location is not its normal position, so RestoreBounds is stored and
        ' Setting reapplies it on the next load.
        My.Settings.FrmTopLocation = If(Me.WindowState = FormWindowState.Minimized, Me.RestoreBounds.Location, Me.Location)
        My.Settings.Save()
        'マスターデータ保存 True:保存する False:保存しない
        If My.Settings.AutoSaveT Then
            ' AutoSaveT and AutoSaveR independently decide whether each study form's settings
            ' object is saved on close.
            cfgFrmTMain.Default.Save()
        End If
        If My.Settings.AutoSaveR Then
            cfgFrmRMain.Default.Save()
        End If

    End Sub
    'ー＞[Form]　KeyDown	                               
    Private Sub FrmTop_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' And binds tighter than AndAlso, so M, Ctrl and Shift must all be held; KeyPreview set in
        ' Setting lets this fire even when a child control has focus.
        If e.KeyCode = Windows.Forms.Keys.M AndAlso e.Control And e.Shift Then
            'モニタの中央に表示
            FormControl.CenterPosition(Me)
        End If

    End Sub
    'ー＞[Button]　Click	                               
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    'ー＞[Button]　Click	                               
    Private Sub btnEnsenMainte_Click(sender As System.Object, e As System.EventArgs) Handles btnEnsenMainte.Click
        DataMainteEnsen()
    End Sub
    'ー＞[Button]　Click	                               
    Private Sub btnKentouStart_Click(sender As Object, e As System.EventArgs) Handles btnKentouStart.Click
        'ー＞[Button]　btnKentouStart_Click	
        KinsenLoad()
    End Sub
    'ー＞[ListBox] DoubleClick	                           
    Private Sub lbxLineName_DoubleClick(sender As Object, e As System.EventArgs) Handles lbxLineName.DoubleClick
        ' A double-click on the empty area below the items gives NoMatches, so KinsenLoad is not
        ' run with a stale selection.
        Dim lbx As System.Windows.Forms.ListBox = CType(sender, System.Windows.Forms.ListBox)
        'データグリッドをダブルクリックしてもデータがないときは何もしない
        If lbx.IndexFromPoint(lbx.PointToClient(System.Windows.Forms.Control.MousePosition)) <> System.Windows.Forms.ListBox.NoMatches Then
            'ー＞[Button]　btnKentouStart_Click	
            KinsenLoad()
        End If
    End Sub
    'ー＞[RadioButton] CheckedChanged	                   
    Private Sub rdoTandoku_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdoTandoku.CheckedChanged
        ' Only rdoTandoku's event is handled; it fires on both check and uncheck, so choosing
        ' rdoRenzoku also arrives here.
        Dim rdo As RadioButton = CType(sender, RadioButton)
        KentouTypeViewChange(rdo)
    End Sub
    'ー＞[ToolStripMenuItem] Click	                       
    Private Sub tspKentouStart_Click(sender As System.Object, e As System.EventArgs) Handles tspKentouStart.Click
        'ー＞[Button]　btnKentouStart_Click	
        KinsenLoad()
    End Sub
    'ー＞[ToolStripMenuItem] Click	                       
    Private Sub tspExit_Click(sender As System.Object, e As System.EventArgs) Handles tspExit.Click
        Me.Close()
    End Sub
    'ー＞[ToolStripMenuItem] Click
    Private Sub tsmVerInfo_Click(sender As System.Object, e As System.EventArgs) Handles tsmVerInfo.Click
        ClsMsp.VersionInformation()
    End Sub
    'ー＞[ToolStripMenuItem] Click	                       
    Private Sub tspEnsenMainte_Click(sender As System.Object, e As System.EventArgs) Handles tspEnsenMainte.Click
        DataMainteEnsen()
    End Sub
    'ー＞[ToolStripMenuItem] Click	                       
    Private Sub tspPowerLineMainte_Click(sender As System.Object, e As System.EventArgs) Handles tspPowerLineMainte.Click
        DataMaintePowerLine()
    End Sub
    'ー＞[ToolStripMenuItem] Click	                       
    Private Sub tspWireRopeMainte_Click(sender As System.Object, e As System.EventArgs) Handles tspWireRopeMainte.Click
        DataMainteWireRope()
    End Sub


#End Region

#Region " コントロールメソッド "

    ''' <summary>
    ''' The first block runs only during load; the master table read and the enable update run on
    ''' every call.
    ''' </summary>
    Private Sub Setting()
        If _FormLoading Then                            'フォームロード中のみ
            Me.Icon = ClsMy.MyIcon
            Me.KeyPreview = True
            '画像の設定
            picTitle.Image = ClsMy.MyVerGif
            'フォームの座標取得
            If My.Settings.FrmTopLocationSave = True Then
                Me.Location = My.Settings.FrmTopLocation
            Else
                Me.StartPosition = FormStartPosition.CenterScreen
            End If
            rdoTandoku.Checked = True
        End If

        ' ReadMasterTable fills lbxLineName; on failure MdbExistent gets the folder, the file name
        ' and the failure message and title, and a False result ends the application.
        If ClsDB.ReadMasterTable(lbxLineName) = False Then
            'マスターテーブルが読めなかったので復元を試みる
            Dim Msg As String = "バックアップファイルが存在しない為復元できませんでした。" _
                   & Environment.NewLine _
                   & "アプリケーションを終了します。"
            Dim strTitle As String = "復元の失敗"

            If ClsDB.MdbExistent("C:/PLCData/", "EnsenSekou.mdb", Msg, strTitle) = False Then
                MessageBoxCust.Show("アプリケーションを終了します。", "アプリケーションの終了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        End If

        ControlEnableChange()

    End Sub


    Private Sub ControlEnableChange()
        ' Treats the DataSource bound by ReadMasterTable as a DataTable. With 0 rows the form is
        ' forced back to single-span, and both the continuous option and the list are disabled.
        If CType(lbxLineName.DataSource, DataTable).Rows.Count = 0 Then
            rdoTandoku.Checked = True
            rdoRenzoku.Enabled = False
            lbxLineName.Enabled = False
        Else
            rdoRenzoku.Enabled = True
            ' With rows present, the list is enabled only if continuous mode is already chosen;
            ' otherwise it keeps the state KentouTypeViewChange gave it.
            If rdoRenzoku.Checked = True Then
                lbxLineName.Enabled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Acts only when rdo is rdoTandoku and keeps the button and menu captions in step with the
    ''' chosen mode.
    ''' </summary>
    Private Sub KentouTypeViewChange(rdo As RadioButton)
        '単独径間の時
        If rdo Is rdoTandoku Then
            '単独径間の時
            If rdo.Checked = True Then
                btnKentouStart.Text = "単独径間で検討"
                tspKentouStart.Text = "単独径間で検討"
                lbxLineName.Enabled = False

            Else
                '連続径間の時
                btnKentouStart.Text = "連続径間で検討"
                tspKentouStart.Text = "連続径間で検討"
                'データがあった時 rdoRenzokuはEnabledだから、どの順でもいい
                If CType(lbxLineName.DataSource, DataTable).Rows.Count <> 0 Then
                    lbxLineName.Enabled = True
                End If
            End If
        End If
    End Sub


    ''' <summary>吊金車計算開始</summary>
    Private Sub KinsenLoad()
        If rdoTandoku.Checked Then
            Using oFrmTMain As New FrmTMain
                oFrmTMain.ShowDialog(Me)
            End Using
        Else
            ' The line name is read from ClsDB.DTMaster at the list's SelectedIndex, so the list
            ' rows must be in the same order as DTMaster.
            _controlCode = lbxLineName.SelectedValue.ToString()
            _lineName = ClsDB.DTMaster.Rows(lbxLineName.SelectedIndex).Item("LineName").ToString

            Using oFrmRMain As New FrmRMain(_controlCode, _lineName)
                oFrmRMain.ShowDialog(Me)
            End Using
        End If
        ' 検討画面の閉じるボタンで終了確認に「はい」: Mono ではモーダルの中で閉じたメインメニューに終了の通知が届かないため、ここで終了する
        ' 「いいえ」: Mono は閉じるボタンの後で検討画面を閉じるため、メインメニューを表示する
        If Me.IsDisposed Then
            Environment.Exit(0)
        Else
            Me.Visible = True
            ' 結果画面の「メインメニューへ」: Mono は結果画面の中で閉じた検討画面の FormClosed を出さず、ShowDialog で無効にしたメインメニューを有効に戻さないため有効にする
            Me.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A Yes result rebinds the line list through Setting; because _FormLoading is False then, only
    ''' the table read and the enable update run.
    ''' </summary>
    Private Sub DataMainteEnsen()
        Dim frm As New DMEnsenSekou.FrmEnsenTop
        Dim result As DialogResult = ClsMsp.KinsenDataMainte(frm)
        If result = DialogResult.Yes Then
            Setting()
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The maintenance result is ignored here; Using disposes the form once PowerLineDataMainte
    ''' returns.
    ''' </summary>
    Private Sub DataMaintePowerLine()
        Using oDataMainte As New DMPowerLine.FrmPowerLineDataMainte
            ClsMsp.PowerLineDataMainte(oDataMainte)
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as DataMaintePowerLine: the result is not checked and the form is disposed when
    ''' the call returns.
    ''' </summary>
    Private Sub DataMainteWireRope()
        Using oWireRopeMainte As New DMWire.FrmWireMainte
            ClsMsp.WireRopeDataMainte(oWireRopeMainte)
        End Using

    End Sub

#End Region

End Class
