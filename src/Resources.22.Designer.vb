Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ナファゾリン硝酸塩() As String
            Get
                Return ResourceManager.GetString("_ナファゾリン硝酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナファモスタットメシル酸塩注() As String
            Get
                Return ResourceManager.GetString("_ナファモスタットメシル酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナファレリール点鼻() As String
            Get
                Return ResourceManager.GetString("_ナファレリール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナファレリン点鼻() As String
            Get
                Return ResourceManager.GetString("_ナファレリン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナファレリン酢酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ナファレリン酢酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナフトジール() As String
            Get
                Return ResourceManager.GetString("_ナフトジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナフトピジル() As String
            Get
                Return ResourceManager.GetString("_ナフトピジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナブメトン() As String
            Get
                Return ResourceManager.GetString("_ナブメトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナプロキセン() As String
            Get
                Return ResourceManager.GetString("_ナプロキセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナベルビン注三角() As String
            Get
                Return ResourceManager.GetString("_ナベルビン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナボールＳＲ() As String
            Get
                Return ResourceManager.GetString("_ナボールＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナボールゲル() As String
            Get
                Return ResourceManager.GetString("_ナボールゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナボールテープ() As String
            Get
                Return ResourceManager.GetString("_ナボールテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナボールパップ() As String
            Get
                Return ResourceManager.GetString("_ナボールパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナボバン三角() As String
            Get
                Return ResourceManager.GetString("_ナボバン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナラトリプタン() As String
            Get
                Return ResourceManager.GetString("_ナラトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナラトリプタン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ナラトリプタン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナリジクス酸() As String
            Get
                Return ResourceManager.GetString("_ナリジクス酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルサス三角() As String
            Get
                Return ResourceManager.GetString("_ナルサス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルタールクリーム() As String
            Get
                Return ResourceManager.GetString("_ナルタールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルタール軟膏() As String
            Get
                Return ResourceManager.GetString("_ナルタール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルデメジントシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ナルデメジントシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルフラフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ナルフラフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルベイン注三角() As String
            Get
                Return ResourceManager.GetString("_ナルベイン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルメフェン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ナルメフェン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナルラピド三角() As String
            Get
                Return ResourceManager.GetString("_ナルラピド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ナロキソン塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("_ナロキソン塩酸塩静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニカジルスＬ() As String
            Get
                Return ResourceManager.GetString("_ニカジルスＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニカルジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ニカルジピン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニカルジピン塩酸塩注射液() As String
            Get
                Return ResourceManager.GetString("_ニカルジピン塩酸塩注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニカルジレート() As String
            Get
                Return ResourceManager.GetString("_ニカルジレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニカルピン() As String
            Get
                Return ResourceManager.GetString("_ニカルピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコ２００ソフト() As String
            Get
                Return ResourceManager.GetString("_ニコ２００ソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコキサチン() As String
            Get
                Return ResourceManager.GetString("_ニコキサチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコソフト() As String
            Get
                Return ResourceManager.GetString("_ニコソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチネルＴＴＳ() As String
            Get
                Return ResourceManager.GetString("_ニコチネルＴＴＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチン() As String
            Get
                Return ResourceManager.GetString("_ニコチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチン酸() As String
            Get
                Return ResourceManager.GetString("_ニコチン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチン酸アミド() As String
            Get
                Return ResourceManager.GetString("_ニコチン酸アミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチン酸アミドパパベリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ニコチン酸アミドパパベリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチン酸アミド塩酸パパベリン() As String
            Get
                Return ResourceManager.GetString("_ニコチン酸アミド塩酸パパベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコチン酸トコフェロール() As String
            Get
                Return ResourceManager.GetString("_ニコチン酸トコフェロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコデール() As String
            Get
                Return ResourceManager.GetString("_ニコデール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコナス() As String
            Get
                Return ResourceManager.GetString("_ニコナス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコビタＥ() As String
            Get
                Return ResourceManager.GetString("_ニコビタＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコモール() As String
            Get
                Return ResourceManager.GetString("_ニコモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコランジス() As String
            Get
                Return ResourceManager.GetString("_ニコランジス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコランジル() As String
            Get
                Return ResourceManager.GetString("_ニコランジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコランジル点滴静注() As String
            Get
                Return ResourceManager.GetString("_ニコランジル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコランタ() As String
            Get
                Return ResourceManager.GetString("_ニコランタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコランマート() As String
            Get
                Return ResourceManager.GetString("_ニコランマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコリンH注() As String
            Get
                Return ResourceManager.GetString("_ニコリンH注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコリン注() As String
            Get
                Return ResourceManager.GetString("_ニコリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニコルダ() As String
            Get
                Return ResourceManager.GetString("_ニコルダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニザチジン() As String
            Get
                Return ResourceManager.GetString("_ニザチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニザチン() As String
            Get
                Return ResourceManager.GetString("_ニザチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニザトリック() As String
            Get
                Return ResourceManager.GetString("_ニザトリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニザノン() As String
            Get
                Return ResourceManager.GetString("_ニザノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニザメルク() As String
            Get
                Return ResourceManager.GetString("_ニザメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニシスタゴン() As String
            Get
                Return ResourceManager.GetString("_ニシスタゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニジュツトウ二朮湯() As String
            Get
                Return ResourceManager.GetString("_ニジュツトウ二朮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニスタジール() As String
            Get
                Return ResourceManager.GetString("_ニスタジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニセリトロール() As String
            Get
                Return ResourceManager.GetString("_ニセリトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニセルゴリン() As String
            Get
                Return ResourceManager.GetString("_ニセルゴリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニソミナード() As String
            Get
                Return ResourceManager.GetString("_ニソミナード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニゾラールクリーム() As String
            Get
                Return ResourceManager.GetString("_ニゾラールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニゾラールローション() As String
            Get
                Return ResourceManager.GetString("_ニゾラールローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニソルジピン() As String
            Get
                Return ResourceManager.GetString("_ニソルジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチＥネート() As String
            Get
                Return ResourceManager.GetString("_ニチＥネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチアスピリン() As String
            Get
                Return ResourceManager.GetString("_ニチアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチカード点眼() As String
            Get
                Return ResourceManager.GetString("_ニチカード点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチカイン() As String
            Get
                Return ResourceManager.GetString("_ニチカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチコデ配合() As String
            Get
                Return ResourceManager.GetString("_ニチコデ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチシノン() As String
            Get
                Return ResourceManager.GetString("_ニチシノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチステート() As String
            Get
                Return ResourceManager.GetString("_ニチステート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチドーパ() As String
            Get
                Return ResourceManager.GetString("_ニチドーパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチファーゲン配合() As String
            Get
                Return ResourceManager.GetString("_ニチファーゲン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチペリゾン() As String
            Get
                Return ResourceManager.GetString("_ニチペリゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチマール() As String
            Get
                Return ResourceManager.GetString("_ニチマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチマロン() As String
            Get
                Return ResourceManager.GetString("_ニチマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチリダモール() As String
            Get
                Return ResourceManager.GetString("_ニチリダモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニチントウ二陳湯() As String
            Get
                Return ResourceManager.GetString("_ニチントウ二陳湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニックールＫ() As String
            Get
                Return ResourceManager.GetString("_ニックールＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニッパスカルシウム() As String
            Get
                Return ResourceManager.GetString("_ニッパスカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトギス配合() As String
            Get
                Return ResourceManager.GetString("_ニトギス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトギス配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("_ニトギス配合Ａ８１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトコナゾン() As String
            Get
                Return ResourceManager.GetString("_ニトコナゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトテロシン() As String
            Get
                Return ResourceManager.GetString("_ニトテロシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトプレス() As String
            Get
                Return ResourceManager.GetString("_ニトプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトプロ持続静注() As String
            Get
                Return ResourceManager.GetString("_ニトプロ持続静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトラステープ() As String
            Get
                Return ResourceManager.GetString("_ニトラステープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトラゼパム() As String
            Get
                Return ResourceManager.GetString("_ニトラゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトラゼンクリーム() As String
            Get
                Return ResourceManager.GetString("_ニトラゼンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトラゼンローション() As String
            Get
                Return ResourceManager.GetString("_ニトラゼンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニドラン注射用三角() As String
            Get
                Return ResourceManager.GetString("_ニドラン注射用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトルビン() As String
            Get
                Return ResourceManager.GetString("_ニトルビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトレジック() As String
            Get
                Return ResourceManager.GetString("_ニトレジック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトレナール() As String
            Get
                Return ResourceManager.GetString("_ニトレナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトレンジピン() As String
            Get
                Return ResourceManager.GetString("_ニトレンジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトロール() As String
            Get
                Return ResourceManager.GetString("_ニトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトロール注() As String
            Get
                Return ResourceManager.GetString("_ニトロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトログリセリン() As String
            Get
                Return ResourceManager.GetString("_ニトログリセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトログリセリンテープ() As String
            Get
                Return ResourceManager.GetString("_ニトログリセリンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトログリセリン注() As String
            Get
                Return ResourceManager.GetString("_ニトログリセリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトログリセリン舌下() As String
            Get
                Return ResourceManager.GetString("_ニトログリセリン舌下", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトロダームＴＴＳ() As String
            Get
                Return ResourceManager.GetString("_ニトロダームＴＴＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトロプルシドナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ニトロプルシドナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニトロペン舌下() As String
            Get
                Return ResourceManager.GetString("_ニトロペン舌下", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニノバルシン() As String
            Get
                Return ResourceManager.GetString("_ニノバルシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニバジール() As String
            Get
                Return ResourceManager.GetString("_ニバジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニバディップ() As String
            Get
                Return ResourceManager.GetString("_ニバディップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフェカラント塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ニフェカラント塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフェジピン() As String
            Get
                Return ResourceManager.GetString("_ニフェジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフェスロー() As String
            Get
                Return ResourceManager.GetString("_ニフェスロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフェラート() As String
            Get
                Return ResourceManager.GetString("_ニフェラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフェランタンＣＲ() As String
            Get
                Return ResourceManager.GetString("_ニフェランタンＣＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニプラジロール() As String
            Get
                Return ResourceManager.GetString("_ニプラジロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニプラジロール点眼() As String
            Get
                Return ResourceManager.GetString("_ニプラジロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニプラノール点眼() As String
            Get
                Return ResourceManager.GetString("_ニプラノール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフラン() As String
            Get
                Return ResourceManager.GetString("_ニフラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフラン点眼() As String
            Get
                Return ResourceManager.GetString("_ニフラン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニフレック配合() As String
            Get
                Return ResourceManager.GetString("_ニフレック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニポラジン() As String
            Get
                Return ResourceManager.GetString("_ニポラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニボルマブ三角() As String
            Get
                Return ResourceManager.GetString("_ニボルマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニムスチン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ニムスチン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニメタゼパム() As String
            Get
                Return ResourceManager.GetString("_ニメタゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニュートライド() As String
            Get
                Return ResourceManager.GetString("_ニュートライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニュープロパッチ() As String
            Get
                Return ResourceManager.GetString("_ニュープロパッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニューモバックスNP() As String
            Get
                Return ResourceManager.GetString("_ニューモバックスNP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニューレプチル() As String
            Get
                Return ResourceManager.GetString("_ニューレプチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニューロタン() As String
            Get
                Return ResourceManager.GetString("_ニューロタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニュベクオ三角() As String
            Get
                Return ResourceManager.GetString("_ニュベクオ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニョシンサン女神散() As String
            Get
                Return ResourceManager.GetString("_ニョシンサン女神散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニラタック() As String
            Get
                Return ResourceManager.GetString("_ニラタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニラパリブトシル酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_ニラパリブトシル酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニルジピン() As String
            Get
                Return ResourceManager.GetString("_ニルジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニルジラート() As String
            Get
                Return ResourceManager.GetString("_ニルジラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニルセビマブ() As String
            Get
                Return ResourceManager.GetString("_ニルセビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニルバジピン() As String
            Get
                Return ResourceManager.GetString("_ニルバジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニルマトレルビルリトナビル() As String
            Get
                Return ResourceManager.GetString("_ニルマトレルビルリトナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニレーナＬ() As String
            Get
                Return ResourceManager.GetString("_ニレーナＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニロチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_ニロチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニンジントウ人参湯() As String
            Get
                Return ResourceManager.GetString("_ニンジントウ人参湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニンジンヨウエイトウ人参養栄湯() As String
            Get
                Return ResourceManager.GetString("_ニンジンヨウエイトウ人参養栄湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニンジン人参() As String
            Get
                Return ResourceManager.GetString("_ニンジン人参", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニンテダニブエタンスルホン酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ニンテダニブエタンスルホン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニンドウ忍冬() As String
            Get
                Return ResourceManager.GetString("_ニンドウ忍冬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ニンラーロ三角() As String
            Get
                Return ResourceManager.GetString("_ニンラーロ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヌーイック静注() As String
            Get
                Return ResourceManager.GetString("_ヌーイック静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヌーカラ皮下注() As String
            Get
                Return ResourceManager.GetString("_ヌーカラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヌシネルセンナトリウム髄注() As String
            Get
                Return ResourceManager.GetString("_ヌシネルセンナトリウム髄注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヌバキソビッド筋注() As String
            Get
                Return ResourceManager.GetString("_ヌバキソビッド筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネイサート() As String
            Get
                Return ResourceManager.GetString("_ネイサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネイリン() As String
            Get
                Return ResourceManager.GetString("_ネイリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオアス() As String
            Get
                Return ResourceManager.GetString("_ネオアス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオアミユー輸液() As String
            Get
                Return ResourceManager.GetString("_ネオアミユー輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオアムノール配合() As String
            Get
                Return ResourceManager.GetString("_ネオアムノール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオイスコチン() As String
            Get
                Return ResourceManager.GetString("_ネオイスコチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオエフラーゼ配合() As String
            Get
                Return ResourceManager.GetString("_ネオエフラーゼ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオーラル() As String
            Get
                Return ResourceManager.GetString("_ネオーラル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオキシテープ() As String
            Get
                Return ResourceManager.GetString("_ネオキシテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオシネジンコーワ注() As String
            Get
                Return ResourceManager.GetString("_ネオシネジンコーワ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオシネジンコーワ点眼() As String
            Get
                Return ResourceManager.GetString("_ネオシネジンコーワ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオスチグミン() As String
            Get
                Return ResourceManager.GetString("_ネオスチグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオスチグミンメチル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ネオスチグミンメチル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオスチグミンメチル硫酸塩アトロピン硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ネオスチグミンメチル硫酸塩アトロピン硫酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオステリングリーンうがい液() As String
            Get
                Return ResourceManager.GetString("_ネオステリングリーンうがい液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオドパール配合() As String
            Get
                Return ResourceManager.GetString("_ネオドパール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオドパストン配合() As String
            Get
                Return ResourceManager.GetString("_ネオドパストン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオドパゾール配合() As String
            Get
                Return ResourceManager.GetString("_ネオドパゾール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオパレン輸液() As String
            Get
                Return ResourceManager.GetString("_ネオパレン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオビタカイン注() As String
            Get
                Return ResourceManager.GetString("_ネオビタカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオファーゲンＣ配合() As String
            Get
                Return ResourceManager.GetString("_ネオファーゲンＣ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオフィリン() As String
            Get
                Return ResourceManager.GetString("_ネオフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオフィリン注() As String
            Get
                Return ResourceManager.GetString("_ネオフィリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオベナコン() As String
            Get
                Return ResourceManager.GetString("_ネオベナコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオベノール点眼() As String
            Get
                Return ResourceManager.GetString("_ネオベノール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオマレルミン() As String
            Get
                Return ResourceManager.GetString("_ネオマレルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオマレルミンＴＲ() As String
            Get
                Return ResourceManager.GetString("_ネオマレルミンＴＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオメドロールＥＥ軟膏() As String
            Get
                Return ResourceManager.GetString("_ネオメドロールＥＥ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオメルク() As String
            Get
                Return ResourceManager.GetString("_ネオメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオユモール配合() As String
            Get
                Return ResourceManager.GetString("_ネオユモール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオヨジン() As String
            Get
                Return ResourceManager.GetString("_ネオヨジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオヨジンシュガーパスタ() As String
            Get
                Return ResourceManager.GetString("_ネオヨジンシュガーパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオレスタール注() As String
            Get
                Return ResourceManager.GetString("_ネオレスタール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネオレスタミンコーワ() As String
            Get
                Return ResourceManager.GetString("_ネオレスタミンコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネキシウム() As String
            Get
                Return ResourceManager.GetString("_ネキシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネキシウム懸濁用分包() As String
            Get
                Return ResourceManager.GetString("_ネキシウム懸濁用分包", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネキソブリッド外用ゲル() As String
            Get
                Return ResourceManager.GetString("_ネキソブリッド外用ゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネクサバール三角() As String
            Get
                Return ResourceManager.GetString("_ネクサバール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネクスビアザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ネクスビアザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネグミン() As String
            Get
                Return ResourceManager.GetString("_ネグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネグミンガーグル() As String
            Get
                Return ResourceManager.GetString("_ネグミンガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネグミンシュガー() As String
            Get
                Return ResourceManager.GetString("_ネグミンシュガー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネシーナ() As String
            Get
                Return ResourceManager.GetString("_ネシーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネシツムマブ三角() As String
            Get
                Return ResourceManager.GetString("_ネシツムマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネスゲン() As String
            Get
                Return ResourceManager.GetString("_ネスゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネストローム() As String
            Get
                Return ResourceManager.GetString("_ネストローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネスプ注() As String
            Get
                Return ResourceManager.GetString("_ネスプ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネダプラチン三角() As String
            Get
                Return ResourceManager.GetString("_ネダプラチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネチコナゾール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ネチコナゾール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネドリール() As String
            Get
                Return ResourceManager.GetString("_ネドリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネバナック懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("_ネバナック懸濁性点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネパフェナク() As String
            Get
                Return ResourceManager.GetString("_ネパフェナク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネビラピン() As String
            Get
                Return ResourceManager.GetString("_ネビラピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネブスン() As String
            Get
                Return ResourceManager.GetString("_ネブスン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネプテン() As String
            Get
                Return ResourceManager.GetString("_ネプテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネモナプリド() As String
            Get
                Return ResourceManager.GetString("_ネモナプリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネモリズマブ() As String
            Get
                Return ResourceManager.GetString("_ネモリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネララビン三角() As String
            Get
                Return ResourceManager.GetString("_ネララビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリオジン() As String
            Get
                Return ResourceManager.GetString("_ネリオジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリコルト() As String
            Get
                Return ResourceManager.GetString("_ネリコルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリザ坐剤() As String
            Get
                Return ResourceManager.GetString("_ネリザ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリザ軟膏() As String
            Get
                Return ResourceManager.GetString("_ネリザ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリゾナクリーム() As String
            Get
                Return ResourceManager.GetString("_ネリゾナクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリゾナソリューション() As String
            Get
                Return ResourceManager.GetString("_ネリゾナソリューション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリゾナユニバーサルクリーム() As String
            Get
                Return ResourceManager.GetString("_ネリゾナユニバーサルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリゾナ軟膏() As String
            Get
                Return ResourceManager.GetString("_ネリゾナ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリダロン() As String
            Get
                Return ResourceManager.GetString("_ネリダロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ネリプロクト坐剤() As String
            Get
                Return ResourceManager.GetString("_ネリプロクト坐剤", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
