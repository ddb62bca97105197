'************************************************************************************
' Gslsn08.Sys.FormControl と Gslsn08.Sys.FrRSize の代替 (共通ライブラリの画面操作)
' 呼び出し元が使うメンバーのみ: Cust コントロールの抽出、中央表示、サイズ変更、
' レポート画面の大きさ。
'************************************************************************************
Namespace Gslsn08.Sys

    ''' <summary>
    ''' レポート表示画面の大きさ (ピクセル)。単独径間は Wd/Hi、連続径間は 01 の組
    ''' </summary>
    Public Enum FrRSize
        ''' <summary>単独径間の幅</summary>
        Wd = 900
        ''' <summary>単独径間の高さ</summary>
        Hi = 1000
        ''' <summary>画面の左右に残す余白</summary>
        InsideLeftW = 10
        ''' <summary>単独径間で画面の上下に残す余白</summary>
        InsideTopW = 10
        ''' <summary>連続径間の幅 (横向き帳票)</summary>
        Wd01 = 1200
        ''' <summary>連続径間の高さ</summary>
        Hi01 = 900
        ''' <summary>連続径間で画面の上下に残す余白</summary>
        InsideTopW01 = 30
    End Enum

    ''' <summary>
    ''' 画面操作
    ''' </summary>
    Public NotInheritable Class FormControl

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 子孫の TextBox_Cust と ComboBox_Cust をすべて取り出す
        ''' </summary>
        ''' <param name="parent">フォームまたはコンテナ</param>
        Public Shared Function GetAllTxtCmbCustControls(ByVal parent As Control) As Control()
            Dim list As New List(Of Control)
            For Each ctl As Control In parent.Controls
                If TypeOf ctl Is Gslsn08.Win.Forms.TextBox_Cust OrElse TypeOf ctl Is Gslsn08.Win.Forms.ComboBox_Cust Then
                    list.Add(ctl)
                End If
                list.AddRange(GetAllTxtCmbCustControls(ctl))
            Next
            Return list.ToArray
        End Function

        ''' <summary>
        ''' フォームをモニタの中央に表示する
        ''' </summary>
        Public Shared Sub CenterPosition(ByVal frm As Form)
            Dim area As Rectangle = Screen.FromControl(frm).WorkingArea
            frm.Location = New Point(area.Left + (area.Width - frm.Width) \ 2, area.Top + (area.Height - frm.Height) \ 2)
        End Sub

        ''' <summary>
        ''' フォームの大きさを変える。画面に収まらない場合は余白を残して画面の大きさに合わせる
        ''' </summary>
        ''' <param name="frm">対象フォーム</param>
        ''' <param name="maximize">True: 最大化する (大きさの指定は使わない)</param>
        ''' <param name="width">幅</param>
        ''' <param name="height">高さ</param>
        ''' <param name="insideLeft">画面の左右に残す余白</param>
        ''' <param name="insideTop">画面の上下に残す余白</param>
        Public Shared Sub ChangeFormSize(ByVal frm As Form, ByVal maximize As Boolean, ByVal width As Integer, ByVal height As Integer, ByVal insideLeft As Integer, ByVal insideTop As Integer)
            If maximize Then
                frm.WindowState = FormWindowState.Maximized
                Exit Sub
            End If
            Dim area As Rectangle = Screen.FromControl(frm).WorkingArea
            frm.WindowState = FormWindowState.Normal
            frm.Size = New Size(Math.Min(width, area.Width - insideLeft * 2), Math.Min(height, area.Height - insideTop * 2))
        End Sub

        ''' <summary>
        ''' タブオーダー (TabIndex を親コンテナからたどって 5 桁ずつ並べた文字列。文字列のまま並べ替えられる)
        ''' </summary>
        ''' <param name="ctl">対象コントロール</param>
        ''' <returns>例: フォーム直下の TabIndex 3 のパネル内の TabIndex 12 → "0000300012"</returns>
        Friend Shared Function TabOrderText(ByVal ctl As Control) As String
            Dim order As String = ""
            Do While ctl IsNot Nothing AndAlso Not TypeOf ctl Is Form
                order = ctl.TabIndex.ToString("00000") & order
                ctl = ctl.Parent
            Loop
            Return order
        End Function

    End Class

End Namespace
