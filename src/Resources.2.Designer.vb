Namespace My.Resources

    Partial Friend Module Resources

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アザセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アザセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アザチオプリン() As String
            Get
                Return ResourceManager.GetString("_アザチオプリン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アザニン() As String
            Get
                Return ResourceManager.GetString("_アザニン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アザルフィジンＥＮ() As String
            Get
                Return ResourceManager.GetString("_アザルフィジンＥＮ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシクロビル() As String
            Get
                Return ResourceManager.GetString("_アシクロビル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシクロビル点滴静注() As String
            Get
                Return ResourceManager.GetString("_アシクロビル点滴静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシクロビル眼軟膏() As String
            Get
                Return ResourceManager.GetString("_アシクロビル眼軟膏", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシクロビル軟膏() As String
            Get
                Return ResourceManager.GetString("_アシクロビル軟膏", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシクロビン() As String
            Get
                Return ResourceManager.GetString("_アシクロビン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジスロマイシン() As String
            Get
                Return ResourceManager.GetString("_アジスロマイシン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジスロマイシン水和物() As String
            Get
                Return ResourceManager.GetString("_アジスロマイシン水和物", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシタザノラスト水和物() As String
            Get
                Return ResourceManager.GetString("_アシタザノラスト水和物", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシテアダニ舌下() As String
            Get
                Return ResourceManager.GetString("_アシテアダニ舌下", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシドレス配合内服() As String
            Get
                Return ResourceManager.GetString("_アシドレス配合内服", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシノン() As String
            Get
                Return ResourceManager.GetString("_アシノン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシビル内服() As String
            Get
                Return ResourceManager.GetString("_アシビル内服", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジマイシン点眼() As String
            Get
                Return ResourceManager.GetString("_アジマイシン点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシミニブ三角() As String
            Get
                Return ResourceManager.GetString("_アシミニブ三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジャストＡコーワ() As String
            Get
                Return ResourceManager.GetString("_アジャストＡコーワ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジョビ皮下注() As String
            Get
                Return ResourceManager.GetString("_アジョビ皮下注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジルサルタン() As String
            Get
                Return ResourceManager.GetString("_アジルサルタン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジルサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_アジルサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジルバ() As String
            Get
                Return ResourceManager.GetString("_アジルバ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジレクト() As String
            Get
                Return ResourceManager.GetString("_アジレクト", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシロベック() As String
            Get
                Return ResourceManager.GetString("_アシロベック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アシロミン() As String
            Get
                Return ResourceManager.GetString("_アシロミン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アジンマ静注() As String
            Get
                Return ResourceManager.GetString("_アジンマ静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスオスト() As String
            Get
                Return ResourceManager.GetString("_アスオスト", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズガグルうがい液Ｔ() As String
            Get
                Return ResourceManager.GetString("_アズガグルうがい液Ｔ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスクール() As String
            Get
                Return ResourceManager.GetString("_アスクール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズクレニンＳ配合() As String
            Get
                Return ResourceManager.GetString("_アズクレニンＳ配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスクレ三角() As String
            Get
                Return ResourceManager.GetString("_アスクレ三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスケート() As String
            Get
                Return ResourceManager.GetString("_アスケート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスゲン() As String
            Get
                Return ResourceManager.GetString("_アスゲン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコマーナ() As String
            Get
                Return ResourceManager.GetString("_アスコマーナ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコルビン酸() As String
            Get
                Return ResourceManager.GetString("_アスコルビン酸", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコルビン酸Lシステイン() As String
            Get
                Return ResourceManager.GetString("_アスコルビン酸Lシステイン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコルビン酸カルバゾクロム() As String
            Get
                Return ResourceManager.GetString("_アスコルビン酸カルバゾクロム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコルビン酸パントテン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_アスコルビン酸パントテン酸カルシウム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコルビン酸注() As String
            Get
                Return ResourceManager.GetString("_アスコルビン酸注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスコンプ() As String
            Get
                Return ResourceManager.GetString("_アスコンプ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズサレオン() As String
            Get
                Return ResourceManager.GetString("_アズサレオン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスゼス() As String
            Get
                Return ResourceManager.GetString("_アスゼス", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスゾール() As String
            Get
                Return ResourceManager.GetString("_アスゾール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスタージス() As String
            Get
                Return ResourceManager.GetString("_アスタージス", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスタット() As String
            Get
                Return ResourceManager.GetString("_アスタット", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスタワール() As String
            Get
                Return ResourceManager.GetString("_アスタワール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスデュフェ() As String
            Get
                Return ResourceManager.GetString("_アスデュフェ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストーマ配合() As String
            Get
                Return ResourceManager.GetString("_アストーマ配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストスＣＡ() As String
            Get
                Return ResourceManager.GetString("_アストスＣＡ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストニール() As String
            Get
                Return ResourceManager.GetString("_アストニール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストフィリン配合() As String
            Get
                Return ResourceManager.GetString("_アストフィリン配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストプチン() As String
            Get
                Return ResourceManager.GetString("_アストプチン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストマトップ() As String
            Get
                Return ResourceManager.GetString("_アストマトップ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストマリ() As String
            Get
                Return ResourceManager.GetString("_アストマリ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストミン() As String
            Get
                Return ResourceManager.GetString("_アストミン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストモリジン配合() As String
            Get
                Return ResourceManager.GetString("_アストモリジン配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アストリック() As String
            Get
                Return ResourceManager.GetString("_アストリック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズトレオナム() As String
            Get
                Return ResourceManager.GetString("_アズトレオナム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズトレム() As String
            Get
                Return ResourceManager.GetString("_アズトレム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスナプレビル() As String
            Get
                Return ResourceManager.GetString("_アスナプレビル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズノール() As String
            Get
                Return ResourceManager.GetString("_アズノール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズノールＳＴ口腔用() As String
            Get
                Return ResourceManager.GetString("_アズノールＳＴ口腔用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズノールうがい() As String
            Get
                Return ResourceManager.GetString("_アズノールうがい", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズノールガーグル() As String
            Get
                Return ResourceManager.GetString("_アズノールガーグル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズノール軟膏() As String
            Get
                Return ResourceManager.GetString("_アズノール軟膏", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスパラＣＡ() As String
            Get
                Return ResourceManager.GetString("_アスパラＣＡ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスパラカリウム() As String
            Get
                Return ResourceManager.GetString("_アスパラカリウム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスパラカリウム注() As String
            Get
                Return ResourceManager.GetString("_アスパラカリウム注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスパラギン酸カリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("_アスパラギン酸カリウム点滴静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスパラ注() As String
            Get
                Return ResourceManager.GetString("_アスパラ注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスパラ配合() As String
            Get
                Return ResourceManager.GetString("_アスパラ配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスピゾンズポ() As String
            Get
                Return ResourceManager.GetString("_アスピゾンズポ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスピリン() As String
            Get
                Return ResourceManager.GetString("_アスピリン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスピリンダイアルミネート() As String
            Get
                Return ResourceManager.GetString("_アスピリンダイアルミネート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスピリンボノプラザンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_アスピリンボノプラザンフマル酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスピリンランソプラゾール() As String
            Get
                Return ResourceManager.GetString("_アスピリンランソプラゾール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスピリン腸溶() As String
            Get
                Return ResourceManager.GetString("_アスピリン腸溶", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスファネート配合() As String
            Get
                Return ResourceManager.GetString("_アスファネート配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスファネート配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("_アスファネート配合Ａ８１", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスプール() As String
            Get
                Return ResourceManager.GetString("_アスプール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスペノン() As String
            Get
                Return ResourceManager.GetString("_アスペノン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスベリン() As String
            Get
                Return ResourceManager.GetString("_アスベリン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスポーラ() As String
            Get
                Return ResourceManager.GetString("_アスポーラ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスホターゼアルファ() As String
            Get
                Return ResourceManager.GetString("_アスホターゼアルファ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズマネックスツイストヘラー() As String
            Get
                Return ResourceManager.GetString("_アズマネックスツイストヘラー", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスモット() As String
            Get
                Return ResourceManager.GetString("_アスモット", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスモロール() As String
            Get
                Return ResourceManager.GetString("_アスモロール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスラーン() As String
            Get
                Return ResourceManager.GetString("_アスラーン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズラビン点眼() As String
            Get
                Return ResourceManager.GetString("_アズラビン点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズリンス() As String
            Get
                Return ResourceManager.GetString("_アズリンス", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレイ() As String
            Get
                Return ResourceManager.GetString("_アズレイ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレイうがい() As String
            Get
                Return ResourceManager.GetString("_アズレイうがい", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレホース() As String
            Get
                Return ResourceManager.GetString("_アズレホース", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレミック口腔用() As String
            Get
                Return ResourceManager.GetString("_アズレミック口腔用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレミン配合() As String
            Get
                Return ResourceManager.GetString("_アズレミン配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレワン() As String
            Get
                Return ResourceManager.GetString("_アズレワン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレワンうがい() As String
            Get
                Return ResourceManager.GetString("_アズレワンうがい", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレン() As String
            Get
                Return ResourceManager.GetString("_アズレン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンＧ() As String
            Get
                Return ResourceManager.GetString("_アズレンＧ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンＳ() As String
            Get
                Return ResourceManager.GetString("_アズレンＳ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンＴ点眼() As String
            Get
                Return ResourceManager.GetString("_アズレンＴ点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンうがい() As String
            Get
                Return ResourceManager.GetString("_アズレンうがい", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンガーグル() As String
            Get
                Return ResourceManager.GetString("_アズレンガーグル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレングルタミン配合() As String
            Get
                Return ResourceManager.GetString("_アズレングルタミン配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_アズレンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレンスルホン酸ナトリウムＬグルタミン配合() As String
            Get
                Return ResourceManager.GetString("_アズレンスルホン酸ナトリウムＬグルタミン配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレン含嗽液アーズミンうがい() As String
            Get
                Return ResourceManager.GetString("_アズレン含嗽液アーズミンうがい", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレン含嗽用() As String
            Get
                Return ResourceManager.GetString("_アズレン含嗽用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズレン点眼() As String
            Get
                Return ResourceManager.GetString("_アズレン点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズロキサ() As String
            Get
                Return ResourceManager.GetString("_アズロキサ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アズロゲン() As String
            Get
                Return ResourceManager.GetString("_アズロゲン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アスワート() As String
            Get
                Return ResourceManager.GetString("_アスワート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセグラトン三角() As String
            Get
                Return ResourceManager.GetString("_アセグラトン三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセタゾラミド() As String
            Get
                Return ResourceManager.GetString("_アセタゾラミド", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセタノール() As String
            Get
                Return ResourceManager.GetString("_アセタノール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチルコリン塩化物() As String
            Get
                Return ResourceManager.GetString("_アセチルコリン塩化物", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチルシステイン() As String
            Get
                Return ResourceManager.GetString("_アセチルシステイン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチルシステインＮａ塩注入吸入用() As String
            Get
                Return ResourceManager.GetString("_アセチルシステインＮａ塩注入吸入用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチルスピラマイシン() As String
            Get
                Return ResourceManager.GetString("_アセチルスピラマイシン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチルフェネトライド() As String
            Get
                Return ResourceManager.GetString("_アセチルフェネトライド", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチロールクリーム() As String
            Get
                Return ResourceManager.GetString("_アセチロールクリーム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセチロール軟膏() As String
            Get
                Return ResourceManager.GetString("_アセチロール軟膏", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセトアミノフェン() As String
            Get
                Return ResourceManager.GetString("_アセトアミノフェン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセトヘキサミド() As String
            Get
                Return ResourceManager.GetString("_アセトヘキサミド", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセナピンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_アセナピンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセノイラミン酸() As String
            Get
                Return ResourceManager.GetString("_アセノイラミン酸", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセノベル() As String
            Get
                Return ResourceManager.GetString("_アセノベル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゼピット() As String
            Get
                Return ResourceManager.GetString("_アゼピット", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゼプチン() As String
            Get
                Return ResourceManager.GetString("_アゼプチン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセブトロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アセブトロール塩酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセメール() As String
            Get
                Return ResourceManager.GetString("_アセメール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセメタシン() As String
            Get
                Return ResourceManager.GetString("_アセメタシン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゼラスチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アゼラスチン塩酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゼルニジピン() As String
            Get
                Return ResourceManager.GetString("_アゼルニジピン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセレンド注() As String
            Get
                Return ResourceManager.GetString("_アセレンド注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゼン() As String
            Get
                Return ResourceManager.GetString("_アゼン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アセント() As String
            Get
                Return ResourceManager.GetString("_アセント", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゾセミド() As String
            Get
                Return ResourceManager.GetString("_アゾセミド", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゾセリック() As String
            Get
                Return ResourceManager.GetString("_アゾセリック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゾテシン点眼() As String
            Get
                Return ResourceManager.GetString("_アゾテシン点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゾリタン() As String
            Get
                Return ResourceManager.GetString("_アゾリタン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アゾルガ配合懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("_アゾルガ配合懸濁性点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アタザナビル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_アタザナビル硫酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アタナール() As String
            Get
                Return ResourceManager.GetString("_アタナール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アタバニン() As String
            Get
                Return ResourceManager.GetString("_アタバニン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アダパレン() As String
            Get
                Return ResourceManager.GetString("_アダパレン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アダパレンクリーム() As String
            Get
                Return ResourceManager.GetString("_アダパレンクリーム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アダパレンゲル() As String
            Get
                Return ResourceManager.GetString("_アダパレンゲル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アダプチノール() As String
            Get
                Return ResourceManager.GetString("_アダプチノール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アダラート() As String
            Get
                Return ResourceManager.GetString("_アダラート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アタラックス() As String
            Get
                Return ResourceManager.GetString("_アタラックス", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アタラックスＰ() As String
            Get
                Return ResourceManager.GetString("_アタラックスＰ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アタラックスＰ注射液() As String
            Get
                Return ResourceManager.GetString("_アタラックスＰ注射液", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アダリムマブBS皮下注() As String
            Get
                Return ResourceManager.GetString("_アダリムマブBS皮下注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アチネス() As String
            Get
                Return ResourceManager.GetString("_アチネス", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アップノールＢ() As String
            Get
                Return ResourceManager.GetString("_アップノールＢ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アップノン() As String
            Get
                Return ResourceManager.GetString("_アップノン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アップフリー() As String
            Get
                Return ResourceManager.GetString("_アップフリー", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アディノベイト静注() As String
            Get
                Return ResourceManager.GetString("_アディノベイト静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデール点滴静注() As String
            Get
                Return ResourceManager.GetString("_アデール点滴静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデカット() As String
            Get
                Return ResourceManager.GetString("_アデカット", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテキュラ吸入用() As String
            Get
                Return ResourceManager.GetString("_アテキュラ吸入用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデコック() As String
            Get
                Return ResourceManager.GetString("_アデコック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデスタンＧ() As String
            Get
                Return ResourceManager.GetString("_アデスタンＧ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデスタンクリーム() As String
            Get
                Return ResourceManager.GetString("_アデスタンクリーム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデスタン膣錠() As String
            Get
                Return ResourceManager.GetString("_アデスタン膣錠", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテゾリズマブ三角() As String
            Get
                Return ResourceManager.GetString("_アテゾリズマブ三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデタイド腸溶() As String
            Get
                Return ResourceManager.GetString("_アデタイド腸溶", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテディオ配合() As String
            Get
                Return ResourceManager.GetString("_アテディオ配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデニン() As String
            Get
                Return ResourceManager.GetString("_アデニン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネコリンＭ() As String
            Get
                Return ResourceManager.GetString("_アテネコリンＭ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネジン() As String
            Get
                Return ResourceManager.GetString("_アテネジン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネノール() As String
            Get
                Return ResourceManager.GetString("_アテネノール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネミール() As String
            Get
                Return ResourceManager.GetString("_アテネミール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネメン() As String
            Get
                Return ResourceManager.GetString("_アテネメン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネラート() As String
            Get
                Return ResourceManager.GetString("_アテネラート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネレン() As String
            Get
                Return ResourceManager.GetString("_アテネレン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネントイン() As String
            Get
                Return ResourceManager.GetString("_アテネントイン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテネントール() As String
            Get
                Return ResourceManager.GetString("_アテネントール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテノート() As String
            Get
                Return ResourceManager.GetString("_アテノート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデノシン三リン酸二ナトリウム() As String
            Get
                Return ResourceManager.GetString("_アデノシン三リン酸二ナトリウム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデノック() As String
            Get
                Return ResourceManager.GetString("_アデノック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテノリズム() As String
            Get
                Return ResourceManager.GetString("_アテノリズム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテノロール() As String
            Get
                Return ResourceManager.GetString("_アテノロール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデフロニック() As String
            Get
                Return ResourceManager.GetString("_アデフロニック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデフロニックＬ() As String
            Get
                Return ResourceManager.GetString("_アデフロニックＬ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデフロニックゲル() As String
            Get
                Return ResourceManager.GetString("_アデフロニックゲル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデフロニックズポ() As String
            Get
                Return ResourceManager.GetString("_アデフロニックズポ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデホスーLコーワ注() As String
            Get
                Return ResourceManager.GetString("_アデホスーLコーワ注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデホスコーワ() As String
            Get
                Return ResourceManager.GetString("_アデホスコーワ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデホビルピボキシル() As String
            Get
                Return ResourceManager.GetString("_アデホビルピボキシル", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテミノン() As String
            Get
                Return ResourceManager.GetString("_アテミノン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデムパス() As String
            Get
                Return ResourceManager.GetString("_アデムパス", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデラビン9号注() As String
            Get
                Return ResourceManager.GetString("_アデラビン9号注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデリール() As String
            Get
                Return ResourceManager.GetString("_アデリール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテレック() As String
            Get
                Return ResourceManager.GetString("_アテレック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデロキザール() As String
            Get
                Return ResourceManager.GetString("_アデロキザール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アデロキシン() As String
            Get
                Return ResourceManager.GetString("_アデロキシン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテロパン() As String
            Get
                Return ResourceManager.GetString("_アテロパン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アテンダール() As String
            Get
                Return ResourceManager.GetString("_アテンダール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドエアエアゾール吸入用() As String
            Get
                Return ResourceManager.GetString("_アドエアエアゾール吸入用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドエアディスカス吸入用() As String
            Get
                Return ResourceManager.GetString("_アドエアディスカス吸入用", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトーゼット配合() As String
            Get
                Return ResourceManager.GetString("_アトーゼット配合", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトガム点滴静注() As String
            Get
                Return ResourceManager.GetString("_アトガム点滴静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドシルカ() As String
            Get
                Return ResourceManager.GetString("_アドシルカ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドセトリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_アドセトリス点滴静注三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドソルビン原末() As String
            Get
                Return ResourceManager.GetString("_アドソルビン原末", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドソルボカルピン点眼() As String
            Get
                Return ResourceManager.GetString("_アドソルボカルピン点眼", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトック() As String
            Get
                Return ResourceManager.GetString("_アトック", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドトラーザ皮下注() As String
            Get
                Return ResourceManager.GetString("_アドトラーザ皮下注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドナ() As String
            Get
                Return ResourceManager.GetString("_アドナ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドナ注() As String
            Get
                Return ResourceManager.GetString("_アドナ注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトニンO注() As String
            Get
                Return ResourceManager.GetString("_アトニンO注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトバコン() As String
            Get
                Return ResourceManager.GetString("_アトバコン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトバコンプログアニル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アトバコンプログアニル塩酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドバストン() As String
            Get
                Return ResourceManager.GetString("_アドバストン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドパン三角() As String
            Get
                Return ResourceManager.GetString("_アドパン三角", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドビオール() As String
            Get
                Return ResourceManager.GetString("_アドビオール", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトピクト() As String
            Get
                Return ResourceManager.GetString("_アトピクト", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドフィードパップ() As String
            Get
                Return ResourceManager.GetString("_アドフィードパップ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドベイト静注() As String
            Get
                Return ResourceManager.GetString("_アドベイト静注", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトミフェン() As String
            Get
                Return ResourceManager.GetString("_アトミフェン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトミラート() As String
            Get
                Return ResourceManager.GetString("_アトミラート", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトミンＳ() As String
            Get
                Return ResourceManager.GetString("_アトミンＳ", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アドメッセン() As String
            Get
                Return ResourceManager.GetString("_アドメッセン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトモキセチン() As String
            Get
                Return ResourceManager.GetString("_アトモキセチン", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトモキセチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アトモキセチン塩酸塩", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトラントクリーム() As String
            Get
                Return ResourceManager.GetString("_アトラントクリーム", resourceCulture)
            End Get
        End Property

        '<summary>
        '  一致するローカライズされた文字列を検索します。
        '</summary>
        Friend ReadOnly Property _アトラント外用液() As String
            Get
                Return ResourceManager.GetString("_アトラント外用液", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
