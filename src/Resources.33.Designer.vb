Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ミノペン() As String
            Get
                Return ResourceManager.GetString("_ミノペン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノマイシン() As String
            Get
                Return ResourceManager.GetString("_ミノマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノマイシン点滴静注() As String
            Get
                Return ResourceManager.GetString("_ミノマイシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミフェプリストンミソプロストール() As String
            Get
                Return ResourceManager.GetString("_ミフェプリストンミソプロストール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミヤＢＭ() As String
            Get
                Return ResourceManager.GetString("_ミヤＢＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミラクリッド注() As String
            Get
                Return ResourceManager.GetString("_ミラクリッド注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミラドール() As String
            Get
                Return ResourceManager.GetString("_ミラドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミラベグロン() As String
            Get
                Return ResourceManager.GetString("_ミラベグロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミラペックスＬＡ() As String
            Get
                Return ResourceManager.GetString("_ミラペックスＬＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリカレット点鼻() As String
            Get
                Return ResourceManager.GetString("_ミリカレット点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリキズマブ() As String
            Get
                Return ResourceManager.GetString("_ミリキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリステープ() As String
            Get
                Return ResourceManager.GetString("_ミリステープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリスロール注() As String
            Get
                Return ResourceManager.GetString("_ミリスロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリダシン() As String
            Get
                Return ResourceManager.GetString("_ミリダシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリプラチン水和物_三角() As String
            Get
                Return ResourceManager.GetString("_ミリプラチン水和物_三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミリプラ動注三角() As String
            Get
                Return ResourceManager.GetString("_ミリプラ動注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルサート冷シップ() As String
            Get
                Return ResourceManager.GetString("_ミルサート冷シップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルサート温シップ() As String
            Get
                Return ResourceManager.GetString("_ミルサート温シップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルセラ注() As String
            Get
                Return ResourceManager.GetString("_ミルセラ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルタザピン() As String
            Get
                Return ResourceManager.GetString("_ミルタザピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルタックスパップ() As String
            Get
                Return ResourceManager.GetString("_ミルタックスパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルドベート() As String
            Get
                Return ResourceManager.GetString("_ミルドベート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルナシプラン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ミルナシプラン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルファジン() As String
            Get
                Return ResourceManager.GetString("_ミルファジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルマグ() As String
            Get
                Return ResourceManager.GetString("_ミルマグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルラクト() As String
            Get
                Return ResourceManager.GetString("_ミルラクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルリーラ注() As String
            Get
                Return ResourceManager.GetString("_ミルリーラ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミルリノン注() As String
            Get
                Return ResourceManager.GetString("_ミルリノン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミレーナ() As String
            Get
                Return ResourceManager.GetString("_ミレーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミロガバリンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ミロガバリンベシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミロピン() As String
            Get
                Return ResourceManager.GetString("_ミロピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミロベクト() As String
            Get
                Return ResourceManager.GetString("_ミロベクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミロル点眼() As String
            Get
                Return ResourceManager.GetString("_ミロル点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミンクリア内用() As String
            Get
                Return ResourceManager.GetString("_ミンクリア内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミンザイン() As String
            Get
                Return ResourceManager.GetString("_ミンザイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムイロジン() As String
            Get
                Return ResourceManager.GetString("_ムイロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムービニン() As String
            Get
                Return ResourceManager.GetString("_ムービニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコアストマリ() As String
            Get
                Return ResourceManager.GetString("_ムコアストマリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコキール() As String
            Get
                Return ResourceManager.GetString("_ムコキール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコサール() As String
            Get
                Return ResourceManager.GetString("_ムコサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコスタ() As String
            Get
                Return ResourceManager.GetString("_ムコスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコスタ点眼() As String
            Get
                Return ResourceManager.GetString("_ムコスタ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコセラムＬ() As String
            Get
                Return ResourceManager.GetString("_ムコセラムＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコゾーム点眼() As String
            Get
                Return ResourceManager.GetString("_ムコゾーム点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコゾール点眼() As String
            Get
                Return ResourceManager.GetString("_ムコゾール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコソルバン() As String
            Get
                Return ResourceManager.GetString("_ムコソルバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコソレート() As String
            Get
                Return ResourceManager.GetString("_ムコソレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコダイン() As String
            Get
                Return ResourceManager.GetString("_ムコダイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコチオ() As String
            Get
                Return ResourceManager.GetString("_ムコチオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコティア点眼() As String
            Get
                Return ResourceManager.GetString("_ムコティア点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコトロン() As String
            Get
                Return ResourceManager.GetString("_ムコトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコファジン点眼() As String
            Get
                Return ResourceManager.GetString("_ムコファジン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコフィリン吸入() As String
            Get
                Return ResourceManager.GetString("_ムコフィリン吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコブリン() As String
            Get
                Return ResourceManager.GetString("_ムコブリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコブロチン配合() As String
            Get
                Return ResourceManager.GetString("_ムコブロチン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムコロイド点眼() As String
            Get
                Return ResourceManager.GetString("_ムコロイド点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムスカルム() As String
            Get
                Return ResourceManager.GetString("_ムスカルム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムッテルミン() As String
            Get
                Return ResourceManager.GetString("_ムッテルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムノバール() As String
            Get
                Return ResourceManager.GetString("_ムノバール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムピロシンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_ムピロシンカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムラーゼ() As String
            Get
                Return ResourceManager.GetString("_ムラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムルキナ点眼() As String
            Get
                Return ResourceManager.GetString("_ムルキナ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムルプレタ() As String
            Get
                Return ResourceManager.GetString("_ムルプレタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ムンデシン三角() As String
            Get
                Return ResourceManager.GetString("_ムンデシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイアクトＭＳ() As String
            Get
                Return ResourceManager.GetString("_メイアクトＭＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイエストン() As String
            Get
                Return ResourceManager.GetString("_メイエストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイスパン配合() As String
            Get
                Return ResourceManager.GetString("_メイスパン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイセリン静注() As String
            Get
                Return ResourceManager.GetString("_メイセリン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイタット() As String
            Get
                Return ResourceManager.GetString("_メイタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイラックス() As String
            Get
                Return ResourceManager.GetString("_メイラックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインター点眼点鼻() As String
            Get
                Return ResourceManager.GetString("_メインター点眼点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインテート() As String
            Get
                Return ResourceManager.GetString("_メインテート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メイントーワ() As String
            Get
                Return ResourceManager.GetString("_メイントーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインハーツ() As String
            Get
                Return ResourceManager.GetString("_メインハーツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインベートクリーム() As String
            Get
                Return ResourceManager.GetString("_メインベートクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインベートローション() As String
            Get
                Return ResourceManager.GetString("_メインベートローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインベート軟膏() As String
            Get
                Return ResourceManager.GetString("_メインベート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインリース() As String
            Get
                Return ResourceManager.GetString("_メインリース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メインロール() As String
            Get
                Return ResourceManager.GetString("_メインロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メーゼント() As String
            Get
                Return ResourceManager.GetString("_メーゼント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メーレーン() As String
            Get
                Return ResourceManager.GetString("_メーレーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メカセルミン() As String
            Get
                Return ResourceManager.GetString("_メカセルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキサゾラム() As String
            Get
                Return ResourceManager.GetString("_メキサゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキシチール() As String
            Get
                Return ResourceManager.GetString("_メキシチール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキシチール点滴静注() As String
            Get
                Return ResourceManager.GetString("_メキシチール点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキシバール() As String
            Get
                Return ResourceManager.GetString("_メキシバール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキシレート() As String
            Get
                Return ResourceManager.GetString("_メキシレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキシレチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メキシレチン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキタール() As String
            Get
                Return ResourceManager.GetString("_メキタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキタジン() As String
            Get
                Return ResourceManager.GetString("_メキタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキタゼノン() As String
            Get
                Return ResourceManager.GetString("_メキタゼノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキタック() As String
            Get
                Return ResourceManager.GetString("_メキタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキタミン() As String
            Get
                Return ResourceManager.GetString("_メキタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキトライド() As String
            Get
                Return ResourceManager.GetString("_メキトライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキニスト三角() As String
            Get
                Return ResourceManager.GetString("_メキニスト三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メキラチン() As String
            Get
                Return ResourceManager.GetString("_メキラチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メクテクト() As String
            Get
                Return ResourceManager.GetString("_メクテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メクトビ三角() As String
            Get
                Return ResourceManager.GetString("_メクトビ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メグリン() As String
            Get
                Return ResourceManager.GetString("_メグリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メグルダーゼ静注三角() As String
            Get
                Return ResourceManager.GetString("_メグルダーゼ静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メクロサート() As String
            Get
                Return ResourceManager.GetString("_メクロサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メクロフェノキサート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メクロフェノキサート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メクロフェン() As String
            Get
                Return ResourceManager.GetString("_メクロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メコバマイド() As String
            Get
                Return ResourceManager.GetString("_メコバマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メコバラミン() As String
            Get
                Return ResourceManager.GetString("_メコバラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メコバラミン注() As String
            Get
                Return ResourceManager.GetString("_メコバラミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メコラミン() As String
            Get
                Return ResourceManager.GetString("_メコラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサデルムクリーム() As String
            Get
                Return ResourceManager.GetString("_メサデルムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサデルムローション() As String
            Get
                Return ResourceManager.GetString("_メサデルムローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサデルム軟膏() As String
            Get
                Return ResourceManager.GetString("_メサデルム軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサドリンＳ配合() As String
            Get
                Return ResourceManager.GetString("_メサドリンＳ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサドン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_メサドン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサフィリン配合() As String
            Get
                Return ResourceManager.GetString("_メサフィリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサペイン三角() As String
            Get
                Return ResourceManager.GetString("_メサペイン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メサラジン() As String
            Get
                Return ResourceManager.GetString("_メサラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メジェイド() As String
            Get
                Return ResourceManager.GetString("_メジェイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メジコン() As String
            Get
                Return ResourceManager.GetString("_メジコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メジコン配合() As String
            Get
                Return ResourceManager.GetString("_メジコン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシタット() As String
            Get
                Return ResourceManager.GetString("_メシタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メジャピン() As String
            Get
                Return ResourceManager.GetString("_メジャピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシルパン() As String
            Get
                Return ResourceManager.GetString("_メシルパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸アドレノクロムモノアミノグアニジン() As String
            Get
                Return ResourceManager.GetString("_メシル酸アドレノクロムモノアミノグアニジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸イマチニブ三角() As String
            Get
                Return ResourceManager.GetString("_メシル酸イマチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸カモスタット() As String
            Get
                Return ResourceManager.GetString("_メシル酸カモスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ガレノキサシン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ガレノキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ガレノキサシン水和物() As String
            Get
                Return ResourceManager.GetString("_メシル酸ガレノキサシン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸サキナビル() As String
            Get
                Return ResourceManager.GetString("_メシル酸サキナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ジヒドロエルゴタミン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ジヒドロエルゴタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ジヒドロエルゴトキシン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ジヒドロエルゴトキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ジメトチアジン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ジメトチアジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ドキサゾシン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ドキサゾシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ネルフィナビル() As String
            Get
                Return ResourceManager.GetString("_メシル酸ネルフィナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ブロモクリプチン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ブロモクリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ベタヒスチン() As String
            Get
                Return ResourceManager.GetString("_メシル酸ベタヒスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メシル酸ペルゴリド() As String
            Get
                Return ResourceManager.GetString("_メシル酸ペルゴリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メスチノン() As String
            Get
                Return ResourceManager.GetString("_メスチノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メスナ() As String
            Get
                Return ResourceManager.GetString("_メスナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メゼック() As String
            Get
                Return ResourceManager.GetString("_メゼック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メゼック配合() As String
            Get
                Return ResourceManager.GetString("_メゼック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メソトレキセート() As String
            Get
                Return ResourceManager.GetString("_メソトレキセート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メソトレキセート三角() As String
            Get
                Return ResourceManager.GetString("_メソトレキセート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メソトレキセート点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_メソトレキセート点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メゾルミン() As String
            Get
                Return ResourceManager.GetString("_メゾルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタクト配合() As String
            Get
                Return ResourceManager.GetString("_メタクト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタコリマイシン() As String
            Get
                Return ResourceManager.GetString("_メタコリマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタスルホ安息香酸デキサメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("_メタスルホ安息香酸デキサメタゾンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メダゼパム() As String
            Get
                Return ResourceManager.GetString("_メダゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタパス() As String
            Get
                Return ResourceManager.GetString("_メタパス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタヒスロン() As String
            Get
                Return ResourceManager.GetString("_メタヒスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタボリン注() As String
            Get
                Return ResourceManager.GetString("_メタボリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタミキシン() As String
            Get
                Return ResourceManager.GetString("_メタミキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタライト() As String
            Get
                Return ResourceManager.GetString("_メタライト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタルカプターゼ() As String
            Get
                Return ResourceManager.GetString("_メタルカプターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メタンフェタミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メタンフェタミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチエフ() As String
            Get
                Return ResourceManager.GetString("_メチエフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチエフ注() As String
            Get
                Return ResourceManager.GetString("_メチエフ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチキサート() As String
            Get
                Return ResourceManager.GetString("_メチキサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチクール() As String
            Get
                Return ResourceManager.GetString("_メチクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチクラン() As String
            Get
                Return ResourceManager.GetString("_メチクラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチコバール() As String
            Get
                Return ResourceManager.GetString("_メチコバール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチコバール注() As String
            Get
                Return ResourceManager.GetString("_メチコバール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチコバイド() As String
            Get
                Return ResourceManager.GetString("_メチコバイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチスタ() As String
            Get
                Return ResourceManager.GetString("_メチスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチニン() As String
            Get
                Return ResourceManager.GetString("_メチニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチラポン() As String
            Get
                Return ResourceManager.GetString("_メチラポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルエフェドリン() As String
            Get
                Return ResourceManager.GetString("_メチルエフェドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルエルゴメトリン() As String
            Get
                Return ResourceManager.GetString("_メチルエルゴメトリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルエルゴメトリンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_メチルエルゴメトリンマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルエルゴメトリン注() As String
            Get
                Return ResourceManager.GetString("_メチルエルゴメトリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルジゴキシン() As String
            Get
                Return ResourceManager.GetString("_メチルジゴキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルチオニニウム塩化物水和物() As String
            Get
                Return ResourceManager.GetString("_メチルチオニニウム塩化物水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルテストステロン() As String
            Get
                Return ResourceManager.GetString("_メチルテストステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルテストステロン三角() As String
            Get
                Return ResourceManager.GetString("_メチルテストステロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルドパ() As String
            Get
                Return ResourceManager.GetString("_メチルドパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルドパ水和物() As String
            Get
                Return ResourceManager.GetString("_メチルドパ水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルフェニデート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メチルフェニデート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_メチルプレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルプレドニゾロンコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_メチルプレドニゾロンコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルプレドニゾロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_メチルプレドニゾロン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルホエドリン() As String
            Get
                Return ResourceManager.GetString("_メチルホエドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチルメチオニンスルホニウムクロリド() As String
            Get
                Return ResourceManager.GetString("_メチルメチオニンスルホニウムクロリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチル硫酸Ｎメチルスコポラミン() As String
            Get
                Return ResourceManager.GetString("_メチル硫酸Ｎメチルスコポラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチル硫酸アメジニウム() As String
            Get
                Return ResourceManager.GetString("_メチル硫酸アメジニウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチレジール() As String
            Get
                Return ResourceManager.GetString("_メチレジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチレフト() As String
            Get
                Return ResourceManager.GetString("_メチレフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチレンブルー静注() As String
            Get
                Return ResourceManager.GetString("_メチレンブルー静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチロシン三角() As String
            Get
                Return ResourceManager.GetString("_メチロシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メチロン原末() As String
            Get
                Return ResourceManager.GetString("_メチロン原末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メディトランステープ() As String
            Get
                Return ResourceManager.GetString("_メディトランステープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メディピース() As String
            Get
                Return ResourceManager.GetString("_メディピース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メデジオン() As String
            Get
                Return ResourceManager.GetString("_メデジオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メデタックス() As String
            Get
                Return ResourceManager.GetString("_メデタックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メデット() As String
            Get
                Return ResourceManager.GetString("_メデット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メテナリン() As String
            Get
                Return ResourceManager.GetString("_メテナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メテノロン() As String
            Get
                Return ResourceManager.GetString("_メテノロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メテノロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_メテノロン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メテバニール() As String
            Get
                Return ResourceManager.GetString("_メテバニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メデピン() As String
            Get
                Return ResourceManager.GetString("_メデピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メデポリン() As String
            Get
                Return ResourceManager.GetString("_メデポリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メテルギン() As String
            Get
                Return ResourceManager.GetString("_メテルギン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトアナ配合() As String
            Get
                Return ResourceManager.GetString("_メトアナ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトカルバモール() As String
            Get
                Return ResourceManager.GetString("_メトカルバモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトキサレン() As String
            Get
                Return ResourceManager.GetString("_メトキサレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトキシフェナミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メトキシフェナミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メドキロン() As String
            Get
                Return ResourceManager.GetString("_メドキロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メドキロン三角() As String
            Get
                Return ResourceManager.GetString("_メドキロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトグルコ() As String
            Get
                Return ResourceManager.GetString("_メトグルコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトクロプラミド() As String
            Get
                Return ResourceManager.GetString("_メトクロプラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトクロプラミド注() As String
            Get
                Return ResourceManager.GetString("_メトクロプラミド注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトジェクト皮下注() As String
            Get
                Return ResourceManager.GetString("_メトジェクト皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトドリン() As String
            Get
                Return ResourceManager.GetString("_メトドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトトレキサート() As String
            Get
                Return ResourceManager.GetString("_メトトレキサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトトレキサート三角() As String
            Get
                Return ResourceManager.GetString("_メトトレキサート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトピロン() As String
            Get
                Return ResourceManager.GetString("_メトピロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトプリック() As String
            Get
                Return ResourceManager.GetString("_メトプリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトプロロール酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_メトプロロール酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトリオン() As String
            Get
                Return ResourceManager.GetString("_メトリオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトリジン() As String
            Get
                Return ResourceManager.GetString("_メトリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトレート() As String
            Get
                Return ResourceManager.GetString("_メトレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メドレキシム() As String
            Get
                Return ResourceManager.GetString("_メドレキシム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトレレプチン皮下注() As String
            Get
                Return ResourceManager.GetString("_メトレレプチン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトローム() As String
            Get
                Return ResourceManager.GetString("_メトローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メドロール() As String
            Get
                Return ResourceManager.GetString("_メドロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メドロキシプロゲステロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_メドロキシプロゲステロン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メドロキシプロゲステロン酢酸エステル三角() As String
            Get
                Return ResourceManager.GetString("_メドロキシプロゲステロン酢酸エステル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトロック() As String
            Get
                Return ResourceManager.GetString("_メトロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _メトロニダゾール() As String
            Get
                Return ResourceManager.GetString("_メトロニダゾール", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
