' Turns a response code picked in the list box into a Japanese explanation shown on the form. The
' button handler copies the selected item's text into Label5. It then reads that label back,
' converts it to a number and walks an If/ElseIf chain of codes to choose the text for anslbl.
' Label5 is the state shared by the two steps, so it must be written before the chain runs. The
' list's code strings and all labels come from the designer file.
Public Class Form1

  ''' <summary>
  ''' Builds the form. InitializeComponent must run before any handler touches ListBox1, Label5 or
  ''' anslbl, because it creates those controls.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    'この呼び出しは Windows フォーム デザイナで必要です。
    InitializeComponent()

    'InitializeComponent() 呼び出しの後で初期化を追加します。

  End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With nothing selected, the handler returns without changing either label, so the
        ' previous code and explanation stay on screen.
        If ListBox1.SelectedItem Is Nothing Then
            Exit Sub
        End If

        Label5.Text = CType(ListBox1.SelectedItem, String)

        ' Each branch reparses Label5.Text with CDbl. Every list item is a plain integer string,
        ' so choosing "227" gives 227.0, fails every earlier test and stops at the 227 branch. A
        ' non-numeric item would make CDbl throw instead.
        If CDbl(Label5.Text) = 110 Then
            anslbl.Text = "RESTコマンドのためのマーカー返答である"

        ElseIf CDbl(Label5.Text) = 120 Then
            anslbl.Text = "サービスは停止しているが、【数字】分後に準備できる"

        ElseIf CDbl(Label5.Text) = 125 Then
            anslbl.Text = "データコネクションはすでに確立されている。このコネクションで転送を開始する"

        ElseIf CDbl(Label5.Text) = 150 Then
            anslbl.Text = "ファイルステータスは正常である。データコネクションを確立する"

        ElseIf CDbl(Label5.Text) = 200 Then
            anslbl.Text = "コマンドは正常に受け入れられた"

        ElseIf CDbl(Label5.Text) = 202 Then
            anslbl.Text = "コマンドは実装されていない。SITEコマンドでOSコマンドが適切でない場合など"

        ElseIf CDbl(Label5.Text) = 211 Then
            anslbl.Text = "STATコマンドに対するレスポンス"

        ElseIf CDbl(Label5.Text) = 212 Then
            anslbl.Text = "STATコマンドによるディレクトリ情報を示す"

        ElseIf CDbl(Label5.Text) = 213 Then
            anslbl.Text = "STATコマンドによるファイル情報を示す"

        ElseIf CDbl(Label5.Text) = 214 Then
            anslbl.Text = "HELPコマンドに対するレスポンス"

        ElseIf CDbl(Label5.Text) = 215 Then
            anslbl.Text = "SYSTコマンドに対するレスポンス"

        ElseIf CDbl(Label5.Text) = 220 Then
            anslbl.Text = "新規ユーザー向けに準備が整った。ログイン時に表示される場合を想定している"

        ElseIf CDbl(Label5.Text) = 221 Then
            anslbl.Text = "コントロールコネクションを切断する。QUITコマンド時のレスポンス"

        ElseIf CDbl(Label5.Text) = 225 Then
            anslbl.Text = "データコネクションを確立した。データの転送は行われていない"

        ElseIf CDbl(Label5.Text) = 226 Then
            anslbl.Text = "要求されたリクエストは成功した。データコネクションをクローズする"

        ElseIf CDbl(Label5.Text) = 227 Then
            anslbl.Text = "PASVコマンドへのレスポンス。h1～h4はIPアドレス、p1～p2はポート番号を示す"

        ElseIf CDbl(Label5.Text) = 230 Then
            anslbl.Text = "ユーザーログインの成功"

        ElseIf CDbl(Label5.Text) = 250 Then
            anslbl.Text = "要求されたコマンドによる操作は正常終了した"

        ElseIf CDbl(Label5.Text) = 257 Then
            anslbl.Text = "ファイルやディレクトリを作成したというのがRFCでの意味だが、MKDコマンドの結果以外にも、実際にはPWDコマンドの結果にも用いられる"

        ElseIf CDbl(Label5.Text) = 331 Then
            anslbl.Text = "パスワードの入力を求める"

        ElseIf CDbl(Label5.Text) = 332 Then
            anslbl.Text = "ACCTコマンドで課金情報を指定する必要がある"

        ElseIf CDbl(Label5.Text) = 350 Then
            anslbl.Text = "他の何らかの情報を求めている"

        ElseIf CDbl(Label5.Text) = 421 Then
            anslbl.Text = "サービスを提供できない。コントロールコネクションを終了する。サーバのシャットダウン時など"

        ElseIf CDbl(Label5.Text) = 425 Then
            anslbl.Text = "データコネクションをオープンできない"

        ElseIf CDbl(Label5.Text) = 426 Then
            anslbl.Text = "何らかの原因により、コネクションをクローズし、データ転送も中止した"

        ElseIf CDbl(Label5.Text) = 450 Then
            ' 450 has the same text as 550, and 452 the same as 552, but each is a separate
            ' literal, so editing one leaves the other unchanged.
            anslbl.Text = "要求されたリクエストはアクセス権限やファイルシステムの理由で実行できない"

        ElseIf CDbl(Label5.Text) = 451 Then
            anslbl.Text = "ローカルエラーのため処理を中止した"

        ElseIf CDbl(Label5.Text) = 452 Then
            anslbl.Text = "ディスク容量の問題で実行できない"

        ElseIf CDbl(Label5.Text) = 500 Then
            anslbl.Text = "コマンドの文法エラー"

        ElseIf CDbl(Label5.Text) = 501 Then
            anslbl.Text = "引数やパラメータの文法エラー"

        ElseIf CDbl(Label5.Text) = 502 Then
            anslbl.Text = "コマンドは未実装である"

        ElseIf CDbl(Label5.Text) = 503 Then
            anslbl.Text = "コマンドを用いる順番が間違っている"

        ElseIf CDbl(Label5.Text) = 504 Then
            anslbl.Text = "引数やパラメータが未実装"

        ElseIf CDbl(Label5.Text) = 530 Then
            anslbl.Text = "ユーザーはログインできなかった"

        ElseIf CDbl(Label5.Text) = 532 Then
            anslbl.Text = "ファイル送信には、ACCTコマンドで課金情報を確認しなくてはならない"

        ElseIf CDbl(Label5.Text) = 550 Then
            anslbl.Text = "要求されたリクエストはアクセス権限やファイルシステムの理由で実行できない"

        ElseIf CDbl(Label5.Text) = 551 Then
            anslbl.Text = "ページ構造のタイプの問題で実行できない"

        ElseIf CDbl(Label5.Text) = 552 Then
            anslbl.Text = "ディスク容量の問題で実行できない"

        ElseIf CDbl(Label5.Text) = 553 Then
            ' Last case. Every code in the list has its own branch, so the empty Else below is not
            ' reached with the current items. A code added without a branch would leave anslbl
            ' showing the previous explanation.
            anslbl.Text = "ファイル名が間違っているため実行できない"

        Else

        End If

    End Sub
End Class
