Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  _ロスバスタチンカルシウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロスバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("_ロスバスタチンカルシウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロズプレン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロズプレン() As String
            Get
                Return ResourceManager.GetString("_ロズプレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロスポリア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロスポリア() As String
            Get
                Return ResourceManager.GetString("_ロスポリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロズリートレク三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロズリートレク三角() As String
            Get
                Return ResourceManager.GetString("_ロズリートレク三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロゼウス静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロゼウス静注三角() As String
            Get
                Return ResourceManager.GetString("_ロゼウス静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロゼオール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロゼオール() As String
            Get
                Return ResourceManager.GetString("_ロゼオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロゼックスゲル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロゼックスゲル() As String
            Get
                Return ResourceManager.GetString("_ロゼックスゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロゼバラミン筋注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロゼバラミン筋注() As String
            Get
                Return ResourceManager.GetString("_ロゼバラミン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロセフィン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロセフィン静注() As String
            Get
                Return ResourceManager.GetString("_ロセフィン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロゼレム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロゼレム() As String
            Get
                Return ResourceManager.GetString("_ロゼレム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロタウイルスワクチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロタウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("_ロタウイルスワクチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロタテック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロタテック() As String
            Get
                Return ResourceManager.GetString("_ロタテック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロタリックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロタリックス() As String
            Get
                Return ResourceManager.GetString("_ロタリックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロチゴチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロチゴチン() As String
            Get
                Return ResourceManager.GetString("_ロチゴチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロティファミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロティファミン() As String
            Get
                Return ResourceManager.GetString("_ロティファミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロドピン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロドピン() As String
            Get
                Return ResourceManager.GetString("_ロドピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロトリガ粒状 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロトリガ粒状() As String
            Get
                Return ResourceManager.GetString("_ロトリガ粒状", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロナセン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロナセン() As String
            Get
                Return ResourceManager.GetString("_ロナセン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロナファルニブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロナファルニブ() As String
            Get
                Return ResourceManager.GetString("_ロナファルニブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロナプリーブ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロナプリーブ注() As String
            Get
                Return ResourceManager.GetString("_ロナプリーブ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロノクトコグアルファ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロノクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_ロノクトコグアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロバキシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロバキシン() As String
            Get
                Return ResourceManager.GetString("_ロバキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロパフール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロパフール() As String
            Get
                Return ResourceManager.GetString("_ロパフール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロピオン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロピオン静注() As String
            Get
                Return ResourceManager.GetString("_ロピオン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロピナビルリトナビル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロピナビルリトナビル() As String
            Get
                Return ResourceManager.GetString("_ロピナビルリトナビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロピニロール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロピニロール() As String
            Get
                Return ResourceManager.GetString("_ロピニロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロピニロール塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロピニロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ロピニロール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロピバカイン塩酸塩注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_ロピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロヒプノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロヒプノール() As String
            Get
                Return ResourceManager.GetString("_ロヒプノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロブ() As String
            Get
                Return ResourceManager.GetString("_ロブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロフェプラミン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロフェプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ロフェプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロフラゼプ酸エチル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロフラゼプ酸エチル() As String
            Get
                Return ResourceManager.GetString("_ロフラゼプ酸エチル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロプレソール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロプレソール() As String
            Get
                Return ResourceManager.GetString("_ロプレソール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロプレソールSR に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロプレソールSR() As String
            Get
                Return ResourceManager.GetString("_ロプレソールSR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペグインターフェロンアルファ2b三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペグインターフェロンアルファ2b三角() As String
            Get
                Return ResourceManager.GetString("_ロペグインターフェロンアルファ2b三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペジャスト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペジャスト() As String
            Get
                Return ResourceManager.GetString("_ロペジャスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペナ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペナ() As String
            Get
                Return ResourceManager.GetString("_ロペナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペミック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペミック() As String
            Get
                Return ResourceManager.GetString("_ロペミック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペミン() As String
            Get
                Return ResourceManager.GetString("_ロペミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペラニール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペラニール() As String
            Get
                Return ResourceManager.GetString("_ロペラニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペラミド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペラミド() As String
            Get
                Return ResourceManager.GetString("_ロペラミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペラミド塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペラミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ロペラミド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロペラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロペラン() As String
            Get
                Return ResourceManager.GetString("_ロペラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロベンザリットナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロベンザリットナトリウム() As String
            Get
                Return ResourceManager.GetString("_ロベンザリットナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロマール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロマール() As String
            Get
                Return ResourceManager.GetString("_ロマール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロミタピドメシル酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロミタピドメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ロミタピドメシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロミデプシン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロミデプシン三角() As String
            Get
                Return ResourceManager.GetString("_ロミデプシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロミプレート皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロミプレート皮下注() As String
            Get
                Return ResourceManager.GetString("_ロミプレート皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロミプロスチム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロミプロスチム() As String
            Get
                Return ResourceManager.GetString("_ロミプロスチム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメット() As String
            Get
                Return ResourceManager.GetString("_ロメット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメバクト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメバクト() As String
            Get
                Return ResourceManager.GetString("_ロメバクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメフロキサシン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメフロキサシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ロメフロキサシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメフロンミニムス眼科耳科用液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメフロンミニムス眼科耳科用液() As String
            Get
                Return ResourceManager.GetString("_ロメフロンミニムス眼科耳科用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメフロン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメフロン点眼() As String
            Get
                Return ResourceManager.GetString("_ロメフロン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメフロン耳科用液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメフロン耳科用液() As String
            Get
                Return ResourceManager.GetString("_ロメフロン耳科用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロメリジン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロメリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ロメリジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロモソズマブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロモソズマブ() As String
            Get
                Return ResourceManager.GetString("_ロモソズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロラーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロラーム() As String
            Get
                Return ResourceManager.GetString("_ロラーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロラゼパム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロラゼパム() As String
            Get
                Return ResourceManager.GetString("_ロラゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロラタジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロラタジン() As String
            Get
                Return ResourceManager.GetString("_ロラタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロラピタ静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロラピタ静注() As String
            Get
                Return ResourceManager.GetString("_ロラピタ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロラメット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロラメット() As String
            Get
                Return ResourceManager.GetString("_ロラメット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロルカム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロルカム() As String
            Get
                Return ResourceManager.GetString("_ロルカム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロルノキシカム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロルノキシカム() As String
            Get
                Return ResourceManager.GetString("_ロルノキシカム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロルファン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロルファン注() As String
            Get
                Return ResourceManager.GetString("_ロルファン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロルフェナミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロルフェナミン() As String
            Get
                Return ResourceManager.GetString("_ロルフェナミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロルメタゼパム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロルメタゼパム() As String
            Get
                Return ResourceManager.GetString("_ロルメタゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロルラチニブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロルラチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ロルラチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロレアス配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロレアス配合() As String
            Get
                Return ResourceManager.GetString("_ロレアス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロレルコ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロレルコ() As String
            Get
                Return ResourceManager.GetString("_ロレルコ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンゲス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンゲス() As String
            Get
                Return ResourceManager.GetString("_ロンゲス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンゲリール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンゲリール() As String
            Get
                Return ResourceManager.GetString("_ロンゲリール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンサーフ配合三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンサーフ配合三角() As String
            Get
                Return ResourceManager.GetString("_ロンサーフ配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンステロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンステロン() As String
            Get
                Return ResourceManager.GetString("_ロンステロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンステロン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンステロン三角() As String
            Get
                Return ResourceManager.GetString("_ロンステロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンバニン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンバニン() As String
            Get
                Return ResourceManager.GetString("_ロンバニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンフルマン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンフルマン() As String
            Get
                Return ResourceManager.GetString("_ロンフルマン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンミール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンミール() As String
            Get
                Return ResourceManager.GetString("_ロンミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ロンラックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ロンラックス() As String
            Get
                Return ResourceManager.GetString("_ロンラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワークミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワークミン() As String
            Get
                Return ResourceManager.GetString("_ワークミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワーファリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワーファリン() As String
            Get
                Return ResourceManager.GetString("_ワーファリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワーリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワーリン() As String
            Get
                Return ResourceManager.GetString("_ワーリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワイスタール配合点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワイスタール配合点滴静注() As String
            Get
                Return ResourceManager.GetString("_ワイスタール配合点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワイテンス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワイテンス() As String
            Get
                Return ResourceManager.GetString("_ワイテンス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワイドコールクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワイドコールクリーム() As String
            Get
                Return ResourceManager.GetString("_ワイドコールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワイドコール軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワイドコール軟膏() As String
            Get
                Return ResourceManager.GetString("_ワイドコール軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワイドシリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワイドシリン() As String
            Get
                Return ResourceManager.GetString("_ワイドシリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワイパックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワイパックス() As String
            Get
                Return ResourceManager.GetString("_ワイパックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワカデニン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワカデニン() As String
            Get
                Return ResourceManager.GetString("_ワカデニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワキョウカツ和羌活 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワキョウカツ和羌活() As String
            Get
                Return ResourceManager.GetString("_ワキョウカツ和羌活", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワゴスチグミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワゴスチグミン() As String
            Get
                Return ResourceManager.GetString("_ワゴスチグミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワゴスチグミン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワゴスチグミン注() As String
            Get
                Return ResourceManager.GetString("_ワゴスチグミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワコビタール坐剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワコビタール坐剤() As String
            Get
                Return ResourceManager.GetString("_ワコビタール坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワソラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワソラン() As String
            Get
                Return ResourceManager.GetString("_ワソラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワソラン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワソラン静注() As String
            Get
                Return ResourceManager.GetString("_ワソラン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワッサーＶ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワッサーＶ() As String
            Get
                Return ResourceManager.GetString("_ワッサーＶ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワニール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワニール() As String
            Get
                Return ResourceManager.GetString("_ワニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワプロン口腔用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワプロン口腔用() As String
            Get
                Return ResourceManager.GetString("_ワプロン口腔用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワルファリンＫ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワルファリンＫ() As String
            Get
                Return ResourceManager.GetString("_ワルファリンＫ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワルファリンカリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワルファリンカリウム() As String
            Get
                Return ResourceManager.GetString("_ワルファリンカリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワンアルファ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワンアルファ() As String
            Get
                Return ResourceManager.GetString("_ワンアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワンクリノン膣用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワンクリノン膣用() As String
            Get
                Return ResourceManager.GetString("_ワンクリノン膣用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワンタキソテール点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワンタキソテール点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ワンタキソテール点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワンデュロパッチ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワンデュロパッチ三角() As String
            Get
                Return ResourceManager.GetString("_ワンデュロパッチ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワントラム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワントラム() As String
            Get
                Return ResourceManager.GetString("_ワントラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワントラム三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワントラム三角() As String
            Get
                Return ResourceManager.GetString("_ワントラム三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワンパル輸液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワンパル輸液() As String
            Get
                Return ResourceManager.GetString("_ワンパル輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ワンメデー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ワンメデー() As String
            Get
                Return ResourceManager.GetString("_ワンメデー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ヱフェドリン注射液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヱフェドリン注射液() As String
            Get
                Return ResourceManager.GetString("_ヱフェドリン注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _一硝酸イソソルビド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _一硝酸イソソルビド() As String
            Get
                Return ResourceManager.GetString("_一硝酸イソソルビド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _一般診断用精製ツベルクリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _一般診断用精製ツベルクリン() As String
            Get
                Return ResourceManager.GetString("_一般診断用精製ツベルクリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _一酸化窒素吸入用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _一酸化窒素吸入用() As String
            Get
                Return ResourceManager.GetString("_一酸化窒素吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _丁子チョウジ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _丁子チョウジ() As String
            Get
                Return ResourceManager.GetString("_丁子チョウジ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _七物降下湯シチモツコウカトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _七物降下湯シチモツコウカトウ() As String
            Get
                Return ResourceManager.GetString("_七物降下湯シチモツコウカトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _三物黄芩湯サンモツオウゴントウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _三物黄芩湯サンモツオウゴントウ() As String
            Get
                Return ResourceManager.GetString("_三物黄芩湯サンモツオウゴントウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _三酸化二ヒ素三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _三酸化二ヒ素三角() As String
            Get
                Return ResourceManager.GetString("_三酸化二ヒ素三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _三黄瀉心湯サンオウシャシントウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _三黄瀉心湯サンオウシャシントウ() As String
            Get
                Return ResourceManager.GetString("_三黄瀉心湯サンオウシャシントウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _下垂体性性腺刺激ホルモン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _下垂体性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("_下垂体性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _不活化ダニ媒介性脳炎ワクチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _不活化ダニ媒介性脳炎ワクチン() As String
            Get
                Return ResourceManager.GetString("_不活化ダニ媒介性脳炎ワクチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乙字湯オツジトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乙字湯オツジトウ() As String
            Get
                Return ResourceManager.GetString("_乙字湯オツジトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _九味檳榔湯クミビンロウトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _九味檳榔湯クミビンロウトウ() As String
            Get
                Return ResourceManager.GetString("_九味檳榔湯クミビンロウトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乳石 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乳石() As String
            Get
                Return ResourceManager.GetString("_乳石", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乳酸カルシウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乳酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_乳酸カルシウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乳酸カルシウム水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乳酸カルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_乳酸カルシウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乳酸ビペリデン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乳酸ビペリデン注() As String
            Get
                Return ResourceManager.GetString("_乳酸ビペリデン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾姜カンキョウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾姜カンキョウ() As String
            Get
                Return ResourceManager.GetString("_乾姜カンキョウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾燥BCG三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾燥BCG三角() As String
            Get
                Return ResourceManager.GetString("_乾燥BCG三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾燥HBグロブリン筋注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾燥HBグロブリン筋注() As String
            Get
                Return ResourceManager.GetString("_乾燥HBグロブリン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾燥水酸化アルミニウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾燥水酸化アルミニウム() As String
            Get
                Return ResourceManager.GetString("_乾燥水酸化アルミニウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾燥水酸化アルミニウムゲル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾燥水酸化アルミニウムゲル() As String
            Get
                Return ResourceManager.GetString("_乾燥水酸化アルミニウムゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾燥濃縮人α1プロテイナーゼインヒビター に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾燥濃縮人α1プロテイナーゼインヒビター() As String
            Get
                Return ResourceManager.GetString("_乾燥濃縮人α1プロテイナーゼインヒビター", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _乾燥甲状腺 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _乾燥甲状腺() As String
            Get
                Return ResourceManager.GetString("_乾燥甲状腺", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _二朮湯ニジュツトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _二朮湯ニジュツトウ() As String
            Get
                Return ResourceManager.GetString("_二朮湯ニジュツトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _二陳湯ニチントウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _二陳湯ニチントウ() As String
            Get
                Return ResourceManager.GetString("_二陳湯ニチントウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _五味子ゴミシ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _五味子ゴミシ() As String
            Get
                Return ResourceManager.GetString("_五味子ゴミシ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _五淋散ゴリンサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _五淋散ゴリンサン() As String
            Get
                Return ResourceManager.GetString("_五淋散ゴリンサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _五積散ゴシャクサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _五積散ゴシャクサン() As String
            Get
                Return ResourceManager.GetString("_五積散ゴシャクサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _五苓散ゴレイサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _五苓散ゴレイサン() As String
            Get
                Return ResourceManager.GetString("_五苓散ゴレイサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _五虎湯ゴコトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _五虎湯ゴコトウ() As String
            Get
                Return ResourceManager.GetString("_五虎湯ゴコトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _亜セレン酸ナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _亜セレン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_亜セレン酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _亜硝酸アミル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _亜硝酸アミル() As String
            Get
                Return ResourceManager.GetString("_亜硝酸アミル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _亜酸化窒素 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _亜酸化窒素() As String
            Get
                Return ResourceManager.GetString("_亜酸化窒素", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _亜鉛華軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _亜鉛華軟膏() As String
            Get
                Return ResourceManager.GetString("_亜鉛華軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人C1インアクチベーター に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人C1インアクチベーター() As String
            Get
                Return ResourceManager.GetString("_人C1インアクチベーター", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人アンチトロンビンⅢ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人アンチトロンビンⅢ() As String
            Get
                Return ResourceManager.GetString("_人アンチトロンビンⅢ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人ハプトグロビン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人ハプトグロビン() As String
            Get
                Return ResourceManager.GetString("_人ハプトグロビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人フィブリノゲン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人フィブリノゲン() As String
            Get
                Return ResourceManager.GetString("_人フィブリノゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人プロテインC に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人プロテインC() As String
            Get
                Return ResourceManager.GetString("_人プロテインC", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人プロトロンビン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人プロトロンビン() As String
            Get
                Return ResourceManager.GetString("_人プロトロンビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人免疫グロブリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("_人免疫グロブリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人全血液LR に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人全血液LR() As String
            Get
                Return ResourceManager.GetString("_人全血液LR", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人参ニンジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人参ニンジン() As String
            Get
                Return ResourceManager.GetString("_人参ニンジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人参湯ニンジントウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人参湯ニンジントウ() As String
            Get
                Return ResourceManager.GetString("_人参湯ニンジントウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人参養栄湯ニンジンヨウエイトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人参養栄湯ニンジンヨウエイトウ() As String
            Get
                Return ResourceManager.GetString("_人参養栄湯ニンジンヨウエイトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人工カルルス塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人工カルルス塩() As String
            Get
                Return ResourceManager.GetString("_人工カルルス塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人工涙液マイティア点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人工涙液マイティア点眼() As String
            Get
                Return ResourceManager.GetString("_人工涙液マイティア点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人血液凝固因子抗体迂回活性複合体 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人血液凝固因子抗体迂回活性複合体() As String
            Get
                Return ResourceManager.GetString("_人血液凝固因子抗体迂回活性複合体", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人血液凝固第Ⅶ因子第Ⅹ因子 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人血液凝固第Ⅶ因子第Ⅹ因子() As String
            Get
                Return ResourceManager.GetString("_人血液凝固第Ⅶ因子第Ⅹ因子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人血液凝固第Ⅸ因子 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人血液凝固第Ⅸ因子() As String
            Get
                Return ResourceManager.GetString("_人血液凝固第Ⅸ因子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人血液凝固第Ⅸ因子複合体 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人血液凝固第Ⅸ因子複合体() As String
            Get
                Return ResourceManager.GetString("_人血液凝固第Ⅸ因子複合体", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _人血清アルブミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _人血清アルブミン() As String
            Get
                Return ResourceManager.GetString("_人血清アルブミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _何首烏カシュウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _何首烏カシュウ() As String
            Get
                Return ResourceManager.GetString("_何首烏カシュウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _健胃散 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _健胃散() As String
            Get
                Return ResourceManager.GetString("_健胃散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _健胃配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _健胃配合() As String
            Get
                Return ResourceManager.GetString("_健胃配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _光糖液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _光糖液() As String
            Get
                Return ResourceManager.GetString("_光糖液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _八味地黄丸ハチミジオウガン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _八味地黄丸ハチミジオウガン() As String
            Get
                Return ResourceManager.GetString("_八味地黄丸ハチミジオウガン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _六君子湯リックンシトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _六君子湯リックンシトウ() As String
            Get
                Return ResourceManager.GetString("_六君子湯リックンシトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _六味丸ロクミガン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _六味丸ロクミガン() As String
            Get
                Return ResourceManager.GetString("_六味丸ロクミガン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _六味地黄丸ロクミヂオウガン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _六味地黄丸ロクミヂオウガン() As String
            Get
                Return ResourceManager.GetString("_六味地黄丸ロクミヂオウガン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _冬瓜子トウガシ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _冬瓜子トウガシ() As String
            Get
                Return ResourceManager.GetString("_冬瓜子トウガシ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _前胡ゼンコ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _前胡ゼンコ() As String
            Get
                Return ResourceManager.GetString("_前胡ゼンコ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _副腎エキスヘパリン類似物質 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _副腎エキスヘパリン類似物質() As String
            Get
                Return ResourceManager.GetString("_副腎エキスヘパリン類似物質", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _加味帰脾湯カミキヒトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _加味帰脾湯カミキヒトウ() As String
            Get
                Return ResourceManager.GetString("_加味帰脾湯カミキヒトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _加味逍遙散カミショウヨウサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _加味逍遙散カミショウヨウサン() As String
            Get
                Return ResourceManager.GetString("_加味逍遙散カミショウヨウサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _加香ヒマシ油 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _加香ヒマシ油() As String
            Get
                Return ResourceManager.GetString("_加香ヒマシ油", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _動注用アイエーコール三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _動注用アイエーコール三角() As String
            Get
                Return ResourceManager.GetString("_動注用アイエーコール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _十全大補湯ジュウゼンタイホトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _十全大補湯ジュウゼンタイホトウ() As String
            Get
                Return ResourceManager.GetString("_十全大補湯ジュウゼンタイホトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _十味敗毒湯ジュウミハイドクトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _十味敗毒湯ジュウミハイドクトウ() As String
            Get
                Return ResourceManager.GetString("_十味敗毒湯ジュウミハイドクトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _升麻ショウマ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _升麻ショウマ() As String
            Get
                Return ResourceManager.GetString("_升麻ショウマ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _升麻葛根湯ショウマカッコントウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _升麻葛根湯ショウマカッコントウ() As String
            Get
                Return ResourceManager.GetString("_升麻葛根湯ショウマカッコントウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _半夏ハンゲ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _半夏ハンゲ() As String
            Get
                Return ResourceManager.GetString("_半夏ハンゲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _半夏厚朴湯ハンゲコウボクトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _半夏厚朴湯ハンゲコウボクトウ() As String
            Get
                Return ResourceManager.GetString("_半夏厚朴湯ハンゲコウボクトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _半夏瀉心湯ハンゲシャシントウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _半夏瀉心湯ハンゲシャシントウ() As String
            Get
                Return ResourceManager.GetString("_半夏瀉心湯ハンゲシャシントウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _半夏白朮天麻湯ハンゲハクジュツテンマトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _半夏白朮天麻湯ハンゲハクジュツテンマトウ() As String
            Get
                Return ResourceManager.GetString("_半夏白朮天麻湯ハンゲハクジュツテンマトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _厚朴コウボク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _厚朴コウボク() As String
            Get
                Return ResourceManager.GetString("_厚朴コウボク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _参蘇飲ジンソイン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _参蘇飲ジンソイン() As String
            Get
                Return ResourceManager.GetString("_参蘇飲ジンソイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _合成ケイ酸アルミ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _合成ケイ酸アルミ() As String
            Get
                Return ResourceManager.GetString("_合成ケイ酸アルミ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _合成ケイ酸アルミニウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _合成ケイ酸アルミニウム() As String
            Get
                Return ResourceManager.GetString("_合成ケイ酸アルミニウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _合成血液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _合成血液() As String
            Get
                Return ResourceManager.GetString("_合成血液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _吉草酸ジフルコルトロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _吉草酸ジフルコルトロン() As String
            Get
                Return ResourceManager.GetString("_吉草酸ジフルコルトロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _吉草酸ジフルコルトロンリドカイン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _吉草酸ジフルコルトロンリドカイン() As String
            Get
                Return ResourceManager.GetString("_吉草酸ジフルコルトロンリドカイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _吉草酸デキサメタゾン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _吉草酸デキサメタゾン() As String
            Get
                Return ResourceManager.GetString("_吉草酸デキサメタゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _吉草酸ベタメタゾン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _吉草酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("_吉草酸ベタメタゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _吉草酸ベタメタゾン硫酸ゲンタマイシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _吉草酸ベタメタゾン硫酸ゲンタマイシン() As String
            Get
                Return ResourceManager.GetString("_吉草酸ベタメタゾン硫酸ゲンタマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _吉草酸酢酸プレドニゾロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _吉草酸酢酸プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_吉草酸酢酸プレドニゾロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _含嗽用ハチアズレ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _含嗽用ハチアズレ() As String
            Get
                Return ResourceManager.GetString("_含嗽用ハチアズレ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _含糖ペプシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _含糖ペプシン() As String
            Get
                Return ResourceManager.GetString("_含糖ペプシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _含糖酸化鉄 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _含糖酸化鉄() As String
            Get
                Return ResourceManager.GetString("_含糖酸化鉄", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _呉茱萸ゴシュユ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _呉茱萸ゴシュユ() As String
            Get
                Return ResourceManager.GetString("_呉茱萸ゴシュユ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _呉茱萸湯ゴシュユトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _呉茱萸湯ゴシュユトウ() As String
            Get
                Return ResourceManager.GetString("_呉茱萸湯ゴシュユトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _和羌活ワキョウカツ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _和羌活ワキョウカツ() As String
            Get
                Return ResourceManager.GetString("_和羌活ワキョウカツ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _啓脾湯ケイヒトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _啓脾湯ケイヒトウ() As String
            Get
                Return ResourceManager.GetString("_啓脾湯ケイヒトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _四君子湯シクンシトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _四君子湯シクンシトウ() As String
            Get
                Return ResourceManager.GetString("_四君子湯シクンシトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _四物湯シモツトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _四物湯シモツトウ() As String
            Get
                Return ResourceManager.GetString("_四物湯シモツトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _四苓湯シレイトウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _四苓湯シレイトウ() As String
            Get
                Return ResourceManager.GetString("_四苓湯シレイトウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _四逆散シギャクサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _四逆散シギャクサン() As String
            Get
                Return ResourceManager.GetString("_四逆散シギャクサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _地骨皮ジコッピ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _地骨皮ジコッピ() As String
            Get
                Return ResourceManager.GetString("_地骨皮ジコッピ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _地黄ジオウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _地黄ジオウ() As String
            Get
                Return ResourceManager.GetString("_地黄ジオウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _塩カル注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _塩カル注() As String
            Get
                Return ResourceManager.GetString("_塩カル注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _塩パパ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _塩パパ() As String
            Get
                Return ResourceManager.GetString("_塩パパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _塩プロ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _塩プロ注() As String
            Get
                Return ResourceManager.GetString("_塩プロ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _塩化Ca補正液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _塩化Ca補正液() As String
            Get
                Return ResourceManager.GetString("_塩化Ca補正液", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
