Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ジオクチルソジウムスルホサクシネート耳科用() As String
            Get
                Return ResourceManager.GetString("_ジオクチルソジウムスルホサクシネート耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シオスナール() As String
            Get
                Return ResourceManager.GetString("_シオスナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シオゾール注() As String
            Get
                Return ResourceManager.GetString("_シオゾール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジオトリフ三角() As String
            Get
                Return ResourceManager.GetString("_ジオトリフ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シオベテック() As String
            Get
                Return ResourceManager.GetString("_シオベテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シオペルミンＬ() As String
            Get
                Return ResourceManager.GetString("_シオペルミンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シオマリン静注() As String
            Get
                Return ResourceManager.GetString("_シオマリン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シオミスト点鼻() As String
            Get
                Return ResourceManager.GetString("_シオミスト点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジオン注() As String
            Get
                Return ResourceManager.GetString("_ジオン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジカディア三角() As String
            Get
                Return ResourceManager.GetString("_ジカディア三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジカベリン注() As String
            Get
                Return ResourceManager.GetString("_ジカベリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シギャクサン四逆散() As String
            Get
                Return ResourceManager.GetString("_シギャクサン四逆散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジギラノゲン注() As String
            Get
                Return ResourceManager.GetString("_ジギラノゲン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジキリオン() As String
            Get
                Return ResourceManager.GetString("_ジキリオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクアス点眼() As String
            Get
                Return ResourceManager.GetString("_ジクアス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクアホソルNa点眼() As String
            Get
                Return ResourceManager.GetString("_ジクアホソルNa点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクアホソルナトリウム() As String
            Get
                Return ResourceManager.GetString("_ジクアホソルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクトルテープ三角() As String
            Get
                Return ResourceManager.GetString("_ジクトルテープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シグニフォーLAR筋注() As String
            Get
                Return ResourceManager.GetString("_シグニフォーLAR筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクポラール() As String
            Get
                Return ResourceManager.GetString("_シクポラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シグマート() As String
            Get
                Return ResourceManager.GetString("_シグマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シグマート注() As String
            Get
                Return ResourceManager.GetString("_シグマート注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シグマビタン() As String
            Get
                Return ResourceManager.GetString("_シグマビタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シグマビタン配合Ｂ() As String
            Get
                Return ResourceManager.GetString("_シグマビタン配合Ｂ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シグランコート() As String
            Get
                Return ResourceManager.GetString("_シグランコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクレスト() As String
            Get
                Return ResourceManager.GetString("_シクレスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクレソニド() As String
            Get
                Return ResourceManager.GetString("_シクレソニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロード点眼() As String
            Get
                Return ResourceManager.GetString("_ジクロード点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロスター点眼() As String
            Get
                Return ResourceManager.GetString("_ジクロスター点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロスポリン() As String
            Get
                Return ResourceManager.GetString("_シクロスポリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロピロクスオラミン() As String
            Get
                Return ResourceManager.GetString("_シクロピロクスオラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａ() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａＳＲ() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａクリーム() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａゲル() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａテープ() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａパップ() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａローション() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクＮａ点眼() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクＮａ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクエタルヒアルロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクエタルヒアルロン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクナトリウム() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクナトリウムＳＲ() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクナトリウムＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクナトリウムクリーム() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクナトリウムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクナトリウムテープ() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクナトリウムテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクナトリウム坐剤() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクナトリウム坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナクナトリウム注腸() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナクナトリウム注腸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロフェナック点眼() As String
            Get
                Return ResourceManager.GetString("_ジクロフェナック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロフェニル() As String
            Get
                Return ResourceManager.GetString("_シクロフェニル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロペントラート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_シクロペントラート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロホスファミド() As String
            Get
                Return ResourceManager.GetString("_シクロホスファミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロホスファミド三角() As String
            Get
                Return ResourceManager.GetString("_シクロホスファミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクロホスファミド水和物三角() As String
            Get
                Return ResourceManager.GetString("_シクロホスファミド水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジクロロ酢酸ジイソプロピルアミン() As String
            Get
                Return ResourceManager.GetString("_ジクロロ酢酸ジイソプロピルアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シクンシトウ四君子湯() As String
            Get
                Return ResourceManager.GetString("_シクンシトウ四君子湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジゴキシン() As String
            Get
                Return ResourceManager.GetString("_ジゴキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジゴキシンＫＹ() As String
            Get
                Return ResourceManager.GetString("_ジゴキシンＫＹ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジゴシン() As String
            Get
                Return ResourceManager.GetString("_ジゴシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジゴシン注() As String
            Get
                Return ResourceManager.GetString("_ジゴシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジコッピ地骨皮() As String
            Get
                Return ResourceManager.GetString("_ジコッピ地骨皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジゴハン() As String
            Get
                Return ResourceManager.GetString("_ジゴハン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シコン紫根() As String
            Get
                Return ResourceManager.GetString("_シコン紫根", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジサイクロミン塩酸塩乾燥水酸化アルミニウム() As String
            Get
                Return ResourceManager.GetString("_ジサイクロミン塩酸塩乾燥水酸化アルミニウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シシハクヒトウ梔子柏皮湯() As String
            Get
                Return ResourceManager.GetString("_シシハクヒトウ梔子柏皮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シスエースＴ() As String
            Get
                Return ResourceManager.GetString("_シスエースＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シスカルボン() As String
            Get
                Return ResourceManager.GetString("_シスカルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シスダイン() As String
            Get
                Return ResourceManager.GetString("_シスダイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シスタドロップス点眼() As String
            Get
                Return ResourceManager.GetString("_シスタドロップス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスチグミン臭化物() As String
            Get
                Return ResourceManager.GetString("_ジスチグミン臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _システアミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_システアミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _システアミン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_システアミン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジステリンク() As String
            Get
                Return ResourceManager.GetString("_ジステリンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスバル() As String
            Get
                Return ResourceManager.GetString("_ジスバル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シスプラチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_シスプラチン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスプロチン() As String
            Get
                Return ResourceManager.GetString("_ジスプロチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスルフィラム() As String
            Get
                Return ResourceManager.GetString("_ジスルフィラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シスレコン() As String
            Get
                Return ResourceManager.GetString("_シスレコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シズレミン点眼() As String
            Get
                Return ResourceManager.GetString("_シズレミン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスロマック() As String
            Get
                Return ResourceManager.GetString("_ジスロマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスロマック点滴静注() As String
            Get
                Return ResourceManager.GetString("_ジスロマック点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジスロン() As String
            Get
                Return ResourceManager.GetString("_ジスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジセタミン() As String
            Get
                Return ResourceManager.GetString("_ジセタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジセチアミン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ジセチアミン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジセレカ() As String
            Get
                Return ResourceManager.GetString("_ジセレカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジソピラミド() As String
            Get
                Return ResourceManager.GetString("_ジソピラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジソピラミドリン酸塩() As String
            Get
                Return ResourceManager.GetString("_ジソピラミドリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジソピラン() As String
            Get
                Return ResourceManager.GetString("_ジソピラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジソペイン() As String
            Get
                Return ResourceManager.GetString("_ジソペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シダキュアスギ花粉舌下錠() As String
            Get
                Return ResourceManager.GetString("_シダキュアスギ花粉舌下錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタグリプチンリン酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_シタグリプチンリン酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シダトレンスギ花粉舌下液() As String
            Get
                Return ResourceManager.GetString("_シダトレンスギ花粉舌下液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタネストオクタプレシン() As String
            Get
                Return ResourceManager.GetString("_シタネストオクタプレシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジダノシン() As String
            Get
                Return ResourceManager.GetString("_ジダノシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタフロキサシン() As String
            Get
                Return ResourceManager.GetString("_シタフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタフロキサシン水和物() As String
            Get
                Return ResourceManager.GetString("_シタフロキサシン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタラビンオクホスファート三角() As String
            Get
                Return ResourceManager.GetString("_シタラビンオクホスファート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタラビンオクホスファート水和物三角() As String
            Get
                Return ResourceManager.GetString("_シタラビンオクホスファート水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シタラビン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_シタラビン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シチコリン注() As String
            Get
                Return ResourceManager.GetString("_シチコリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シチモツコウカトウ七物降下湯() As String
            Get
                Return ResourceManager.GetString("_シチモツコウカトウ七物降下湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シツリシ蒺藜子() As String
            Get
                Return ResourceManager.GetString("_シツリシ蒺藜子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジドブジン() As String
            Get
                Return ResourceManager.GetString("_ジドブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジドブジンラミブジン() As String
            Get
                Return ResourceManager.GetString("_ジドブジンラミブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジトリペンタートカル静注() As String
            Get
                Return ResourceManager.GetString("_ジトリペンタートカル静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジドレンテープ() As String
            Get
                Return ResourceManager.GetString("_ジドレンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジドロゲステロン() As String
            Get
                Return ResourceManager.GetString("_ジドロゲステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シナール配合() As String
            Get
                Return ResourceManager.GetString("_シナール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シナカルセト塩酸塩() As String
            Get
                Return ResourceManager.GetString("_シナカルセト塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シナカルセト塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_シナカルセト塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シナジス筋注() As String
            Get
                Return ResourceManager.GetString("_シナジス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シナロング() As String
            Get
                Return ResourceManager.GetString("_シナロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジヌツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("_ジヌツキシマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シノキサシン() As String
            Get
                Return ResourceManager.GetString("_シノキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジノプロストン() As String
            Get
                Return ResourceManager.GetString("_ジノプロストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジノプロスト注() As String
            Get
                Return ResourceManager.GetString("_ジノプロスト注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シバスタン() As String
            Get
                Return ResourceManager.GetString("_シバスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジビイ静注() As String
            Get
                Return ResourceManager.GetString("_ジビイ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジヒデルゴット() As String
            Get
                Return ResourceManager.GetString("_ジヒデルゴット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジヒドロエルゴタミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ジヒドロエルゴタミンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジヒドロエルゴトキシンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ジヒドロエルゴトキシンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジヒドロコデインリン酸塩() As String
            Get
                Return ResourceManager.GetString("_ジヒドロコデインリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジピベフリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ジピベフリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジピラモール() As String
            Get
                Return ResourceManager.GetString("_ジピラモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジピリダモール() As String
            Get
                Return ResourceManager.GetString("_ジピリダモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジピリダモール静注() As String
            Get
                Return ResourceManager.GetString("_ジピリダモール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジファミラスト() As String
            Get
                Return ResourceManager.GetString("_ジファミラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェニドール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ジフェニドール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェニドリン() As String
            Get
                Return ResourceManager.GetString("_ジフェニドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェリケファリン酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ジフェリケファリン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェンヒドラミンクリーム() As String
            Get
                Return ResourceManager.GetString("_ジフェンヒドラミンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェンヒドラミンジプロフィリン() As String
            Get
                Return ResourceManager.GetString("_ジフェンヒドラミンジプロフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェンヒドラミンラウリル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ジフェンヒドラミンラウリル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェンヒドラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ジフェンヒドラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフェンヒドラミン塩酸塩臭化カルシウム() As String
            Get
                Return ResourceManager.GetString("_ジフェンヒドラミン塩酸塩臭化カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフォルタ注三角() As String
            Get
                Return ResourceManager.GetString("_ジフォルタ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジブカルソー注() As String
            Get
                Return ResourceManager.GetString("_ジブカルソー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプキサノン() As String
            Get
                Return ResourceManager.GetString("_シプキサノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプセロン() As String
            Get
                Return ResourceManager.GetString("_シプセロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフテリアトキソイド() As String
            Get
                Return ResourceManager.GetString("_ジフテリアトキソイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフテリアトキソイド破傷風トキソイド() As String
            Get
                Return ResourceManager.GetString("_ジフテリアトキソイド破傷風トキソイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフテリア抗毒素() As String
            Get
                Return ResourceManager.GetString("_ジフテリア抗毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフトキ() As String
            Get
                Return ResourceManager.GetString("_ジフトキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シフナール() As String
            Get
                Return ResourceManager.GetString("_シフナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフラールクリーム() As String
            Get
                Return ResourceManager.GetString("_ジフラールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフラール軟膏() As String
            Get
                Return ResourceManager.GetString("_ジフラール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフルカン() As String
            Get
                Return ResourceManager.GetString("_ジフルカン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフルカン静注() As String
            Get
                Return ResourceManager.GetString("_ジフルカン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフルコルトロン吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("_ジフルコルトロン吉草酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフルコルトロン吉草酸リドカイン() As String
            Get
                Return ResourceManager.GetString("_ジフルコルトロン吉草酸リドカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフルプレドナート() As String
            Get
                Return ResourceManager.GetString("_ジフルプレドナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフルプレドナート軟膏() As String
            Get
                Return ResourceManager.GetString("_ジフルプレドナート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジプレキサ() As String
            Get
                Return ResourceManager.GetString("_ジプレキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジプレキサザイディス() As String
            Get
                Return ResourceManager.GetString("_ジプレキサザイディス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジプレキサ筋注用() As String
            Get
                Return ResourceManager.GetString("_ジプレキサ筋注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプロキサン() As String
            Get
                Return ResourceManager.GetString("_シプロキサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプロキサン注() As String
            Get
                Return ResourceManager.GetString("_シプロキサン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シフロキノン() As String
            Get
                Return ResourceManager.GetString("_シフロキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジプロピオン酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("_ジプロピオン酸ベタメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジプロフィリン() As String
            Get
                Return ResourceManager.GetString("_ジプロフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジプロフィリン注() As String
            Get
                Return ResourceManager.GetString("_ジプロフィリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプロフロキサシン() As String
            Get
                Return ResourceManager.GetString("_シプロフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプロフロキサシン点滴静注() As String
            Get
                Return ResourceManager.GetString("_シプロフロキサシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプロヘプタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_シプロヘプタジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シプロヘプタジン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_シプロヘプタジン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフロラゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_ジフロラゾン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフロラゾン酢酸エステルクリーム() As String
            Get
                Return ResourceManager.GetString("_ジフロラゾン酢酸エステルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジフロラゾン酢酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("_ジフロラゾン酢酸エステル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジベカシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ジベカシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベクトロ() As String
            Get
                Return ResourceManager.GetString("_シベクトロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベクトロ点滴静注() As String
            Get
                Return ResourceManager.GetString("_シベクトロ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジベトス() As String
            Get
                Return ResourceManager.GetString("_ジベトス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベノール() As String
            Get
                Return ResourceManager.GetString("_シベノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベノール静注() As String
            Get
                Return ResourceManager.GetString("_シベノール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベノジール() As String
            Get
                Return ResourceManager.GetString("_シベノジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベレスタットNa点滴静注() As String
            Get
                Return ResourceManager.GetString("_シベレスタットNa点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベレスタットナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("_シベレスタットナトリウム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジベンザック() As String
            Get
                Return ResourceManager.GetString("_ジベンザック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シベンゾリンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("_シベンゾリンコハク酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シポニモド() As String
            Get
                Return ResourceManager.GetString("_シポニモド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シマロンクリーム() As String
            Get
                Return ResourceManager.GetString("_シマロンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シマロンゲル() As String
            Get
                Return ResourceManager.GetString("_シマロンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シマロン軟膏() As String
            Get
                Return ResourceManager.GetString("_シマロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シムジア皮下注() As String
            Get
                Return ResourceManager.GetString("_シムジア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジムソ膀胱内注入液() As String
            Get
                Return ResourceManager.GetString("_ジムソ膀胱内注入液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シムツーザ配合() As String
            Get
                Return ResourceManager.GetString("_シムツーザ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シムビコートタービュヘイラー吸入() As String
            Get
                Return ResourceManager.GetString("_シムビコートタービュヘイラー吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シムレクト静注() As String
            Get
                Return ResourceManager.GetString("_シムレクト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジムロスト() As String
            Get
                Return ResourceManager.GetString("_ジムロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメチコン() As String
            Get
                Return ResourceManager.GetString("_ジメチコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シメチジン() As String
            Get
                Return ResourceManager.GetString("_シメチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シメチジン注() As String
            Get
                Return ResourceManager.GetString("_シメチジン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シメチパール() As String
            Get
                Return ResourceManager.GetString("_シメチパール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シメチラン() As String
            Get
                Return ResourceManager.GetString("_シメチラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメチルイソプロピルアズレン() As String
            Get
                Return ResourceManager.GetString("_ジメチルイソプロピルアズレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメチルスルホキシド() As String
            Get
                Return ResourceManager.GetString("_ジメチルスルホキシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメトチアジンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ジメトチアジンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメトックス() As String
            Get
                Return ResourceManager.GetString("_ジメトックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シメトリド無水カフェイン() As String
            Get
                Return ResourceManager.GetString("_シメトリド無水カフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シメプレビルナトリウム() As String
            Get
                Return ResourceManager.GetString("_シメプレビルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメモルファンリン酸塩() As String
            Get
                Return ResourceManager.GetString("_ジメモルファンリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメモルミン() As String
            Get
                Return ResourceManager.GetString("_ジメモルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメリン() As String
            Get
                Return ResourceManager.GetString("_ジメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメルカプロール() As String
            Get
                Return ResourceManager.GetString("_ジメルカプロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメンシー配合() As String
            Get
                Return ResourceManager.GetString("_ジメンシー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジメンヒドリナート() As String
            Get
                Return ResourceManager.GetString("_ジメンヒドリナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シモクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_シモクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シモツトウ四物湯() As String
            Get
                Return ResourceManager.GetString("_シモツトウ四物湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジモルホラミン() As String
            Get
                Return ResourceManager.GetString("_ジモルホラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジャイパーカ三角() As String
            Get
                Return ResourceManager.GetString("_ジャイパーカ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ジャカビ三角() As String
            Get
                Return ResourceManager.GetString("_ジャカビ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シャカンゾウトウ炙甘草湯() As String
            Get
                Return ResourceManager.GetString("_シャカンゾウトウ炙甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _シャカンゾウ炙甘草() As String
            Get
                Return ResourceManager.GetString("_シャカンゾウ炙甘草", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
