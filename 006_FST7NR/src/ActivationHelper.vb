''' <summary>
''' Turns a numeric activation error code into a Japanese message for display, and also holds one
''' shared APIActivation instance for callers to use. Codes 11 to 20 carry the wording of standard
''' .NET runtime and I/O exceptions. Codes 101 to 166 cover product ID and key input, network
''' adapter setup, server registration and release, license counts, expiry, rental use and
''' proxy-activation data. Code 9999 stands for an unknown error. The lookup is a single Select Case
''' that reads and writes no class state, so its result depends only on the code passed in.
''' </summary>
Public Class ActivationHelper

    ''' <summary>
    ''' A single APIActivation instance, created when the class is first used and shared by every
    ''' caller through ActivationHelper.myActivate; the lookup function below does not touch it.
    ''' </summary>
    Public Shared myActivate As New Newtone.NR.APIActivation
    ''' <summary>
    ''' Returns the message for ErrNo, or an empty string when the code is zero or not in the table.
    ''' For example, 108 gives the text saying the license count has been exceeded.
    ''' </summary>
    Public Shared Function GetAPIErrorMessage(ByVal ErrNo As Integer) As String
        ' This empty default is what any unlisted code falls through to, such as 21, 100 or 167.
        Dim strErrMsg As String = ""
        Select Case ErrNo
            ' Zero returns at once with the empty default, so a caller sees success and an
            ' unlisted code the same way.
            Case 0 : Return strErrMsg
            ' Codes 11 through 20 reuse the descriptions of standard .NET exceptions, running from
            ' out of memory to a path that is too long.
            Case 11 : strErrMsg = "プログラムの実行を継続するためのメモリが不足している場合にスローされる例外。"
            Case 12 : strErrMsg = "入れ子になったメソッド呼び出しが多くなりすぎ、実行スタックがオーバーフローした場合にスローされる例外。 このクラスは継承できません。"
            Case 13 : strErrMsg = "オペレーティング システムが I/O エラーまたは特定の種類のセキュリティエラーのためにアクセスを拒否する場合、スローされる例外。"
            Case 14 : strErrMsg = "ファイルまたはディレクトリの一部が見つからない場合にスローされる例外。"
            Case 15 : strErrMsg = "使用できないドライブまたは共有にアクセスしようとするとスローされる例外。"
            Case 16 : strErrMsg = "ストリームの末尾を越えて読み取ろうとしたときにスローされる例外。"
            Case 17 : strErrMsg = "マネージ アセンブリが見つかったが、読み込むことができない場合にスローされる例外。"
            Case 18 : strErrMsg = "ディスク上に存在しないファイルにアクセスしようとして失敗したときにスローされる例外。"
            Case 19 : strErrMsg = "I/O エラーが発生したときにスローされる例外。"
            Case 20 : strErrMsg = "パス名またはファイル名がシステム定義の最大長を超えている場合にスローされる例外。"
            ' From 101 upward, the messages describe activation outcomes rather than runtime
            ' exceptions, beginning with invalid characters in the product ID and product key.
            Case 101 : strErrMsg = "プロダクトID に不正な文字が含まれています。"
            Case 102 : strErrMsg = "プロダクトキーに不正な文字が含まれています。"
            Case 103 : strErrMsg = "入力されたデータが不正です。"
            Case 104 : strErrMsg = "NIC の設定に失敗しました。（有効化）"
            Case 105 : strErrMsg = "NIC の設定に失敗しました。（無効化）"
            Case 106 : strErrMsg = "MAC アドレスが1 つも取得できませんでした。"
            Case 107 : strErrMsg = "弊社のデータベースには正常に登録されましたが、お客様のPC での認証登録が失敗しました。"
            Case 108 : strErrMsg = "ライセンス数を超えています。"
            Case 109 : strErrMsg = "指定されたプロダクトID とシリアル№は弊社データベースに登録されていません。"
            Case 110 : strErrMsg = "何らかの原因で登録できませんでした。"
            Case 111 : strErrMsg = "そのプロダクトID + シリアル№ + 認証ID は既に登録されているので登録できませんでした。"
            Case 112 : strErrMsg = "確認パスワードが不正です。"
            Case 113 : strErrMsg = "WebServEnv.wai ファイルに問題があります。"
            Case 114 : strErrMsg = "EU 認証済みライセンス総数が取得できませんでした。"
            Case 115 : strErrMsg = "NR 登録ライセンスに問題があります。弊社までご連絡ください。"
            Case 116 : strErrMsg = "弊社のデータベース上の「有効期限」が無効（範囲外など）になっていて更新できませんでした。"
            Case 117 : strErrMsg = "弊社のデータベース上の「有効期限」が無効（前日以前）になっていて更新できませんでした。"
            Case 118 : strErrMsg = "既に認証済のため、この処理は無効です。"
            Case 119 : strErrMsg = "何らかの原因のため、この処理は無効です。"
            Case 120 : strErrMsg = "認証状況確認中に想定外のエラーが発生しました"
            Case 121 : strErrMsg = "このプロダクトID とプロダクトキーには有効期限の利用設定はありません。"
            Case 122 : strErrMsg = "レンタルでご利用の場合は、この処理はできません。"
            Case 123 : strErrMsg = "入力されたデータが不正です。"
            Case 124 : strErrMsg = "お客様のPC での認証登録が失敗しました。再度、当処理を実行してください。"
            Case 125 : strErrMsg = "弊社のデータベースには正常に解除されましたが、お客様のPC での認証解除が失敗しました。"
            Case 126 : strErrMsg = "指定されたプロダクトID/シリアル№/認証ID は弊社データベースに登録されていません。"
            Case 127 : strErrMsg = "何らかの原因で解除できませんでした。"
            Case 128 : strErrMsg = "認証登録されていないため、この処理は無効です。"
            ' Several codes share one text, such as 128 to 130, 132 to 134, and 103 with 123, so
            ' the code cannot be recovered from the message alone.
            Case 129 : strErrMsg = "認証登録されていないため、この処理は無効です。"
            Case 130 : strErrMsg = "認証登録されていないため、この処理は無効です。"
            Case 131 : strErrMsg = "認証済ハードウェア情報が不一致のため、この処理は無効です。"
            Case 132 : strErrMsg = "解除キーが不正です。"
            Case 133 : strErrMsg = "解除キーが不正です。"
            Case 134 : strErrMsg = "解除キーが不正です。"
            Case 135 : strErrMsg = "お客様のPC での認証解除が失敗しました。再度、当処理を実行してください。"
            ' Codes 136 to 147 concern the proxy-activation data file: whether it exists, its
            ' contents, reading, writing, encryption and reuse.
            Case 136 : strErrMsg = "代理認証データファイルが存在しません。"
            Case 137 : strErrMsg = "代理認証データファイルにデータが存在しません。"
            Case 138 : strErrMsg = "代理認証データファイルの内容が不正です。"
            Case 139 : strErrMsg = "代理認証データの読み込みに失敗しました。"
            Case 140 : strErrMsg = "弊社のデータベースには正常に登録されましたが、代理認証データの書き込みが失敗しました。"
            Case 141 : strErrMsg = "暗号化で失敗しました。"
            Case 142 : strErrMsg = "「代理認証データ」と現在お使いのPCの内容が異なるので確定処理が実行できません。"
            Case 143 : strErrMsg = "「代理認証データ」の読み込みに失敗しました。"
            Case 144 : strErrMsg = "この代理認証データファイルは、過去に使用されているので登録に利用できません。"
            Case 145 : strErrMsg = "登録確定に失敗しました。"
            Case 146 : strErrMsg = "登録準備に失敗しました。"
            Case 147 : strErrMsg = "弊社のデータベースには正常に解除されましたが、代理認証データの書き込みが失敗しました。"
            Case 148 : strErrMsg = "パスが設定されていません。"
            Case 149 : strErrMsg = "設定されたパスが存在しません。"
            Case 150 : strErrMsg = "このPC は認証登録されていません。"
            Case 151 : strErrMsg = " お客様のPC での認証解除準備が失敗しました。再度、当処理を実行してください。"
            Case 152 : strErrMsg = "解除準備が失敗しました。"
            Case 153 : strErrMsg = "何らかの原因で回復できませんでした。"
            Case 154 : strErrMsg = "弊社のデータベースにもデータが存在しますので、当処理ではなく、「認証解除」処理を行ってください。"
            Case 155 : strErrMsg = "お客様のPC で認証解除の回復に失敗しました。"
            Case 156 : strErrMsg = "プロダクトID を入力してください。"
            Case 157 : strErrMsg = "プロダクトキーを入力してください。"
            Case 158 : strErrMsg = "お客様のPC で認証登録の回復に失敗しました。弊社のデータベースの登録を解除した上で、再度、認証登録を実行していただく必要があります。"
            Case 159 : strErrMsg = "入力された「プロダクトID」や「プロダクトキー」、PC 情報などが弊社のデータベースに登録されていません。"
            Case 160 : strErrMsg = "このプロダクトID とシリアルNo.の組み合わせはレンタルとして登録できません。もう一度、プロダクトID とプロダクトキーをご確認ください。"
            Case 161 : strErrMsg = "レンタルのご利用期限が過ぎました。"
            Case 162 : strErrMsg = "MAC アドレスかCPU 情報の使用が無効なためこの処理は実行できません。"
            Case 163 : strErrMsg = "「有効期限」の更新に失敗しました。"
            Case 164 : strErrMsg = "使用できない文字列が含まれています。"
            Case 165 : strErrMsg = "「必須設定プロパティ」に値が設定されていません。"
            Case 166 : strErrMsg = "新しい有効期限が同じか古い場合「更新しない」ように設定されているので更新されませんでした。"
            ' 9999 is the only catch-all code with its own text; other unknown values still return
            ' an empty string.
            Case 9999 : strErrMsg = "不明なエラー"
        End Select

        ' Every listed nonzero code arrives here with its message assigned, and no branch throws,
        ' so the function always returns a non-null string.
        Return strErrMsg

    End Function
    
End Class
