Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ガレンドピン() As String
            Get
                Return ResourceManager.GetString("_ガレンドピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カログラ() As String
            Get
                Return ResourceManager.GetString("_カログラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロコン栝楼根() As String
            Get
                Return ResourceManager.GetString("_カロコン栝楼根", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロテグラストメチル() As String
            Get
                Return ResourceManager.GetString("_カロテグラストメチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロデリン() As String
            Get
                Return ResourceManager.GetString("_カロデリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロナール() As String
            Get
                Return ResourceManager.GetString("_カロナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロニン栝楼仁() As String
            Get
                Return ResourceManager.GetString("_カロニン栝楼仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロマイド() As String
            Get
                Return ResourceManager.GetString("_カロマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カロリール() As String
            Get
                Return ResourceManager.GetString("_カロリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _かわらたけ多糖体製剤粉末三角() As String
            Get
                Return ResourceManager.GetString("_かわらたけ多糖体製剤粉末三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンキョウ乾姜() As String
            Get
                Return ResourceManager.GetString("_カンキョウ乾姜", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンサイダス点滴静注() As String
            Get
                Return ResourceManager.GetString("_カンサイダス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンシクロビル点滴静注() As String
            Get
                Return ResourceManager.GetString("_ガンシクロビル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンセリン() As String
            Get
                Return ResourceManager.GetString("_カンセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンゾウトウ甘草湯() As String
            Get
                Return ResourceManager.GetString("_カンゾウトウ甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンゾウ抽出物メタケイ酸アルミン酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("_カンゾウ抽出物メタケイ酸アルミン酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンゾウ甘草() As String
            Get
                Return ResourceManager.GetString("_カンゾウ甘草", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンデサルタン() As String
            Get
                Return ResourceManager.GetString("_カンデサルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンデサルタンシレキセチル() As String
            Get
                Return ResourceManager.GetString("_カンデサルタンシレキセチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンデサルタンシレキセチルヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("_カンデサルタンシレキセチルヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンテック() As String
            Get
                Return ResourceManager.GetString("_カンテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンバクタイソウトウ甘麦大棗湯() As String
            Get
                Return ResourceManager.GetString("_カンバクタイソウトウ甘麦大棗湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンファタニン() As String
            Get
                Return ResourceManager.GetString("_カンファタニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンプト点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_カンプト点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンマアミノ酪酸() As String
            Get
                Return ResourceManager.GetString("_ガンマアミノ酪酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンマオリザノール() As String
            Get
                Return ResourceManager.GetString("_ガンマオリザノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンマガード静注() As String
            Get
                Return ResourceManager.GetString("_ガンマガード静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンマグロブリン筋注() As String
            Get
                Return ResourceManager.GetString("_ガンマグロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンマジャスト() As String
            Get
                Return ResourceManager.GetString("_ガンマジャスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガンマロン() As String
            Get
                Return ResourceManager.GetString("_ガンマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カンレノ酸カリウム静注() As String
            Get
                Return ResourceManager.GetString("_カンレノ酸カリウム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キイトルーダ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_キイトルーダ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キキョウセッコウ桔梗石膏() As String
            Get
                Return ResourceManager.GetString("_キキョウセッコウ桔梗石膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キキョウトウ桔梗湯() As String
            Get
                Return ResourceManager.GetString("_キキョウトウ桔梗湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キキョウ桔梗() As String
            Get
                Return ResourceManager.GetString("_キキョウ桔梗", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キサトロン点眼() As String
            Get
                Return ResourceManager.GetString("_キサトロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キサフロール() As String
            Get
                Return ResourceManager.GetString("_キサフロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キサラートＬ() As String
            Get
                Return ResourceManager.GetString("_キサラートＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キサラタン点眼() As String
            Get
                Return ResourceManager.GetString("_キサラタン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キザルチニブ三角() As String
            Get
                Return ResourceManager.GetString("_キザルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キザルチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_キザルチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キジツ枳実() As String
            Get
                Return ResourceManager.GetString("_キジツ枳実", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キシナホ酸サルメテロール() As String
            Get
                Return ResourceManager.GetString("_キシナホ酸サルメテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キシリトール注() As String
            Get
                Return ResourceManager.GetString("_キシリトール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キシレステシンA注射液() As String
            Get
                Return ResourceManager.GetString("_キシレステシンA注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キシロカイン() As String
            Get
                Return ResourceManager.GetString("_キシロカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キシロカイン注() As String
            Get
                Return ResourceManager.GetString("_キシロカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キシロカイン点眼液() As String
            Get
                Return ResourceManager.GetString("_キシロカイン点眼液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キソラミン() As String
            Get
                Return ResourceManager.GetString("_キソラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キッカルジン() As String
            Get
                Return ResourceManager.GetString("_キッカルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キッカ菊花() As String
            Get
                Return ResourceManager.GetString("_キッカ菊花", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キックリン() As String
            Get
                Return ResourceManager.GetString("_キックリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キッピ橘皮() As String
            Get
                Return ResourceManager.GetString("_キッピ橘皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キドパレン輸液() As String
            Get
                Return ResourceManager.GetString("_キドパレン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キドミン輸液() As String
            Get
                Return ResourceManager.GetString("_キドミン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キナプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_キナプリル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キナルドース() As String
            Get
                Return ResourceManager.GetString("_キナルドース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キニーネ塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_キニーネ塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キニジン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_キニジン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キニジン硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_キニジン硫酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キネアドール() As String
            Get
                Return ResourceManager.GetString("_キネアドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キネグルコ() As String
            Get
                Return ResourceManager.GetString("_キネグルコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キネスタット() As String
            Get
                Return ResourceManager.GetString("_キネスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キネダック() As String
            Get
                Return ResourceManager.GetString("_キネダック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キネックス() As String
            Get
                Return ResourceManager.GetString("_キネックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キネルダー() As String
            Get
                Return ResourceManager.GetString("_キネルダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キヒトウ帰脾湯() As String
            Get
                Return ResourceManager.GetString("_キヒトウ帰脾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギブラーリ皮下注() As String
            Get
                Return ResourceManager.GetString("_ギブラーリ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キプレス() As String
            Get
                Return ResourceManager.GetString("_キプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギボシランナトリウム() As String
            Get
                Return ResourceManager.GetString("_ギボシランナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギボンズ() As String
            Get
                Return ResourceManager.GetString("_ギボンズ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キモタブＳ() As String
            Get
                Return ResourceManager.GetString("_キモタブＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キモタブ配合() As String
            Get
                Return ResourceManager.GetString("_キモタブ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギャバロン() As String
            Get
                Return ResourceManager.GetString("_ギャバロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギャバロン髄注() As String
            Get
                Return ResourceManager.GetString("_ギャバロン髄注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キャブピリン配合() As String
            Get
                Return ResourceManager.GetString("_キャブピリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キャベジンＵコーワ() As String
            Get
                Return ResourceManager.GetString("_キャベジンＵコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キャルマック() As String
            Get
                Return ResourceManager.GetString("_キャルマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キューカル() As String
            Get
                Return ResourceManager.GetString("_キューカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュウキキョウガイトウ芎帰膠艾湯() As String
            Get
                Return ResourceManager.GetString("_キュウキキョウガイトウ芎帰膠艾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュウキチョウケツイン芎帰調血飲() As String
            Get
                Return ResourceManager.GetString("_キュウキチョウケツイン芎帰調血飲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュウパップＭ() As String
            Get
                Return ResourceManager.GetString("_キュウパップＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュービトル皮下注() As String
            Get
                Return ResourceManager.GetString("_キュービトル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュウメート() As String
            Get
                Return ResourceManager.GetString("_キュウメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュバールエアゾール() As String
            Get
                Return ResourceManager.GetString("_キュバールエアゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キュビシン静注() As String
            Get
                Return ResourceManager.GetString("_キュビシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョウカツ羌活() As String
            Get
                Return ResourceManager.GetString("_キョウカツ羌活", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョウニン杏仁() As String
            Get
                Return ResourceManager.GetString("_キョウニン杏仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョウニン水() As String
            Get
                Return ResourceManager.GetString("_キョウニン水", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョウベリン() As String
            Get
                Return ResourceManager.GetString("_キョウベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョーフィリン静注() As String
            Get
                Return ResourceManager.GetString("_キョーフィリン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョーリンＡＰ２配合() As String
            Get
                Return ResourceManager.GetString("_キョーリンＡＰ２配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キョワクロン() As String
            Get
                Return ResourceManager.GetString("_キョワクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キランガ() As String
            Get
                Return ResourceManager.GetString("_キランガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギリアデル脳内留置用三角() As String
            Get
                Return ResourceManager.GetString("_ギリアデル脳内留置用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キリガミール点鼻() As String
            Get
                Return ResourceManager.GetString("_キリガミール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キリット注() As String
            Get
                Return ResourceManager.GetString("_キリット注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギルテリチニブフマル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ギルテリチニブフマル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キロサイド注三角() As String
            Get
                Return ResourceManager.GetString("_キロサイド注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ギンギョウサン銀翹散() As String
            Get
                Return ResourceManager.GetString("_ギンギョウサン銀翹散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キングローン軟膏() As String
            Get
                Return ResourceManager.GetString("_キングローン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キンダベート軟膏() As String
            Get
                Return ResourceManager.GetString("_キンダベート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キンダリー() As String
            Get
                Return ResourceManager.GetString("_キンダリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キンダリー透析剤() As String
            Get
                Return ResourceManager.GetString("_キンダリー透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キンダロンローション() As String
            Get
                Return ResourceManager.GetString("_キンダロンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _キンダロン軟膏() As String
            Get
                Return ResourceManager.GetString("_キンダロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グアイフェネシン() As String
            Get
                Return ResourceManager.GetString("_グアイフェネシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クアゼパム() As String
            Get
                Return ResourceManager.GetString("_クアゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クアトロバック皮下注() As String
            Get
                Return ResourceManager.GetString("_クアトロバック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グアナベンズ酢酸塩() As String
            Get
                Return ResourceManager.GetString("_グアナベンズ酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グアンファシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_グアンファシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クィーブラン() As String
            Get
                Return ResourceManager.GetString("_クィーブラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クインスロン() As String
            Get
                Return ResourceManager.GetString("_クインスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クイントバック水性懸濁注() As String
            Get
                Return ResourceManager.GetString("_クイントバック水性懸濁注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クインプレス() As String
            Get
                Return ResourceManager.GetString("_クインプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クインロン() As String
            Get
                Return ResourceManager.GetString("_クインロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クービビック() As String
            Get
                Return ResourceManager.GetString("_クービビック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グーフィス() As String
            Get
                Return ResourceManager.GetString("_グーフィス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クーペラシン() As String
            Get
                Return ResourceManager.GetString("_クーペラシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クールウェイ点眼() As String
            Get
                Return ResourceManager.GetString("_クールウェイ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クールスパン() As String
            Get
                Return ResourceManager.GetString("_クールスパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエストラン() As String
            Get
                Return ResourceManager.GetString("_クエストラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエチアピン() As String
            Get
                Return ResourceManager.GetString("_クエチアピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエチアピンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_クエチアピンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエンメット配合() As String
            Get
                Return ResourceManager.GetString("_クエンメット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸カリウムクエン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_クエン酸カリウムクエン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸クロミフェン() As String
            Get
                Return ResourceManager.GetString("_クエン酸クロミフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸ジエチルカルバマジン() As String
            Get
                Return ResourceManager.GetString("_クエン酸ジエチルカルバマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸シルデナフィル() As String
            Get
                Return ResourceManager.GetString("_クエン酸シルデナフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸タモキシフェン三角() As String
            Get
                Return ResourceManager.GetString("_クエン酸タモキシフェン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸タンドスピロン() As String
            Get
                Return ResourceManager.GetString("_クエン酸タンドスピロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸トレミフェン三角() As String
            Get
                Return ResourceManager.GetString("_クエン酸トレミフェン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸フェンタニル三角() As String
            Get
                Return ResourceManager.GetString("_クエン酸フェンタニル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸ペントキシベリン() As String
            Get
                Return ResourceManager.GetString("_クエン酸ペントキシベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("_クエン酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸モサプリド() As String
            Get
                Return ResourceManager.GetString("_クエン酸モサプリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸第一鉄Ｎａ() As String
            Get
                Return ResourceManager.GetString("_クエン酸第一鉄Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸第一鉄ナトリウム() As String
            Get
                Return ResourceManager.GetString("_クエン酸第一鉄ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クエン酸第二鉄水和物() As String
            Get
                Return ResourceManager.GetString("_クエン酸第二鉄水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クシセミン() As String
            Get
                Return ResourceManager.GetString("_クシセミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クジン苦參() As String
            Get
                Return ResourceManager.GetString("_クジン苦參", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グスペリムス塩酸塩() As String
            Get
                Return ResourceManager.GetString("_グスペリムス塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グセルクマブ() As String
            Get
                Return ResourceManager.GetString("_グセルクマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クックール() As String
            Get
                Return ResourceManager.GetString("_クックール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グッドミン() As String
            Get
                Return ResourceManager.GetString("_グッドミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クノラミンＬ() As String
            Get
                Return ResourceManager.GetString("_クノラミンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クバクロン() As String
            Get
                Return ResourceManager.GetString("_クバクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グペリース() As String
            Get
                Return ResourceManager.GetString("_グペリース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グマロンチニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("_グマロンチニブ水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クミビンロウトウ九味檳榔湯() As String
            Get
                Return ResourceManager.GetString("_クミビンロウトウ九味檳榔湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クモロール点眼() As String
            Get
                Return ResourceManager.GetString("_クモロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クモロール点鼻() As String
            Get
                Return ResourceManager.GetString("_クモロール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラアルファ配合点眼() As String
            Get
                Return ResourceManager.GetString("_グラアルファ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クライスリン() As String
            Get
                Return ResourceManager.GetString("_クライスリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラウナート() As String
            Get
                Return ResourceManager.GetString("_クラウナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラクティブ() As String
            Get
                Return ResourceManager.GetString("_グラクティブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラケー() As String
            Get
                Return ResourceManager.GetString("_グラケー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラジナ() As String
            Get
                Return ResourceManager.GetString("_グラジナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラセプター() As String
            Get
                Return ResourceManager.GetString("_グラセプター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラゾセンタンナトリウム注() As String
            Get
                Return ResourceManager.GetString("_クラゾセンタンナトリウム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラソパン() As String
            Get
                Return ResourceManager.GetString("_クラソパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラゾプレビル水和物() As String
            Get
                Return ResourceManager.GetString("_グラゾプレビル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラチラマー酢酸塩() As String
            Get
                Return ResourceManager.GetString("_グラチラマー酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラッシュビスタ外用液() As String
            Get
                Return ResourceManager.GetString("_グラッシュビスタ外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラドイド() As String
            Get
                Return ResourceManager.GetString("_クラドイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラドリビン三角() As String
            Get
                Return ResourceManager.GetString("_クラドリビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラナテック点眼() As String
            Get
                Return ResourceManager.GetString("_グラナテック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラニセトロン三角() As String
            Get
                Return ResourceManager.GetString("_グラニセトロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラニセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_グラニセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラニセトロン静注三角() As String
            Get
                Return ResourceManager.GetString("_グラニセトロン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラバモックス配合() As String
            Get
                Return ResourceManager.GetString("_クラバモックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラビット() As String
            Get
                Return ResourceManager.GetString("_クラビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラビット点滴静注() As String
            Get
                Return ResourceManager.GetString("_クラビット点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラビット点眼() As String
            Get
                Return ResourceManager.GetString("_クラビット点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラフェデン() As String
            Get
                Return ResourceManager.GetString("_クラフェデン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラフォラン注() As String
            Get
                Return ResourceManager.GetString("_クラフォラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラマリール() As String
            Get
                Return ResourceManager.GetString("_グラマリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラリシッド() As String
            Get
                Return ResourceManager.GetString("_クラリシッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラリス() As String
            Get
                Return ResourceManager.GetString("_クラリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラリスロマイシン() As String
            Get
                Return ResourceManager.GetString("_クラリスロマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラリチン() As String
            Get
                Return ResourceManager.GetString("_クラリチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラリチンレディタブ() As String
            Get
                Return ResourceManager.GetString("_クラリチンレディタブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラルート() As String
            Get
                Return ResourceManager.GetString("_クラルート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラレット() As String
            Get
                Return ResourceManager.GetString("_クラレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クラロイシン() As String
            Get
                Return ResourceManager.GetString("_クラロイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グランダキシン() As String
            Get
                Return ResourceManager.GetString("_グランダキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グランパム() As String
            Get
                Return ResourceManager.GetString("_グランパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クランポール() As String
            Get
                Return ResourceManager.GetString("_クランポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グラン注() As String
            Get
                Return ResourceManager.GetString("_グラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリアクター静注() As String
            Get
                Return ResourceManager.GetString("_クリアクター静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリアナール() As String
            Get
                Return ResourceManager.GetString("_クリアナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリアミン配合() As String
            Get
                Return ResourceManager.GetString("_クリアミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリースビータ皮下注() As String
            Get
                Return ResourceManager.GetString("_クリースビータ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリード() As String
            Get
                Return ResourceManager.GetString("_クリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリエイト内服() As String
            Get
                Return ResourceManager.GetString("_クリエイト内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリオスチン() As String
            Get
                Return ResourceManager.GetString("_グリオスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリキシバン() As String
            Get
                Return ResourceManager.GetString("_クリキシバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリクラジド() As String
            Get
                Return ResourceManager.GetString("_グリクラジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリクラミン配合() As String
            Get
                Return ResourceManager.GetString("_グリクラミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリクロピラミド() As String
            Get
                Return ResourceManager.GetString("_グリクロピラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリコピロニウムトシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_グリコピロニウムトシル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリコピロニウム臭化物() As String
            Get
                Return ResourceManager.GetString("_グリコピロニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリコピロニウム臭化物インダカテロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_グリコピロニウム臭化物インダカテロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリコピロニウム臭化物ホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_グリコピロニウム臭化物ホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリコベース軟膏() As String
            Get
                Return ResourceManager.GetString("_グリコベース軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリコラン() As String
            Get
                Return ResourceManager.GetString("_グリコラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリサンタスパーゼ三角() As String
            Get
                Return ResourceManager.GetString("_クリサンタスパーゼ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリジールクリーム() As String
            Get
                Return ResourceManager.GetString("_グリジールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリジールスカルプ() As String
            Get
                Return ResourceManager.GetString("_グリジールスカルプ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリジール軟膏() As String
            Get
                Return ResourceManager.GetString("_グリジール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリストファン注() As String
            Get
                Return ResourceManager.GetString("_クリストファン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリセオール注() As String
            Get
                Return ResourceManager.GetString("_グリセオール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリセリン() As String
            Get
                Return ResourceManager.GetString("_グリセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリゾチニブ三角() As String
            Get
                Return ResourceManager.GetString("_クリゾチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリチオール() As String
            Get
                Return ResourceManager.GetString("_グリチオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリチルリチン酸一アンモニウム() As String
            Get
                Return ResourceManager.GetString("_グリチルリチン酸一アンモニウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリチルリチン酸二カリウム() As String
            Get
                Return ResourceManager.GetString("_グリチルリチン酸二カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリチルレチン酸() As String
            Get
                Return ResourceManager.GetString("_グリチルレチン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリチロン配合() As String
            Get
                Return ResourceManager.GetString("_グリチロン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリノフィブラート() As String
            Get
                Return ResourceManager.GetString("_クリノフィブラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリノラート() As String
            Get
                Return ResourceManager.GetString("_グリノラート", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
