Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property _スラマ() As String
            Get
                Return ResourceManager.GetString("_スラマ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スリノフェン() As String
            Get
                Return ResourceManager.GetString("_スリノフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スリメン() As String
            Get
                Return ResourceManager.GetString("_スリメン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スリンダク() As String
            Get
                Return ResourceManager.GetString("_スリンダク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルカイン() As String
            Get
                Return ResourceManager.GetString("_スルカイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルカイン配合() As String
            Get
                Return ResourceManager.GetString("_スルカイン配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルガフェン() As String
            Get
                Return ResourceManager.GetString("_スルガフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルガム() As String
            Get
                Return ResourceManager.GetString("_スルガム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("_スルコナゾール硝酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルタミシリントシル酸塩() As String
            Get
                Return ResourceManager.GetString("_スルタミシリントシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルタミシリントシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_スルタミシリントシル酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルチアム() As String
            Get
                Return ResourceManager.GetString("_スルチアム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルチミン() As String
            Get
                Return ResourceManager.GetString("_スルチミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルトプリド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_スルトプリド塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルピリド() As String
            Get
                Return ResourceManager.GetString("_スルピリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルピリン() As String
            Get
                Return ResourceManager.GetString("_スルピリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルピリン水和物() As String
            Get
                Return ResourceManager.GetString("_スルピリン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルピリン注() As String
            Get
                Return ResourceManager.GetString("_スルピリン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルファジアジン() As String
            Get
                Return ResourceManager.GetString("_スルファジアジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルファジアジンパスタ() As String
            Get
                Return ResourceManager.GetString("_スルファジアジンパスタ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルファジメトキシン() As String
            Get
                Return ResourceManager.GetString("_スルファジメトキシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルファメトキサゾールトリメトプリム() As String
            Get
                Return ResourceManager.GetString("_スルファメトキサゾールトリメトプリム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルプロチンクリーム() As String
            Get
                Return ResourceManager.GetString("_スルプロチンクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルプロチン軟膏() As String
            Get
                Return ResourceManager.GetString("_スルプロチン軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルペラゾン静注() As String
            Get
                Return ResourceManager.GetString("_スルペラゾン静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スルモンチール() As String
            Get
                Return ResourceManager.GetString("_スルモンチール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スレンダムクリーム() As String
            Get
                Return ResourceManager.GetString("_スレンダムクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スレンダム軟膏() As String
            Get
                Return ResourceManager.GetString("_スレンダム軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スローケー() As String
            Get
                Return ResourceManager.GetString("_スローケー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スローハイム() As String
            Get
                Return ResourceManager.GetString("_スローハイム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スロービッド() As String
            Get
                Return ResourceManager.GetString("_スロービッド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スローフィー() As String
            Get
                Return ResourceManager.GetString("_スローフィー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スロンタクス() As String
            Get
                Return ResourceManager.GetString("_スロンタクス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スロンノンHI注() As String
            Get
                Return ResourceManager.GetString("_スロンノンHI注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _スンベプラ() As String
            Get
                Return ResourceManager.GetString("_スンベプラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セイジョウボウフウトウ清上防風湯() As String
            Get
                Return ResourceManager.GetString("_セイジョウボウフウトウ清上防風湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セイショエッキトウ清暑益気湯() As String
            Get
                Return ResourceManager.GetString("_セイショエッキトウ清暑益気湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セイシンレンシイン清心蓮子飲() As String
            Get
                Return ResourceManager.GetString("_セイシンレンシイン清心蓮子飲", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セイハイトウ清肺湯() As String
            Get
                Return ResourceManager.GetString("_セイハイトウ清肺湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セイブル() As String
            Get
                Return ResourceManager.GetString("_セイブル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼヴァリンイットリウム静注三角() As String
            Get
                Return ResourceManager.GetString("_ゼヴァリンイットリウム静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼヴァリンイリジウム静注三角() As String
            Get
                Return ResourceManager.GetString("_ゼヴァリンイリジウム静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セーブテンス() As String
            Get
                Return ResourceManager.GetString("_セーブテンス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セーラジール() As String
            Get
                Return ResourceManager.GetString("_セーラジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セエルカム() As String
            Get
                Return ResourceManager.GetString("_セエルカム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セエルミート() As String
            Get
                Return ResourceManager.GetString("_セエルミート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セオアニン() As String
            Get
                Return ResourceManager.GetString("_セオアニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セオキシリン() As String
            Get
                Return ResourceManager.GetString("_セオキシリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼオチン() As String
            Get
                Return ResourceManager.GetString("_ゼオチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セオトタック() As String
            Get
                Return ResourceManager.GetString("_セオトタック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セオノマール() As String
            Get
                Return ResourceManager.GetString("_セオノマール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼオマイン筋注() As String
            Get
                Return ResourceManager.GetString("_ゼオマイン筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキコデ配合() As String
            Get
                Return ResourceManager.GetString("_セキコデ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキシム() As String
            Get
                Return ResourceManager.GetString("_セキシム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキスパノン() As String
            Get
                Return ResourceManager.GetString("_セキスパノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキソビット() As String
            Get
                Return ResourceManager.GetString("_セキソビット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキタール() As String
            Get
                Return ResourceManager.GetString("_セキタール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキトン() As String
            Get
                Return ResourceManager.GetString("_セキトン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキトン点眼() As String
            Get
                Return ResourceManager.GetString("_セキトン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキトン点鼻() As String
            Get
                Return ResourceManager.GetString("_セキトン点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキナリン() As String
            Get
                Return ResourceManager.GetString("_セキナリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セキロイド() As String
            Get
                Return ResourceManager.GetString("_セキロイド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セクキヌマブ() As String
            Get
                Return ResourceManager.GetString("_セクキヌマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セクタークリーム() As String
            Get
                Return ResourceManager.GetString("_セクタークリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セクターゲル() As String
            Get
                Return ResourceManager.GetString("_セクターゲル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セクターローション() As String
            Get
                Return ResourceManager.GetString("_セクターローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セクトラール() As String
            Get
                Return ResourceManager.GetString("_セクトラール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼグミューラー() As String
            Get
                Return ResourceManager.GetString("_ゼグミューラー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セクロダン() As String
            Get
                Return ResourceManager.GetString("_セクロダン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼジューラ三角() As String
            Get
                Return ResourceManager.GetString("_ゼジューラ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セシリノール() As String
            Get
                Return ResourceManager.GetString("_セシリノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セスジウム() As String
            Get
                Return ResourceManager.GetString("_セスジウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼスタッククリーム() As String
            Get
                Return ResourceManager.GetString("_ゼスタッククリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼスタックローション() As String
            Get
                Return ResourceManager.GetString("_ゼスタックローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セスデン() As String
            Get
                Return ResourceManager.GetString("_セスデン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セスデン注() As String
            Get
                Return ResourceManager.GetString("_セスデン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼストリル() As String
            Get
                Return ResourceManager.GetString("_ゼストリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼストロミン() As String
            Get
                Return ResourceManager.GetString("_ゼストロミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セスファルコ() As String
            Get
                Return ResourceManager.GetString("_セスファルコ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セスフラン() As String
            Get
                Return ResourceManager.GetString("_セスフラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼスラン() As String
            Get
                Return ResourceManager.GetString("_ゼスラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼスン() As String
            Get
                Return ResourceManager.GetString("_ゼスン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セダガストン配合() As String
            Get
                Return ResourceManager.GetString("_セダガストン配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セタプリル() As String
            Get
                Return ResourceManager.GetString("_セタプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼチーア() As String
            Get
                Return ResourceManager.GetString("_ゼチーア", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セチプチリンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_セチプチリンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セチリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セチリジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セチルピリジニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_セチルピリジニウム塩化物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セチロ配合() As String
            Get
                Return ResourceManager.GetString("_セチロ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セツキシマブサロタロカンナトリウム三角() As String
            Get
                Return ResourceManager.GetString("_セツキシマブサロタロカンナトリウム三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("_セツキシマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セッコウ石膏() As String
            Get
                Return ResourceManager.GetString("_セッコウ石膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セディール() As String
            Get
                Return ResourceManager.GetString("_セディール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セデコパン() As String
            Get
                Return ResourceManager.GetString("_セデコパン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セトウス() As String
            Get
                Return ResourceManager.GetString("_セトウス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セトチアミン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_セトチアミン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セトラート() As String
            Get
                Return ResourceManager.GetString("_セトラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セトラキサート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セトラキサート塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セドリーナ() As String
            Get
                Return ResourceManager.GetString("_セドリーナ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セドリプス() As String
            Get
                Return ResourceManager.GetString("_セドリプス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セトロタイド注() As String
            Get
                Return ResourceManager.GetString("_セトロタイド注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セトロレリクス酢酸塩() As String
            Get
                Return ResourceManager.GetString("_セトロレリクス酢酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セナプリド() As String
            Get
                Return ResourceManager.GetString("_セナプリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セナプロスト() As String
            Get
                Return ResourceManager.GetString("_セナプロスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セニラン() As String
            Get
                Return ResourceManager.GetString("_セニラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セニラン坐剤() As String
            Get
                Return ResourceManager.GetString("_セニラン坐剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セネガ() As String
            Get
                Return ResourceManager.GetString("_セネガ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セネバクール() As String
            Get
                Return ResourceManager.GetString("_セネバクール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セパジピン() As String
            Get
                Return ResourceManager.GetString("_セパジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セパゾン() As String
            Get
                Return ResourceManager.GetString("_セパゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セパミット() As String
            Get
                Return ResourceManager.GetString("_セパミット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼビアックスローション() As String
            Get
                Return ResourceManager.GetString("_ゼビアックスローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セビメリン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_セビメリン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼビュディ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ゼビュディ点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファクロル() As String
            Get
                Return ResourceManager.GetString("_セファクロル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファゾリンNa注() As String
            Get
                Return ResourceManager.GetString("_セファゾリンNa注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファゾリンナトリウム注() As String
            Get
                Return ResourceManager.GetString("_セファゾリンナトリウム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファドール() As String
            Get
                Return ResourceManager.GetString("_セファドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファメジンα注() As String
            Get
                Return ResourceManager.GetString("_セファメジンα注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファランチン() As String
            Get
                Return ResourceManager.GetString("_セファランチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファランチン注() As String
            Get
                Return ResourceManager.GetString("_セファランチン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファレキシン() As String
            Get
                Return ResourceManager.GetString("_セファレキシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファレックスＳＲ() As String
            Get
                Return ResourceManager.GetString("_セファレックスＳＲ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セファロチンナトリウム() As String
            Get
                Return ResourceManager.GetString("_セファロチンナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフィーナ() As String
            Get
                Return ResourceManager.GetString("_セフィーナ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフィキシム() As String
            Get
                Return ResourceManager.GetString("_セフィキシム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼフィックス() As String
            Get
                Return ResourceManager.GetString("_ゼフィックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフィデロコルトシル酸塩硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_セフィデロコルトシル酸塩硫酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セプーロチン静注() As String
            Get
                Return ResourceManager.GetString("_セプーロチン静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフェピム塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("_セフェピム塩酸塩静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォセフ静注() As String
            Get
                Return ResourceManager.GetString("_セフォセフ静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォゾプラン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セフォゾプラン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォタキシムナトリウム() As String
            Get
                Return ResourceManager.GetString("_セフォタキシムナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォタックス注() As String
            Get
                Return ResourceManager.GetString("_セフォタックス注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォチアムヘキセチル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セフォチアムヘキセチル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォチアム塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("_セフォチアム塩酸塩静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォチアム静注() As String
            Get
                Return ResourceManager.GetString("_セフォチアム静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフォペラゾンナトリウムスルバクタムナトリウム() As String
            Get
                Return ResourceManager.GetString("_セフォペラゾンナトリウムスルバクタムナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフカペンピボキシル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セフカペンピボキシル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフカペンピボキシル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_セフカペンピボキシル塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフサン() As String
            Get
                Return ResourceManager.GetString("_セフサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフジトレンピボキシル() As String
            Get
                Return ResourceManager.GetString("_セフジトレンピボキシル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフジニル() As String
            Get
                Return ResourceManager.GetString("_セフジニル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフスパン() As String
            Get
                Return ResourceManager.GetString("_セフスパン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフゾン() As String
            Get
                Return ResourceManager.GetString("_セフゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフタジジム水和物() As String
            Get
                Return ResourceManager.GetString("_セフタジジム水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフタジジム静注() As String
            Get
                Return ResourceManager.GetString("_セフタジジム静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフタック() As String
            Get
                Return ResourceManager.GetString("_セフタック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフチゾキシムナトリウム() As String
            Get
                Return ResourceManager.GetString("_セフチゾキシムナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフチブテン() As String
            Get
                Return ResourceManager.GetString("_セフチブテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフチブテン水和物() As String
            Get
                Return ResourceManager.GetString("_セフチブテン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セブテット() As String
            Get
                Return ResourceManager.GetString("_セブテット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフテム() As String
            Get
                Return ResourceManager.GetString("_セフテム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフテラムピボキシル() As String
            Get
                Return ResourceManager.GetString("_セフテラムピボキシル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフトリアキソンNa静注() As String
            Get
                Return ResourceManager.GetString("_セフトリアキソンNa静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフトリアキソンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_セフトリアキソンナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフトリアキソンナトリウム静注() As String
            Get
                Return ResourceManager.GetString("_セフトリアキソンナトリウム静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフトロザン硫酸塩タゾバクタムナトリウム() As String
            Get
                Return ResourceManager.GetString("_セフトロザン硫酸塩タゾバクタムナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼフナート() As String
            Get
                Return ResourceManager.GetString("_ゼフナート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフニール() As String
            Get
                Return ResourceManager.GetString("_セフニール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフパ() As String
            Get
                Return ResourceManager.GetString("_セフパ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフポドキシムプロキセチル() As String
            Get
                Return ResourceManager.GetString("_セフポドキシムプロキセチル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフミノクスナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_セフミノクスナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフメタゾールNa静注() As String
            Get
                Return ResourceManager.GetString("_セフメタゾールNa静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフメタゾールナトリウム静注() As String
            Get
                Return ResourceManager.GetString("_セフメタゾールナトリウム静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフメタゾン注() As String
            Get
                Return ResourceManager.GetString("_セフメタゾン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフメノキシム塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セフメノキシム塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼプリオン水懸筋注() As String
            Get
                Return ResourceManager.GetString("_ゼプリオン水懸筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セプリノック() As String
            Get
                Return ResourceManager.GetString("_セプリノック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セブレチン() As String
            Get
                Return ResourceManager.GetString("_セブレチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフロキサジン() As String
            Get
                Return ResourceManager.GetString("_セフロキサジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフロキサジン水和物() As String
            Get
                Return ResourceManager.GetString("_セフロキサジン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフロキシムアキセチル() As String
            Get
                Return ResourceManager.GetString("_セフロキシムアキセチル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフロジール() As String
            Get
                Return ResourceManager.GetString("_セフロジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼフロプト() As String
            Get
                Return ResourceManager.GetString("_ゼフロプト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セプロブロック() As String
            Get
                Return ResourceManager.GetString("_セプロブロック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セフロング() As String
            Get
                Return ResourceManager.GetString("_セフロング", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セブンイーＰ配合() As String
            Get
                Return ResourceManager.GetString("_セブンイーＰ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セベラマー塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セベラマー塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セベリパーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_セベリパーゼアルファ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼペリン点眼() As String
            Get
                Return ResourceManager.GetString("_ゼペリン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セポキシム() As String
            Get
                Return ResourceManager.GetString("_セポキシム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セボチール() As String
            Get
                Return ResourceManager.GetString("_セボチール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セボフルラン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("_セボフルラン吸入麻酔液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セボフレン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("_セボフレン吸入麻酔液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼポラステープ() As String
            Get
                Return ResourceManager.GetString("_ゼポラステープ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼポラスパップ() As String
            Get
                Return ResourceManager.GetString("_ゼポラスパップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セマグルチド() As String
            Get
                Return ResourceManager.GetString("_セマグルチド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セミプリマブ三角() As String
            Get
                Return ResourceManager.GetString("_セミプリマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼムパック() As String
            Get
                Return ResourceManager.GetString("_ゼムパック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セムブリックス三角() As String
            Get
                Return ResourceManager.GetString("_セムブリックス三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼムロン() As String
            Get
                Return ResourceManager.GetString("_ゼムロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セラスター() As String
            Get
                Return ResourceManager.GetString("_セラスター", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼラチン() As String
            Get
                Return ResourceManager.GetString("_ゼラチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セラトロダスト() As String
            Get
                Return ResourceManager.GetString("_セラトロダスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セラピエース() As String
            Get
                Return ResourceManager.GetString("_セラピエース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セラピナ配合顆粒() As String
            Get
                Return ResourceManager.GetString("_セラピナ配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セララ() As String
            Get
                Return ResourceManager.GetString("_セララ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セリース() As String
            Get
                Return ResourceManager.GetString("_セリース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セリチニブ三角() As String
            Get
                Return ResourceManager.GetString("_セリチニブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼリット() As String
            Get
                Return ResourceManager.GetString("_ゼリット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セリナリート() As String
            Get
                Return ResourceManager.GetString("_セリナリート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セリプロロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セリプロロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セリミック() As String
            Get
                Return ResourceManager.GetString("_セリミック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セリンクロ() As String
            Get
                Return ResourceManager.GetString("_セリンクロ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セループ() As String
            Get
                Return ResourceManager.GetString("_セループ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルシン() As String
            Get
                Return ResourceManager.GetString("_セルシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルシン注射液() As String
            Get
                Return ResourceManager.GetString("_セルシン注射液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼルスクリーム() As String
            Get
                Return ResourceManager.GetString("_ゼルスクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルスポット() As String
            Get
                Return ResourceManager.GetString("_セルスポット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼルス液() As String
            Get
                Return ResourceManager.GetString("_ゼルス液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルセプト() As String
            Get
                Return ResourceManager.GetString("_セルセプト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルタッチ() As String
            Get
                Return ResourceManager.GetString("_セルタッチ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルテクト() As String
            Get
                Return ResourceManager.GetString("_セルテクト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルテプノン() As String
            Get
                Return ResourceManager.GetString("_セルテプノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルトップ() As String
            Get
                Return ResourceManager.GetString("_セルトップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルトミド() As String
            Get
                Return ResourceManager.GetString("_セルトミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルトラリン() As String
            Get
                Return ResourceManager.GetString("_セルトラリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルトラリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セルトラリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルトリズマブペゴル() As String
            Get
                Return ResourceManager.GetString("_セルトリズマブペゴル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルニチンポーレンエキス() As String
            Get
                Return ResourceManager.GetString("_セルニチンポーレンエキス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルニルトン() As String
            Get
                Return ResourceManager.GetString("_セルニルトン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルパス() As String
            Get
                Return ResourceManager.GetString("_セルパス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルファミン() As String
            Get
                Return ResourceManager.GetString("_セルファミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼルフィルム() As String
            Get
                Return ResourceManager.GetString("_ゼルフィルム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ゼルフォーム() As String
            Get
                Return ResourceManager.GetString("_ゼルフォーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルベックス() As String
            Get
                Return ResourceManager.GetString("_セルベックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _セルペルカチニブ三角() As String
            Get
                Return ResourceManager.GetString("_セルペルカチニブ三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
