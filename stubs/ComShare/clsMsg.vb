' Stands in for ComShare.MS.clsMsg, the shared message box: one short text per message ID, with the
' buttons its callers read.
Namespace ComShare.MS
    Public Class clsMsg
        Public Enum メッセージID
            I016 = 16
            Excelファイル出力完了 = 16
            DATA_SAVED = 16
            確認050 = 50
            W092intran = 92
            MSG_ID_150 = 150
            MSG_ID_152 = 152
            項目重複 = 168
            anc169 = 169
            発表項目なし = 169
            M179 = 179
            データ初期化条件 = 179
            Q180 = 180
            選択した年度の学期前学期コピー時確認 = 180
            前期データを引き継ぎます = 180
            E182 = 182
            照会190 = 190
            MSG_ID_213 = 213
            ID372 = 372
            ID376 = 376
            ID400 = 400
            ID405 = 405
            ID462 = 462
            MSG_ID_514 = 514
            MSG_ID_515 = 515
            Company = 1001
            Kakunin
            GakunenDouitsu
            KakuteiZumi
            YoshiMisentaku
            SetumeiHyoshi
            E_入力必須
            未選択エラー
            確定の上書き確認
            _書式は既に他の人が使用中でしばらくお待ち下さい_
            _選択した書式を上書きしますがよろしいですか_
            _書式を新規登録しますがよろしいですか_
            _保存完了しました_
            _が存在しないため削除は出来ません_
            呼び出し元で使用中のため破棄することができません
            _書式の全データが削除されます_よろしいですか_
            _削除しました_
            _保存が出来ませんでした_
            書式は既に他の人が使用中です
            _が入力されていません_
            _は使用できません_
            _作成中の書式のため使用できません_
            情報_処理キャンセル
            書式未確定のため確認
            上書き警告
            情報_初期配置に戻す
            情報_保存完了 = 1013
        End Enum

        ' Texts by ID; {0}, {1}... take the caller's arguments. A leading "?" asks Yes/No, "!" Yes/No/Cancel.
        Private Shared ReadOnly Texts As New Dictionary(Of Integer, String) From {
            {16, "Excelファイルを出力しました。"}, {50, "?{0}を削除します。よろしいですか？"},
            {92, "読み込めない画像があったため、その画像は表示されません。"},
            {135, "?修了証のパターンを変更します。よろしいですか？"}, {150, "{0}を選択してください。"},
            {152, "{0}が見つかりません。"}, {166, "?表示する項目を初期状態に戻します。よろしいですか？"},
            {168, "{0}行目の項目が他の行と重複しています。"}, {169, "{0}する項目を一つ以上残してください。"},
            {179, "?{0}の項目を{1}します。よろしいですか？"}, {180, "?前の学期の内容をこの学期に引き継ぎます。よろしいですか？"},
            {182, "一つの教科に表示できる項目は25までです。"}, {190, "貼り付ける項目がありません。"},
            {212, "?{0}にコピーします。よろしいですか？"}, {213, "?グループを{0}します。よろしいですか？"},
            {220, "確定をしてから書式名を決めてください。"}, {221, "書式名を入力してください。"},
            {372, "データベース({0})に接続できませんでした。"}, {376, "データフォルダ({0})が見つかりません。"},
            {400, "システムのバージョン情報が正しくありません。"},
            {405, "{0}に{1}年度のデータベースがありません。{2}年度のデータを用意してください。"},
            {462, "データベースのバージョンが{0}年度のプログラムと合いません。"},
            {514, "{0}しました。"}, {515, "{1}できませんでした。{0}"},
            {659, "?フォントを追加項目に適用します。よろしいですか？"},
            {1001, "コピーが完了しました。"}, {1002, "?{0}を行います。よろしいですか？"},
            {1003, "コピー元とコピー先の学年が同じです。"}, {1004, "コピー先の学年は確定済みです。"},
            {1005, "コピーする用紙を選択してください。"}, {1006, "?表紙のパターンを変更します。よろしいですか？"},
            {1007, "{0}を入力してください。"}, {1008, "{0}が選択されていません。"},
            {1009, "?設定済みの内容を変更します。よろしいですか？"},
            {1010, "書式「{0}」は他の人が使用中です。しばらくお待ちください。"},
            {1011, "?選択した書式を上書きします。よろしいですか？"}, {1012, "?書式を新規登録します。よろしいですか？"},
            {1013, "保存しました。"}, {1014, "{0}が存在しないため削除できません。"},
            {1015, "{0}で使用中のため削除できません。"}, {1016, "?書式の全データを削除します。よろしいですか？"},
            {1017, "削除しました。"}, {1018, "保存できませんでした。{0}"}, {1019, "この書式は他の人が使用中です。"},
            {1020, "{0}が入力されていません。"}, {1021, "「{0}」は使用できません。"},
            {1022, "作成中の書式のため使用できません。"}, {1023, "!書式を保存して終了しますか？"},
            {1024, "?書式が確定されていません。このまま保存しますか？"}, {1025, "?書式を上書き保存します。よろしいですか？"},
            {1026, "?初期配置に戻します。よろしいですか？"}}

        Public Shared Function ShowMessage(owner As IWin32Window, id As メッセージID, ParamArray args() As Object) As DialogResult
            Dim s As String = Nothing
            If Not Texts.TryGetValue(id, s) Then s = "メッセージ " & CInt(id)
            Dim btn = MessageBoxButtons.OK, icon = MessageBoxIcon.Information
            If s.StartsWith("?") OrElse s.StartsWith("!") Then
                btn = If(s(0) = "?"c, MessageBoxButtons.YesNo, MessageBoxButtons.YesNoCancel)
                icon = MessageBoxIcon.Question
                s = s.Substring(1)
            End If
            Return MessageBox.Show(owner, String.Format(s, args), "通知表作成", btn, icon)
        End Function
    End Class
End Namespace

' The files also write MS.clsMsg where the framework's own global namespace MS hides ComShare.MS.
Namespace MS
    Public Class clsMsg : Inherits ComShare.MS.clsMsg : End Class
End Namespace
