Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property _ヘレニエン() As String
            Get
                Return ResourceManager.GetString("_ヘレニエン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペロスピロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ペロスピロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペロスピロン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ペロスピロン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベロテック() As String
            Get
                Return ResourceManager.GetString("_ベロテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベロトラルスタット塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベロトラルスタット塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベロム() As String
            Get
                Return ResourceManager.GetString("_ベロム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペロリック() As String
            Get
                Return ResourceManager.GetString("_ペロリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペングッド() As String
            Get
                Return ResourceManager.GetString("_ペングッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンクラート() As String
            Get
                Return ResourceManager.GetString("_ベンクラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンクルシン() As String
            Get
                Return ResourceManager.GetString("_ペンクルシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンコール配合() As String
            Get
                Return ResourceManager.GetString("_ベンコール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンザリン() As String
            Get
                Return ResourceManager.GetString("_ベンザリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンザル５０() As String
            Get
                Return ResourceManager.GetString("_ベンザル５０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンザルコニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_ベンザルコニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンジックス() As String
            Get
                Return ResourceManager.GetString("_ベンジックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンジルペニシリンカリウム() As String
            Get
                Return ResourceManager.GetString("_ベンジルペニシリンカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンジルペニシリンベンザチン() As String
            Get
                Return ResourceManager.GetString("_ベンジルペニシリンベンザチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンジルペニシリンベンザチン水和物() As String
            Get
                Return ResourceManager.GetString("_ベンジルペニシリンベンザチン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンジング() As String
            Get
                Return ResourceManager.GetString("_ベンジング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンズフォー() As String
            Get
                Return ResourceManager.GetString("_ベンズフォー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンズブロマロン() As String
            Get
                Return ResourceManager.GetString("_ベンズブロマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンズマロン() As String
            Get
                Return ResourceManager.GetString("_ベンズマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンゼトニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_ベンゼトニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンセリン() As String
            Get
                Return ResourceManager.GetString("_ペンセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンタサ() As String
            Get
                Return ResourceManager.GetString("_ペンタサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンダザック() As String
            Get
                Return ResourceManager.GetString("_ベンダザック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンタジン三角() As String
            Get
                Return ResourceManager.GetString("_ペンタジン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンタミジンイセチオン酸塩() As String
            Get
                Return ResourceManager.GetString("_ペンタミジンイセチオン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンダムスチン塩酸塩点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ベンダムスチン塩酸塩点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンチルヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("_ベンチルヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンチルヒドロクロロチアジドレセルピンカルバゾクロム() As String
            Get
                Return ResourceManager.GetString("_ベンチルヒドロクロロチアジドレセルピンカルバゾクロム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンテイビス吸入() As String
            Get
                Return ResourceManager.GetString("_ベンテイビス吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンテト酸カルシウム三ナトリウム() As String
            Get
                Return ResourceManager.GetString("_ペンテト酸カルシウム三ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンテト酸亜鉛三ナトリウム() As String
            Get
                Return ResourceManager.GetString("_ペンテト酸亜鉛三ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペントイル() As String
            Get
                Return ResourceManager.GetString("_ペントイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペントキシベリンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_ペントキシベリンクエン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペントシリン注射用() As String
            Get
                Return ResourceManager.GetString("_ペントシリン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペントナ() As String
            Get
                Return ResourceManager.GetString("_ペントナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペントバルビタールカルシウム() As String
            Get
                Return ResourceManager.GetString("_ペントバルビタールカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンフィル() As String
            Get
                Return ResourceManager.GetString("_ペンフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンフォチアミン() As String
            Get
                Return ResourceManager.GetString("_ベンフォチアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンブリンＡＱネーザル() As String
            Get
                Return ResourceManager.GetString("_ペンブリンＡＱネーザル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンプロペリンリン酸塩() As String
            Get
                Return ResourceManager.GetString("_ベンプロペリンリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンラファキシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ベンラファキシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンラリズマブ() As String
            Get
                Return ResourceManager.GetString("_ベンラリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンリスタ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ベンリスタ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ベンリスタ皮下注() As String
            Get
                Return ResourceManager.GetString("_ベンリスタ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ペンレス() As String
            Get
                Return ResourceManager.GetString("_ペンレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボアラクリーム() As String
            Get
                Return ResourceManager.GetString("_ボアラクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボアラ軟膏() As String
            Get
                Return ResourceManager.GetString("_ボアラ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボイダン() As String
            Get
                Return ResourceManager.GetString("_ボイダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボイデヤ() As String
            Get
                Return ResourceManager.GetString("_ボイデヤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボインリール() As String
            Get
                Return ResourceManager.GetString("_ボインリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボウイオウギトウ防已黄耆湯() As String
            Get
                Return ResourceManager.GetString("_ボウイオウギトウ防已黄耆湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボウイ防己() As String
            Get
                Return ResourceManager.GetString("_ボウイ防己", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボウフウツウセイサン防風通聖散() As String
            Get
                Return ResourceManager.GetString("_ボウフウツウセイサン防風通聖散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボウフウ防風() As String
            Get
                Return ResourceManager.GetString("_ボウフウ防風", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホエスミン() As String
            Get
                Return ResourceManager.GetString("_ホエスミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホエミゲル() As String
            Get
                Return ResourceManager.GetString("_ホエミゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポエルテン() As String
            Get
                Return ResourceManager.GetString("_ポエルテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポートラーザ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ポートラーザ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホーネル() As String
            Get
                Return ResourceManager.GetString("_ホーネル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホーリット() As String
            Get
                Return ResourceManager.GetString("_ホーリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホーリン() As String
            Get
                Return ResourceManager.GetString("_ホーリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホーリンＶ膣錠() As String
            Get
                Return ResourceManager.GetString("_ホーリンＶ膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボカブリア() As String
            Get
                Return ResourceManager.GetString("_ボカブリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボキシロン() As String
            Get
                Return ResourceManager.GetString("_ボキシロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボグシール() As String
            Get
                Return ResourceManager.GetString("_ボグシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホグス配合() As String
            Get
                Return ResourceManager.GetString("_ホグス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボクソク樸樕() As String
            Get
                Return ResourceManager.GetString("_ボクソク樸樕", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホクナリン() As String
            Get
                Return ResourceManager.GetString("_ホクナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボグリダーゼ() As String
            Get
                Return ResourceManager.GetString("_ボグリダーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボグリボース() As String
            Get
                Return ResourceManager.GetString("_ボグリボース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボクロスポリン() As String
            Get
                Return ResourceManager.GetString("_ボクロスポリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポサコナゾール() As String
            Get
                Return ResourceManager.GetString("_ポサコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポサコナゾール三角() As String
            Get
                Return ResourceManager.GetString("_ポサコナゾール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボシュリフ三角() As String
            Get
                Return ResourceManager.GetString("_ボシュリフ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスアプレピタント点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ホスアプレピタント点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスアンプレナビルカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_ホスアンプレナビルカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポスカール() As String
            Get
                Return ResourceManager.GetString("_ポスカール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスカルネットナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ホスカルネットナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスタマチニブナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ホスタマチニブナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボスチニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("_ボスチニブ水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポスチニン() As String
            Get
                Return ResourceManager.GetString("_ポスチニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポステリザンＦ坐薬() As String
            Get
                Return ResourceManager.GetString("_ポステリザンＦ坐薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポステリザン軟膏() As String
            Get
                Return ResourceManager.GetString("_ポステリザン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホストイン静注() As String
            Get
                Return ResourceManager.GetString("_ホストイン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスネツピタント三角() As String
            Get
                Return ResourceManager.GetString("_ホスネツピタント三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスフェニトインナトリウム() As String
            Get
                Return ResourceManager.GetString("_ホスフェニトインナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスフルコナゾール() As String
            Get
                Return ResourceManager.GetString("_ホスフルコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスポール() As String
            Get
                Return ResourceManager.GetString("_ホスポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホマイシン() As String
            Get
                Return ResourceManager.GetString("_ホスホマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホマイシンNa静注() As String
            Get
                Return ResourceManager.GetString("_ホスホマイシンNa静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホマイシンカルシウム() As String
            Get
                Return ResourceManager.GetString("_ホスホマイシンカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホマイシンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_ホスホマイシンカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホマイシンナトリウム() As String
            Get
                Return ResourceManager.GetString("_ホスホマイシンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホマイシンナトリウム静注() As String
            Get
                Return ResourceManager.GetString("_ホスホマイシンナトリウム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスホミン() As String
            Get
                Return ResourceManager.GetString("_ホスホミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスマイ() As String
            Get
                Return ResourceManager.GetString("_ホスマイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスマリン() As String
            Get
                Return ResourceManager.GetString("_ホスマリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスミシン() As String
            Get
                Return ResourceManager.GetString("_ホスミシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスミシンＳ耳科用() As String
            Get
                Return ResourceManager.GetString("_ホスミシンＳ耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスミシンS静注() As String
            Get
                Return ResourceManager.GetString("_ホスミシンS静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボスミン外用() As String
            Get
                Return ResourceManager.GetString("_ボスミン外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボスミン注() As String
            Get
                Return ResourceManager.GetString("_ボスミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスラビン() As String
            Get
                Return ResourceManager.GetString("_ホスラビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスラブコナゾールＬリシンエタノール付加物() As String
            Get
                Return ResourceManager.GetString("_ホスラブコナゾールＬリシンエタノール付加物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスリボン配合() As String
            Get
                Return ResourceManager.GetString("_ホスリボン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスレノール() As String
            Get
                Return ResourceManager.GetString("_ホスレノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホスレボドパホスカルビドパ皮下注() As String
            Get
                Return ResourceManager.GetString("_ホスレボドパホスカルビドパ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポスロットルＳ() As String
            Get
                Return ResourceManager.GetString("_ポスロットルＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボセンタン() As String
            Get
                Return ResourceManager.GetString("_ボセンタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボセンタン水和物() As String
            Get
                Return ResourceManager.GetString("_ボセンタン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホソイドン() As String
            Get
                Return ResourceManager.GetString("_ホソイドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボソリチド() As String
            Get
                Return ResourceManager.GetString("_ボソリチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボタンピ牡丹皮() As String
            Get
                Return ResourceManager.GetString("_ボタンピ牡丹皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボチシート() As String
            Get
                Return ResourceManager.GetString("_ボチシート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホチュウエッキトウ補中益気湯() As String
            Get
                Return ResourceManager.GetString("_ホチュウエッキトウ補中益気湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボックスゾゴ皮下注() As String
            Get
                Return ResourceManager.GetString("_ボックスゾゴ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポテリジオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ポテリジオ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボトックス注() As String
            Get
                Return ResourceManager.GetString("_ボトックス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポドニンＳ配合() As String
            Get
                Return ResourceManager.GetString("_ポドニンＳ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポトレンド配合() As String
            Get
                Return ResourceManager.GetString("_ポトレンド配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポナチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ポナチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボナフェック() As String
            Get
                Return ResourceManager.GetString("_ボナフェック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボナフェック点眼() As String
            Get
                Return ResourceManager.GetString("_ボナフェック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポナペルト() As String
            Get
                Return ResourceManager.GetString("_ポナペルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボナロン() As String
            Get
                Return ResourceManager.GetString("_ボナロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボナロン点滴静注() As String
            Get
                Return ResourceManager.GetString("_ボナロン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボニコグアルファ() As String
            Get
                Return ResourceManager.GetString("_ボニコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボノサップパック() As String
            Get
                Return ResourceManager.GetString("_ボノサップパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボノテオ() As String
            Get
                Return ResourceManager.GetString("_ボノテオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボノピオンパック() As String
            Get
                Return ResourceManager.GetString("_ボノピオンパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポノフェン() As String
            Get
                Return ResourceManager.GetString("_ポノフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボノプラザンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_ボノプラザンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポビドリンパスタ() As String
            Get
                Return ResourceManager.GetString("_ポビドリンパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポビドンヨード() As String
            Get
                Return ResourceManager.GetString("_ポビドンヨード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポビドンヨードガーグル() As String
            Get
                Return ResourceManager.GetString("_ポビドンヨードガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポピヨード() As String
            Get
                Return ResourceManager.GetString("_ポピヨード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポピヨードガーグル() As String
            Get
                Return ResourceManager.GetString("_ポピヨードガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポピヨドン() As String
            Get
                Return ResourceManager.GetString("_ポピヨドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポピヨドンガーグル() As String
            Get
                Return ResourceManager.GetString("_ポピヨドンガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポピロンガーグル() As String
            Get
                Return ResourceManager.GetString("_ポピロンガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポプスカイン注() As String
            Get
                Return ResourceManager.GetString("_ポプスカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホフバン() As String
            Get
                Return ResourceManager.GetString("_ホフバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホマライト() As String
            Get
                Return ResourceManager.GetString("_ホマライト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポマリスト三角() As String
            Get
                Return ResourceManager.GetString("_ポマリスト三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポマリドミド三角() As String
            Get
                Return ResourceManager.GetString("_ポマリドミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホミカエキス() As String
            Get
                Return ResourceManager.GetString("_ホミカエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホメピゾール点滴静注() As String
            Get
                Return ResourceManager.GetString("_ホメピゾール点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホモクリシン() As String
            Get
                Return ResourceManager.GetString("_ホモクリシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホモクロミン() As String
            Get
                Return ResourceManager.GetString("_ホモクロミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホモクロルシクリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ホモクロルシクリジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポモドンガーグル() As String
            Get
                Return ResourceManager.GetString("_ポモドンガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラーリン() As String
            Get
                Return ResourceManager.GetString("_ポラーリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポライビー点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ポライビー点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラキス() As String
            Get
                Return ResourceManager.GetString("_ポラキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボラザＧ坐剤() As String
            Get
                Return ResourceManager.GetString("_ボラザＧ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボラザＧ軟膏() As String
            Get
                Return ResourceManager.GetString("_ボラザＧ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラジット() As String
            Get
                Return ResourceManager.GetString("_ポラジット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラチール() As String
            Get
                Return ResourceManager.GetString("_ポラチール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラツズマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("_ポラツズマブベドチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラブチン() As String
            Get
                Return ResourceManager.GetString("_ポラブチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポラプレジンク() As String
            Get
                Return ResourceManager.GetString("_ポラプレジンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボラボミン() As String
            Get
                Return ResourceManager.GetString("_ボラボミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボラボラン() As String
            Get
                Return ResourceManager.GetString("_ボラボラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポララミン() As String
            Get
                Return ResourceManager.GetString("_ポララミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポララミン注() As String
            Get
                Return ResourceManager.GetString("_ポララミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリエンホスファチジルコリン() As String
            Get
                Return ResourceManager.GetString("_ポリエンホスファチジルコリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリオワクチン() As String
            Get
                Return ResourceManager.GetString("_ポリオワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリカルボフィルＣａ() As String
            Get
                Return ResourceManager.GetString("_ポリカルボフィルＣａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリカルボフィルカルシウム() As String
            Get
                Return ResourceManager.GetString("_ポリカルボフィルカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボリコナゾール() As String
            Get
                Return ResourceManager.GetString("_ボリコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリシラール() As String
            Get
                Return ResourceManager.GetString("_ポリシラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリシロ() As String
            Get
                Return ResourceManager.GetString("_ポリシロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリスチレンスルホン酸Ｃａ() As String
            Get
                Return ResourceManager.GetString("_ポリスチレンスルホン酸Ｃａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリスチレンスルホン酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("_ポリスチレンスルホン酸Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリスチレンスルホン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_ポリスチレンスルホン酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリスチレンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_ポリスチレンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホリゾン() As String
            Get
                Return ResourceManager.GetString("_ホリゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホリゾン注射液() As String
            Get
                Return ResourceManager.GetString("_ホリゾン注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリトーゼ() As String
            Get
                Return ResourceManager.GetString("_ポリトーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリドカスクレロール注() As String
            Get
                Return ResourceManager.GetString("_ポリドカスクレロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリドカノール() As String
            Get
                Return ResourceManager.GetString("_ポリドカノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホリトロピンアルファ() As String
            Get
                Return ResourceManager.GetString("_ホリトロピンアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホリトロピンデルタ() As String
            Get
                Return ResourceManager.GetString("_ホリトロピンデルタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホリナートカルシウム三角() As String
            Get
                Return ResourceManager.GetString("_ホリナートカルシウム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホリナート三角() As String
            Get
                Return ResourceManager.GetString("_ホリナート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボリノスタット三角() As String
            Get
                Return ResourceManager.GetString("_ボリノスタット三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリフル() As String
            Get
                Return ResourceManager.GetString("_ポリフル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリペプタイド() As String
            Get
                Return ResourceManager.GetString("_ポリペプタイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリミキシンＢ() As String
            Get
                Return ResourceManager.GetString("_ポリミキシンＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポリミキシンＢ硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ポリミキシンＢ硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホルダゾール() As String
            Get
                Return ResourceManager.GetString("_ホルダゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルタレン() As String
            Get
                Return ResourceManager.GetString("_ボルタレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルタレンＳＲ() As String
            Get
                Return ResourceManager.GetString("_ボルタレンＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルタレンゲル() As String
            Get
                Return ResourceManager.GetString("_ボルタレンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルタレンサポ() As String
            Get
                Return ResourceManager.GetString("_ボルタレンサポ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルタレンテープ() As String
            Get
                Return ResourceManager.GetString("_ボルタレンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルタレンローション() As String
            Get
                Return ResourceManager.GetString("_ボルタレンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルチオキセチン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_ボルチオキセチン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルテゾミブ注三角() As String
            Get
                Return ResourceManager.GetString("_ボルテゾミブ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルトミー配合錠() As String
            Get
                Return ResourceManager.GetString("_ボルトミー配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポルトラック() As String
            Get
                Return ResourceManager.GetString("_ポルトラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルビサール注() As String
            Get
                Return ResourceManager.GetString("_ボルビサール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルビット() As String
            Get
                Return ResourceManager.GetString("_ボルビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポルボノール() As String
            Get
                Return ResourceManager.GetString("_ポルボノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボルマゲン() As String
            Get
                Return ResourceManager.GetString("_ボルマゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホルミトール() As String
            Get
                Return ResourceManager.GetString("_ホルミトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボレイ牡蛎() As String
            Get
                Return ResourceManager.GetString("_ボレイ牡蛎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボレークリーム() As String
            Get
                Return ResourceManager.GetString("_ボレークリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボレースプレー() As String
            Get
                Return ResourceManager.GetString("_ボレースプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボレー外用液() As String
            Get
                Return ResourceManager.GetString("_ボレー外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポロセーブ() As String
            Get
                Return ResourceManager.GetString("_ポロセーブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボロファラン三角() As String
            Get
                Return ResourceManager.GetString("_ボロファラン三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
