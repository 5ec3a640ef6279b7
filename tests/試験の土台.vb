''' <summary>
''' 各試験の土台: スタブでサンプルセーブを作り、エディターの窓を開く。
''' </summary>
Public MustInherit Class 試験の土台
    Implements IDisposable

    ''' <summary>
    ''' A fresh folder under the temp path for each test instance keeps every test's save files
    ''' apart.
    ''' </summary>
    Protected ReadOnly フォルダ As String = Path.Combine(Path.GetTempPath(), "ver002試験" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly 画面 As New エディター
    ''' <summary>
    ''' Texts of MsgBoxes answered through MsgBox応答 are collected here for assertions.
    ''' </summary>
    Protected ReadOnly 受けた文 As New List(Of String)

    Protected Sub New()
        Directory.CreateDirectory(フォルダ)
        画面.Show()
    End Sub

    ''' <summary>
    ''' スタブでセーブを作る。名前は SAVE01.DAT など。
    ''' </summary>
    Protected Function セーブ作成(名前 As String, Optional シナリオ名 As String = "グランドキャンペーン") As String
        Dim パス = Path.Combine(フォルダ, 名前)
        SaveMaker.サンプルセーブ作成.作成(パス, シナリオ名)
        Return パス
    End Function

    ''' <summary>
    ''' メニューの「開く」から、ファイルダイアログにパスを入れて開く。出たメッセージは 受けた文 に入る。
    ''' </summary>
    Protected Sub 開く(パス As String)
        ファイルダイアログ応答(パス)
        MsgBox応答(受けた文)
        画面.開くOToolStripMenuItem1.PerformClick()
        予約取消()
    End Sub

    ''' <summary>
    ''' サンプルセーブを作って開き、指定のページを選ぶ。
    ''' </summary>
    Protected Function サンプルを開く(Optional ページ As Integer = 0) As String
        Dim パス = セーブ作成("SAVE01.DAT")
        開く(パス)
        画面.TabControl1.SelectedIndex = ページ
        Return パス
    End Function

    ''' <summary>
    ''' 動作でダイアログが開かなければ True。開いたら閉じて False。
    ''' </summary>
    Protected Function 開かない(動作 As Action) As Boolean
        Dim 開いた = False
        応答予約(Function(f) f IsNot 画面,
                 Sub(f)
                     開いた = True
                     f.DialogResult = DialogResult.Cancel
                     f.Close()
                 End Sub)
        動作()
        予約取消()
        ' True means no dialog appeared, which the tests use to detect refusals that stop before
        ' any input.
        Return Not 開いた
    End Function

    Protected Function 保存データ() As Byte()
        Return 画面.太平洋の嵐３SaveData
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        予約取消()
        画面.Dispose()
        ' Deleting recursively after disposing the editor removes the sample saves.
        Directory.Delete(フォルダ, True)
    End Sub

End Class
