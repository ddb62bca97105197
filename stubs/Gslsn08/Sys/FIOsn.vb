'************************************************************************************
' Gslsn08.Sys.FIOsn の代替 (共通ライブラリのファイル入出力)
' 呼び出し元が使うメンバーのみ: オブジェクトのバイナリ保存と、ダイアログを出しての読込み。
'************************************************************************************
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Namespace Gslsn08.Sys

    ''' <summary>
    ''' ファイル入出力
    ''' </summary>
    Public NotInheritable Class FIOsn

        ''' <summary>
        ''' 読込み結果
        ''' </summary>
        Public Enum FileSOResult
            ''' <summary>読み込めた</summary>
            OK
            ''' <summary>保存形式のデータでない (壊れている、または別の種類のファイル)</summary>
            NotType
            ''' <summary>読込み中のエラー (ファイルが読めない、型が読み込めない等)</summary>
            Err
            ''' <summary>ダイアログでキャンセルされた</summary>
            Cancel
        End Enum

        Private Sub New()
        End Sub

        ''' <summary>
        ''' オブジェクトをバイナリ形式でファイルに保存する
        ''' </summary>
        ''' <param name="obj">保存するオブジェクト (Serializable)</param>
        ''' <param name="path">保存先</param>
        ''' <returns>保存できたら True</returns>
        Public Shared Function SaveToBinaryFile(ByVal obj As Object, ByVal path As String) As Boolean
            Try
                Using fs As New FileStream(path, FileMode.Create, FileAccess.Write)
                    Dim bf As New BinaryFormatter
                    bf.Serialize(fs, obj)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' ファイルを開くダイアログを表示し、選ばれたファイルのオブジェクトを読み込む
        ''' </summary>
        ''' <param name="dlg">設定済みのダイアログ (呼び出し側は後で FileName を読む)</param>
        ''' <param name="obj">読み込んだオブジェクト</param>
        ''' <returns>読込み結果</returns>
        Public Shared Function OpenFromBinaryFile(ByVal dlg As OpenFileDialog, ByRef obj As Object) As FileSOResult
            If dlg.ShowDialog() <> DialogResult.OK Then
                Return FileSOResult.Cancel
            End If
            Try
                Using fs As New FileStream(dlg.FileName, FileMode.Open, FileAccess.Read)
                    Dim bf As New BinaryFormatter
                    obj = bf.Deserialize(fs)
                End Using
                Return FileSOResult.OK
            Catch ex As SerializationException
                Return FileSOResult.NotType
            Catch ex As Exception
                Return FileSOResult.Err
            End Try
        End Function

    End Class

End Namespace
