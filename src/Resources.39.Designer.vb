Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property _塩化アンベノニウム() As String
            Get
                Return ResourceManager.GetString("_塩化アンベノニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化カリウム() As String
            Get
                Return ResourceManager.GetString("_塩化カリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化カルシウム() As String
            Get
                Return ResourceManager.GetString("_塩化カルシウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化カルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_塩化カルシウム水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化カルシウム注() As String
            Get
                Return ResourceManager.GetString("_塩化カルシウム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化カルプロニウム() As String
            Get
                Return ResourceManager.GetString("_塩化カルプロニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化セチルピリジニウム() As String
            Get
                Return ResourceManager.GetString("_塩化セチルピリジニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化デカリニウム() As String
            Get
                Return ResourceManager.GetString("_塩化デカリニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化ナトリウム塩化カリウム() As String
            Get
                Return ResourceManager.GetString("_塩化ナトリウム塩化カリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化ベタネコール() As String
            Get
                Return ResourceManager.GetString("_塩化ベタネコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化ベルベリン() As String
            Get
                Return ResourceManager.GetString("_塩化ベルベリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化ベンザルコニウム() As String
            Get
                Return ResourceManager.GetString("_塩化ベンザルコニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化ラジウム三角() As String
            Get
                Return ResourceManager.GetString("_塩化ラジウム三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化リゾチーム() As String
            Get
                Return ResourceManager.GetString("_塩化リゾチーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化レボカルニチン() As String
            Get
                Return ResourceManager.GetString("_塩化レボカルニチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化第二鉄塩化マンガン硫酸亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("_塩化第二鉄塩化マンガン硫酸亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩化第二鉄硫酸亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("_塩化第二鉄硫酸亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ＬアルギニンＬアルギニン() As String
            Get
                Return ResourceManager.GetString("_塩酸ＬアルギニンＬアルギニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸Ｌエチルシステイン() As String
            Get
                Return ResourceManager.GetString("_塩酸Ｌエチルシステイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アザセトロン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸アザセトロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アセブトロール() As String
            Get
                Return ResourceManager.GetString("_塩酸アセブトロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アゼラスチン() As String
            Get
                Return ResourceManager.GetString("_塩酸アゼラスチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アトモキセチン() As String
            Get
                Return ResourceManager.GetString("_塩酸アトモキセチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アプリンジン() As String
            Get
                Return ResourceManager.GetString("_塩酸アプリンジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アマンタジン() As String
            Get
                Return ResourceManager.GetString("_塩酸アマンタジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アミオダロン() As String
            Get
                Return ResourceManager.GetString("_塩酸アミオダロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アミトリプチリン() As String
            Get
                Return ResourceManager.GetString("_塩酸アミトリプチリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アモスラロール() As String
            Get
                Return ResourceManager.GetString("_塩酸アモスラロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アモロルフィン() As String
            Get
                Return ResourceManager.GetString("_塩酸アモロルフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アルプレノロール() As String
            Get
                Return ResourceManager.GetString("_塩酸アルプレノロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アロチノロール() As String
            Get
                Return ResourceManager.GetString("_塩酸アロチノロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸アンブロキソール() As String
            Get
                Return ResourceManager.GetString("_塩酸アンブロキソール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸イソクスプリン() As String
            Get
                Return ResourceManager.GetString("_塩酸イソクスプリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸イソプレナリン() As String
            Get
                Return ResourceManager.GetString("_塩酸イソプレナリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸イトプリド() As String
            Get
                Return ResourceManager.GetString("_塩酸イトプリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸イミダプリル() As String
            Get
                Return ResourceManager.GetString("_塩酸イミダプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸イミプラミン() As String
            Get
                Return ResourceManager.GetString("_塩酸イミプラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸インジセトロン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸インジセトロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エタンブトール() As String
            Get
                Return ResourceManager.GetString("_塩酸エタンブトール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エチレフリン() As String
            Get
                Return ResourceManager.GetString("_塩酸エチレフリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エピナスチン() As String
            Get
                Return ResourceManager.GetString("_塩酸エピナスチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エフェドリン() As String
            Get
                Return ResourceManager.GetString("_塩酸エフェドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エプラジノン() As String
            Get
                Return ResourceManager.GetString("_塩酸エプラジノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エペリゾン() As String
            Get
                Return ResourceManager.GetString("_塩酸エペリゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エホニジピン() As String
            Get
                Return ResourceManager.GetString("_塩酸エホニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸エルロチニブ三角() As String
            Get
                Return ResourceManager.GetString("_塩酸エルロチニブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オキシコドン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸オキシコドン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オキシテトラサイクリン() As String
            Get
                Return ResourceManager.GetString("_塩酸オキシテトラサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オキシテトラサイクリンヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_塩酸オキシテトラサイクリンヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オキシブチニン() As String
            Get
                Return ResourceManager.GetString("_塩酸オキシブチニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オキシブプロカイン() As String
            Get
                Return ResourceManager.GetString("_塩酸オキシブプロカイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オキシメタゾリン() As String
            Get
                Return ResourceManager.GetString("_塩酸オキシメタゾリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オクスプレノロール() As String
            Get
                Return ResourceManager.GetString("_塩酸オクスプレノロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オザグレル() As String
            Get
                Return ResourceManager.GetString("_塩酸オザグレル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸オロパタジン() As String
            Get
                Return ResourceManager.GetString("_塩酸オロパタジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸カルテオロール() As String
            Get
                Return ResourceManager.GetString("_塩酸カルテオロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸キナプリル() As String
            Get
                Return ResourceManager.GetString("_塩酸キナプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸キニーネ() As String
            Get
                Return ResourceManager.GetString("_塩酸キニーネ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸グラニセトロン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸グラニセトロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クレンブテロール() As String
            Get
                Return ResourceManager.GetString("_塩酸クレンブテロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クロカプラミン() As String
            Get
                Return ResourceManager.GetString("_塩酸クロカプラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クロニジン() As String
            Get
                Return ResourceManager.GetString("_塩酸クロニジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クロフェダノール() As String
            Get
                Return ResourceManager.GetString("_塩酸クロフェダノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クロミプラミン() As String
            Get
                Return ResourceManager.GetString("_塩酸クロミプラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クロルプロマジン() As String
            Get
                Return ResourceManager.GetString("_塩酸クロルプロマジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸クロルヘキシジン() As String
            Get
                Return ResourceManager.GetString("_塩酸クロルヘキシジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸サプロプテリン() As String
            Get
                Return ResourceManager.GetString("_塩酸サプロプテリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸サルポグレラート() As String
            Get
                Return ResourceManager.GetString("_塩酸サルポグレラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸シクロペントラート() As String
            Get
                Return ResourceManager.GetString("_塩酸シクロペントラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジサイクロミン乾燥水酸化アルミニウム() As String
            Get
                Return ResourceManager.GetString("_塩酸ジサイクロミン乾燥水酸化アルミニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジセチアミン() As String
            Get
                Return ResourceManager.GetString("_塩酸ジセチアミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸シナカルセト() As String
            Get
                Return ResourceManager.GetString("_塩酸シナカルセト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸シナカルセト三角() As String
            Get
                Return ResourceManager.GetString("_塩酸シナカルセト三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジピベフリン() As String
            Get
                Return ResourceManager.GetString("_塩酸ジピベフリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジフェニドール() As String
            Get
                Return ResourceManager.GetString("_塩酸ジフェニドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジフェンヒドラミン() As String
            Get
                Return ResourceManager.GetString("_塩酸ジフェンヒドラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸シプロフロキサシン() As String
            Get
                Return ResourceManager.GetString("_塩酸シプロフロキサシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸シプロヘプタジン() As String
            Get
                Return ResourceManager.GetString("_塩酸シプロヘプタジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジラゼプ() As String
            Get
                Return ResourceManager.GetString("_塩酸ジラゼプ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ジルチアゼム() As String
            Get
                Return ResourceManager.GetString("_塩酸ジルチアゼム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸スルトプリド() As String
            Get
                Return ResourceManager.GetString("_塩酸スルトプリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セチリジン() As String
            Get
                Return ResourceManager.GetString("_塩酸セチリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セトラキサート() As String
            Get
                Return ResourceManager.GetString("_塩酸セトラキサート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セビメリン水和物() As String
            Get
                Return ResourceManager.GetString("_塩酸セビメリン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セフォチアムヘキセチル() As String
            Get
                Return ResourceManager.GetString("_塩酸セフォチアムヘキセチル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セフカペンピボキシル() As String
            Get
                Return ResourceManager.GetString("_塩酸セフカペンピボキシル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セフメノキシム() As String
            Get
                Return ResourceManager.GetString("_塩酸セフメノキシム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セベラマー() As String
            Get
                Return ResourceManager.GetString("_塩酸セベラマー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セリプロロール() As String
            Get
                Return ResourceManager.GetString("_塩酸セリプロロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セルトラリン() As String
            Get
                Return ResourceManager.GetString("_塩酸セルトラリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸セレギリン() As String
            Get
                Return ResourceManager.GetString("_塩酸セレギリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ソタロール() As String
            Get
                Return ResourceManager.GetString("_塩酸ソタロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸タムスロシン() As String
            Get
                Return ResourceManager.GetString("_塩酸タムスロシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸タリペキソール() As String
            Get
                Return ResourceManager.GetString("_塩酸タリペキソール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸チアプリド() As String
            Get
                Return ResourceManager.GetString("_塩酸チアプリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸チアラミド() As String
            Get
                Return ResourceManager.GetString("_塩酸チアラミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸チクロピジン() As String
            Get
                Return ResourceManager.GetString("_塩酸チクロピジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸チザニジン() As String
            Get
                Return ResourceManager.GetString("_塩酸チザニジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸チリソロール() As String
            Get
                Return ResourceManager.GetString("_塩酸チリソロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テトラサイクリン() As String
            Get
                Return ResourceManager.GetString("_塩酸テトラサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テトラヒドロゾリン() As String
            Get
                Return ResourceManager.GetString("_塩酸テトラヒドロゾリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テトラヒドロゾリンプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_塩酸テトラヒドロゾリンプレドニゾロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸デメチルクロルテトラサイクリン() As String
            Get
                Return ResourceManager.GetString("_塩酸デメチルクロルテトラサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テモカプリル() As String
            Get
                Return ResourceManager.GetString("_塩酸テモカプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸デュロキセチン() As String
            Get
                Return ResourceManager.GetString("_塩酸デュロキセチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テラゾシン() As String
            Get
                Return ResourceManager.GetString("_塩酸テラゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸デラプリル() As String
            Get
                Return ResourceManager.GetString("_塩酸デラプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テルビナフィン() As String
            Get
                Return ResourceManager.GetString("_塩酸テルビナフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸テルビナフィンクリーム() As String
            Get
                Return ResourceManager.GetString("_塩酸テルビナフィンクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ドキシサイクリン() As String
            Get
                Return ResourceManager.GetString("_塩酸ドキシサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ドスレピン() As String
            Get
                Return ResourceManager.GetString("_塩酸ドスレピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ドネペジル() As String
            Get
                Return ResourceManager.GetString("_塩酸ドネペジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トラゾドン() As String
            Get
                Return ResourceManager.GetString("_塩酸トラゾドン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トラマゾリン() As String
            Get
                Return ResourceManager.GetString("_塩酸トラマゾリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トラマドール() As String
            Get
                Return ResourceManager.GetString("_塩酸トラマドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トラマドールアセトアミノフェン() As String
            Get
                Return ResourceManager.GetString("_塩酸トラマドールアセトアミノフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トラマドール三角() As String
            Get
                Return ResourceManager.GetString("_塩酸トラマドール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トリエンチン() As String
            Get
                Return ResourceManager.GetString("_塩酸トリエンチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トリプロリジン() As String
            Get
                Return ResourceManager.GetString("_塩酸トリプロリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トリヘキシフェニジル() As String
            Get
                Return ResourceManager.GetString("_塩酸トリヘキシフェニジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トリメタジジン() As String
            Get
                Return ResourceManager.GetString("_塩酸トリメタジジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トリメトキノール() As String
            Get
                Return ResourceManager.GetString("_塩酸トリメトキノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ドルゾラミド() As String
            Get
                Return ResourceManager.GetString("_塩酸ドルゾラミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ドルゾラミドマレイン酸チモロール() As String
            Get
                Return ResourceManager.GetString("_塩酸ドルゾラミドマレイン酸チモロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トルペリゾン() As String
            Get
                Return ResourceManager.GetString("_塩酸トルペリゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸トロピセトロン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸トロピセトロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ナルフラフィン() As String
            Get
                Return ResourceManager.GetString("_塩酸ナルフラフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ニカルジピン() As String
            Get
                Return ResourceManager.GetString("_塩酸ニカルジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ネチコナゾール() As String
            Get
                Return ResourceManager.GetString("_塩酸ネチコナゾール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ノルトリプチリン() As String
            Get
                Return ResourceManager.GetString("_塩酸ノルトリプチリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸バカンピシリン() As String
            Get
                Return ResourceManager.GetString("_塩酸バカンピシリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸パパベリン() As String
            Get
                Return ResourceManager.GetString("_塩酸パパベリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸バラシクロビル() As String
            Get
                Return ResourceManager.GetString("_塩酸バラシクロビル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸バルデナフィル水和物() As String
            Get
                Return ResourceManager.GetString("_塩酸バルデナフィル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸バルニジピン() As String
            Get
                Return ResourceManager.GetString("_塩酸バルニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸パロキセチン水和物() As String
            Get
                Return ResourceManager.GetString("_塩酸パロキセチン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸バンコマイシン() As String
            Get
                Return ResourceManager.GetString("_塩酸バンコマイシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピオグリタゾン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピオグリタゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピオグリタゾンアログリプチン安息香酸塩() As String
            Get
                Return ResourceManager.GetString("_塩酸ピオグリタゾンアログリプチン安息香酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピオグリタゾングリメピリド() As String
            Get
                Return ResourceManager.GetString("_塩酸ピオグリタゾングリメピリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピオグリタゾン塩酸メトホルミン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピオグリタゾン塩酸メトホルミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ヒドララジン() As String
            Get
                Return ResourceManager.GetString("_塩酸ヒドララジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ヒドロキシジン() As String
            Get
                Return ResourceManager.GetString("_塩酸ヒドロキシジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピパンペロン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピパンペロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピブメシリナム() As String
            Get
                Return ResourceManager.GetString("_塩酸ピブメシリナム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピペタナートアカメガシワエキス() As String
            Get
                Return ResourceManager.GetString("_塩酸ピペタナートアカメガシワエキス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピペタナート複合剤() As String
            Get
                Return ResourceManager.GetString("_塩酸ピペタナート複合剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピペリドレート() As String
            Get
                Return ResourceManager.GetString("_塩酸ピペリドレート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピリドキシン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピリドキシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピルシカイニド() As String
            Get
                Return ResourceManager.GetString("_塩酸ピルシカイニド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピルジカイニド() As String
            Get
                Return ResourceManager.GetString("_塩酸ピルジカイニド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピルメノール() As String
            Get
                Return ResourceManager.GetString("_塩酸ピルメノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピレンゼピン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピレンゼピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピロカルピン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピロカルピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピロカルピン点眼() As String
            Get
                Return ResourceManager.GetString("_塩酸ピロカルピン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ピロヘプチン() As String
            Get
                Return ResourceManager.GetString("_塩酸ピロヘプチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸フェキソフェナジン() As String
            Get
                Return ResourceManager.GetString("_塩酸フェキソフェナジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸フェキソフェナジン塩酸プソイドエフェドリン() As String
            Get
                Return ResourceManager.GetString("_塩酸フェキソフェナジン塩酸プソイドエフェドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸フェニレフリン() As String
            Get
                Return ResourceManager.GetString("_塩酸フェニレフリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ブテナフィン() As String
            Get
                Return ResourceManager.GetString("_塩酸ブテナフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ブナゾシン() As String
            Get
                Return ResourceManager.GetString("_塩酸ブナゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ブフェトロール() As String
            Get
                Return ResourceManager.GetString("_塩酸ブフェトロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ブプレノルフィン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸ブプレノルフィン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ブホルミン() As String
            Get
                Return ResourceManager.GetString("_塩酸ブホルミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プラゾシン() As String
            Get
                Return ResourceManager.GetString("_塩酸プラゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸フラボキサート() As String
            Get
                Return ResourceManager.GetString("_塩酸フラボキサート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プラミペキソール水和物() As String
            Get
                Return ResourceManager.GetString("_塩酸プラミペキソール水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸フルラゼパム() As String
            Get
                Return ResourceManager.GetString("_塩酸フルラゼパム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プロカインアミド() As String
            Get
                Return ResourceManager.GetString("_塩酸プロカインアミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プロカテロール() As String
            Get
                Return ResourceManager.GetString("_塩酸プロカテロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プロカルバジン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸プロカルバジン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プロパフェノン() As String
            Get
                Return ResourceManager.GetString("_塩酸プロパフェノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プロピベリン() As String
            Get
                Return ResourceManager.GetString("_塩酸プロピベリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸プロプラノロール() As String
            Get
                Return ResourceManager.GetString("_塩酸プロプラノロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ブロムヘキシン() As String
            Get
                Return ResourceManager.GetString("_塩酸ブロムヘキシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸フロロピパミド() As String
            Get
                Return ResourceManager.GetString("_塩酸フロロピパミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベタキソロール() As String
            Get
                Return ResourceManager.GetString("_塩酸ベタキソロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベナゼプリル() As String
            Get
                Return ResourceManager.GetString("_塩酸ベナゼプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベニジピン() As String
            Get
                Return ResourceManager.GetString("_塩酸ベニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベネキサートベータデクス() As String
            Get
                Return ResourceManager.GetString("_塩酸ベネキサートベータデクス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベノキシネート点眼() As String
            Get
                Return ResourceManager.GetString("_塩酸ベノキシネート点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベバントロール() As String
            Get
                Return ResourceManager.GetString("_塩酸ベバントロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベプリジル() As String
            Get
                Return ResourceManager.GetString("_塩酸ベプリジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ベラパミル() As String
            Get
                Return ResourceManager.GetString("_塩酸ベラパミル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ペロスピロン水和物() As String
            Get
                Return ResourceManager.GetString("_塩酸ペロスピロン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ペンタゾシン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸ペンタゾシン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ホモクロルシクリジン() As String
            Get
                Return ResourceManager.GetString("_塩酸ホモクロルシクリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸マザチコール() As String
            Get
                Return ResourceManager.GetString("_塩酸マザチコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸マニジピン() As String
            Get
                Return ResourceManager.GetString("_塩酸マニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸マプロチリン() As String
            Get
                Return ResourceManager.GetString("_塩酸マプロチリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ミアンセリン() As String
            Get
                Return ResourceManager.GetString("_塩酸ミアンセリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ミドドリン() As String
            Get
                Return ResourceManager.GetString("_塩酸ミドドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ミノサイクリン() As String
            Get
                Return ResourceManager.GetString("_塩酸ミノサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸ミルナシプラン() As String
            Get
                Return ResourceManager.GetString("_塩酸ミルナシプラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メキシレチン() As String
            Get
                Return ResourceManager.GetString("_塩酸メキシレチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メクロフェノキサート() As String
            Get
                Return ResourceManager.GetString("_塩酸メクロフェノキサート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メチキセン() As String
            Get
                Return ResourceManager.GetString("_塩酸メチキセン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メチルエフェドリン() As String
            Get
                Return ResourceManager.GetString("_塩酸メチルエフェドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メチルフェニデート() As String
            Get
                Return ResourceManager.GetString("_塩酸メチルフェニデート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メトキシフェナミン() As String
            Get
                Return ResourceManager.GetString("_塩酸メトキシフェナミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _塩酸メトクロプラミド注() As String
            Get
                Return ResourceManager.GetString("_塩酸メトクロプラミド注", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
