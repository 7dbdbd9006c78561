Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  <My.Resources._プログルメタシンマレイン酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プログルメタシンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_プログルメタシンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロクレイン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロクレイン() As String
            Get
                Return ResourceManager.GetString("_プロクレイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロクロルペラジン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロクロルペラジン() As String
            Get
                Return ResourceManager.GetString("_プロクロルペラジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロクロルペラジンマレイン酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロクロルペラジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_プロクロルペラジンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲステロン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲステロン() As String
            Get
                Return ResourceManager.GetString("_プロゲステロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲステロン筋注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲステロン筋注() As String
            Get
                Return ResourceManager.GetString("_プロゲステロン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲストン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲストン() As String
            Get
                Return ResourceManager.GetString("_プロゲストン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲストン２００三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲストン２００三角() As String
            Get
                Return ResourceManager.GetString("_プロゲストン２００三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲストンデポー筋注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲストンデポー筋注() As String
            Get
                Return ResourceManager.GetString("_プロゲストンデポー筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲデポー筋注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲデポー筋注() As String
            Get
                Return ResourceManager.GetString("_プロゲデポー筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゲホルモン筋注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゲホルモン筋注() As String
            Get
                Return ResourceManager.GetString("_プロゲホルモン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロゴーギュ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロゴーギュ() As String
            Get
                Return ResourceManager.GetString("_プロゴーギュ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロコサイド> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロコサイド() As String
            Get
                Return ResourceManager.GetString("_プロコサイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロサイリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロサイリン() As String
            Get
                Return ResourceManager.GetString("_プロサイリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロジフ静注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロジフ静注() As String
            Get
                Return ResourceManager.GetString("_プロジフ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロジン外用液> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロジン外用液() As String
            Get
                Return ResourceManager.GetString("_フロジン外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスエード> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスエード() As String
            Get
                Return ResourceManager.GetString("_プロスエード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロスターＭ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロスターＭ() As String
            Get
                Return ResourceManager.GetString("_ブロスターＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタール() As String
            Get
                Return ResourceManager.GetString("_プロスタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタールＬ三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタールＬ三角() As String
            Get
                Return ResourceManager.GetString("_プロスタールＬ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタール三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタール三角() As String
            Get
                Return ResourceManager.GetString("_プロスタール三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタグランジンＥ２> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタグランジンＥ２() As String
            Get
                Return ResourceManager.GetString("_プロスタグランジンＥ２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタット> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタット() As String
            Get
                Return ResourceManager.GetString("_プロスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタット三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタット三角() As String
            Get
                Return ResourceManager.GetString("_プロスタット三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタリン() As String
            Get
                Return ResourceManager.GetString("_プロスタリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタルモンＥ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタルモンＥ() As String
            Get
                Return ResourceManager.GetString("_プロスタルモンＥ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタルモンF注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタルモンF注() As String
            Get
                Return ResourceManager.GetString("_プロスタルモンF注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタンディン注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタンディン注() As String
            Get
                Return ResourceManager.GetString("_プロスタンディン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスタンディン軟膏> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスタンディン軟膏() As String
            Get
                Return ResourceManager.GetString("_プロスタンディン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスナー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスナー() As String
            Get
                Return ResourceManager.GetString("_プロスナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスペリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスペリン() As String
            Get
                Return ResourceManager.GetString("_プロスペリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロスマブ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロスマブ() As String
            Get
                Return ResourceManager.GetString("_ブロスマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロスルチアミン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロスルチアミン() As String
            Get
                Return ResourceManager.GetString("_プロスルチアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロセキソール三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロセキソール三角() As String
            Get
                Return ResourceManager.GetString("_プロセキソール三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロセミド> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロセミド() As String
            Get
                Return ResourceManager.GetString("_フロセミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロセミド注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロセミド注() As String
            Get
                Return ResourceManager.GetString("_フロセミド注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロゾーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロゾーム() As String
            Get
                Return ResourceManager.GetString("_ブロゾーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロターゲン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロターゲン() As String
            Get
                Return ResourceManager.GetString("_プロターゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロダーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロダーム() As String
            Get
                Return ResourceManager.GetString("_フロダーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロタノールL注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロタノールL注() As String
            Get
                Return ResourceManager.GetString("_プロタノールL注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロタノールＳ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロタノールＳ() As String
            Get
                Return ResourceManager.GetString("_プロタノールＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロタミン硫酸塩静注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロタミン硫酸塩静注() As String
            Get
                Return ResourceManager.GetString("_プロタミン硫酸塩静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロダルマブ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロダルマブ() As String
            Get
                Return ResourceManager.GetString("_ブロダルマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロチアデン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロチアデン() As String
            Get
                Return ResourceManager.GetString("_プロチアデン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロチカゾン点鼻> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロチカゾン点鼻() As String
            Get
                Return ResourceManager.GetString("_プロチカゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロチゾラム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロチゾラム() As String
            Get
                Return ResourceManager.GetString("_ブロチゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロチゾラン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロチゾラン() As String
            Get
                Return ResourceManager.GetString("_ブロチゾラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロチレリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロチレリン() As String
            Get
                Return ResourceManager.GetString("_プロチレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロチレリン酒石酸塩注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロチレリン酒石酸塩注() As String
            Get
                Return ResourceManager.GetString("_プロチレリン酒石酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロチン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロチン() As String
            Get
                Return ResourceManager.GetString("_ブロチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロックビー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロックビー() As String
            Get
                Return ResourceManager.GetString("_ブロックビー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロテアミン12注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロテアミン12注() As String
            Get
                Return ResourceManager.GetString("_プロテアミン12注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロテインC> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロテインC() As String
            Get
                Return ResourceManager.GetString("_プロテインC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロテカジン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロテカジン() As String
            Get
                Return ResourceManager.GetString("_プロテカジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロデック> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロデック() As String
            Get
                Return ResourceManager.GetString("_プロデック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロトゲン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロトゲン() As String
            Get
                Return ResourceManager.GetString("_プロトゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロドナー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロドナー() As String
            Get
                Return ResourceManager.GetString("_プロドナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロトピック軟膏> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロトピック軟膏() As String
            Get
                Return ResourceManager.GetString("_プロトピック軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロトポルト> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロトポルト() As String
            Get
                Return ResourceManager.GetString("_プロトポルト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロトポルフィリンナトリウム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロトポルフィリンナトリウム() As String
            Get
                Return ResourceManager.GetString("_プロトポルフィリンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロトポルフィリン二ナトリウム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロトポルフィリン二ナトリウム() As String
            Get
                Return ResourceManager.GetString("_プロトポルフィリン二ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロナーゼ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロナーゼ() As String
            Get
                Return ResourceManager.GetString("_プロナーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロナーゼMS> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロナーゼMS() As String
            Get
                Return ResourceManager.GetString("_プロナーゼMS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロナック点眼> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロナック点眼() As String
            Get
                Return ResourceManager.GetString("_ブロナック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロナンセリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロナンセリン() As String
            Get
                Return ResourceManager.GetString("_ブロナンセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロニカ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロニカ() As String
            Get
                Return ResourceManager.GetString("_ブロニカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロノン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロノン() As String
            Get
                Return ResourceManager.GetString("_プロノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロバール点眼> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロバール点眼() As String
            Get
                Return ResourceManager.GetString("_フロバール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロパゲルマニウム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロパゲルマニウム() As String
            Get
                Return ResourceManager.GetString("_プロパゲルマニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロパジール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロパジール() As String
            Get
                Return ResourceManager.GetString("_プロパジール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロバチン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロバチン() As String
            Get
                Return ResourceManager.GetString("_プロバチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロパデルム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロパデルム() As String
            Get
                Return ResourceManager.GetString("_プロパデルム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロパフェノン塩酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロパフェノン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロパフェノン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロバリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロバリン() As String
            Get
                Return ResourceManager.GetString("_ブロバリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロバンサイン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロバンサイン() As String
            Get
                Return ResourceManager.GetString("_プロバンサイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロパンテリン臭化物> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロパンテリン臭化物() As String
            Get
                Return ResourceManager.GetString("_プロパンテリン臭化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロビーン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロビーン() As String
            Get
                Return ResourceManager.GetString("_プロビーン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸アルクロメタゾン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸アルクロメタゾン() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸アルクロメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸クロベタゾール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸クロベタゾール() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸クロベタゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸ジョサマイシン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸ジョサマイシン() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸ジョサマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸デキサメタゾン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸デキサメタゾン() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸デキサメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸デプロドン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸デプロドン() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸デプロドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸フルチカゾン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸フルチカゾン() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸フルチカゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸フルチカゾンフマル酸ホルモテロール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸フルチカゾンフマル酸ホルモテロール() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸フルチカゾンフマル酸ホルモテロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸フルチカゾン点鼻> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸フルチカゾン点鼻() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸フルチカゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピオン酸ベクロメタゾン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピオン酸ベクロメタゾン() As String
            Get
                Return ResourceManager.GetString("_プロピオン酸ベクロメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピタン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピタン() As String
            Get
                Return ResourceManager.GetString("_プロピタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピトカイン塩酸塩フェリプレシン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピトカイン塩酸塩フェリプレシン() As String
            Get
                Return ResourceManager.GetString("_プロピトカイン塩酸塩フェリプレシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピベ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピベ() As String
            Get
                Return ResourceManager.GetString("_プロピベ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピベリン塩酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピベリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロピベリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロピルチオウラシル> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロピルチオウラシル() As String
            Get
                Return ResourceManager.GetString("_プロピルチオウラシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロフェナチン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロフェナチン() As String
            Get
                Return ResourceManager.GetString("_プロフェナチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロフェナミン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロフェナミン() As String
            Get
                Return ResourceManager.GetString("_プロフェナミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロフェナミン塩酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロフェナミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロフェナミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロブコール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロブコール() As String
            Get
                Return ResourceManager.GetString("_プロブコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロプラノロール塩酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロプラノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロプラノロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロプレス> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロプレス() As String
            Get
                Return ResourceManager.GetString("_ブロプレス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロプロピオン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロプロピオン() As String
            Get
                Return ResourceManager.GetString("_フロプロピオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロペシア> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロペシア() As String
            Get
                Return ResourceManager.GetString("_プロペシア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロペト> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロペト() As String
            Get
                Return ResourceManager.GetString("_プロペト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロベネシド> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロベネシド() As String
            Get
                Return ResourceManager.GetString("_プロベネシド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロヘパール配合> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロヘパール配合() As String
            Get
                Return ResourceManager.GetString("_プロヘパール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロベラ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロベラ() As String
            Get
                Return ResourceManager.GetString("_プロベラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロペリシアジン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロペリシアジン() As String
            Get
                Return ResourceManager.GetString("_プロペリシアジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロベン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロベン() As String
            Get
                Return ResourceManager.GetString("_フロベン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロポフォール静注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロポフォール静注() As String
            Get
                Return ResourceManager.GetString("_プロポフォール静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロマゼパム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロマゼパム() As String
            Get
                Return ResourceManager.GetString("_ブロマゼパム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロマック> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロマック() As String
            Get
                Return ResourceManager.GetString("_プロマック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロマノーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロマノーム() As String
            Get
                Return ResourceManager.GetString("_ブロマノーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロミド> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロミド() As String
            Get
                Return ResourceManager.GetString("_プロミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムコサール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムコサール() As String
            Get
                Return ResourceManager.GetString("_ブロムコサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムフェナクＮａ点眼> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムフェナクＮａ点眼() As String
            Get
                Return ResourceManager.GetString("_ブロムフェナクＮａ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムフェナクナトリウム水和物> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムフェナクナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ブロムフェナクナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムヘキシン塩酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムヘキシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ブロムヘキシン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムヘキシン塩酸塩注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムヘキシン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_ブロムヘキシン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムペリドール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムペリドール() As String
            Get
                Return ResourceManager.GetString("_ブロムペリドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロムワレリル尿素> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロムワレリル尿素() As String
            Get
                Return ResourceManager.GetString("_ブロムワレリル尿素", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロメタジンメチレンジサリチル酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロメタジンメチレンジサリチル酸塩() As String
            Get
                Return ResourceManager.GetString("_プロメタジンメチレンジサリチル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロメタジン塩酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロメタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロメタジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロメタゾン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロメタゾン() As String
            Get
                Return ResourceManager.GetString("_プロメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロメトン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロメトン() As String
            Get
                Return ResourceManager.GetString("_ブロメトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロメライン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロメライン() As String
            Get
                Return ResourceManager.GetString("_ブロメライン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロメライン軟膏> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロメライン軟膏() As String
            Get
                Return ResourceManager.GetString("_ブロメライン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロモキセフナトリウム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロモキセフナトリウム() As String
            Get
                Return ResourceManager.GetString("_フロモキセフナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロモクリプチン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロモクリプチン() As String
            Get
                Return ResourceManager.GetString("_ブロモクリプチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロモクリプチンメシル酸塩> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロモクリプチンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ブロモクリプチンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロモチンＳ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロモチンＳ() As String
            Get
                Return ResourceManager.GetString("_プロモチンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロモックス> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロモックス() As String
            Get
                Return ResourceManager.GetString("_フロモックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロモバレリル尿素> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロモバレリル尿素() As String
            Get
                Return ResourceManager.GetString("_ブロモバレリル尿素", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロラーズ点鼻> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロラーズ点鼻() As String
            Get
                Return ResourceManager.GetString("_フロラーズ点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロラノン点眼> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロラノン点眼() As String
            Get
                Return ResourceManager.GetString("_プロラノン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロリードＤクリーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロリードＤクリーム() As String
            Get
                Return ResourceManager.GetString("_フロリードＤクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロリードF注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロリードF注() As String
            Get
                Return ResourceManager.GetString("_フロリードF注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロリードゲル経口用> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロリードゲル経口用() As String
            Get
                Return ResourceManager.GetString("_フロリードゲル経口用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロリード膣坐剤> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロリード膣坐剤() As String
            Get
                Return ResourceManager.GetString("_フロリード膣坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロリネフ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロリネフ() As String
            Get
                Return ResourceManager.GetString("_フロリネフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ブロルシズマブ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロルシズマブ() As String
            Get
                Return ResourceManager.GetString("_ブロルシズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロルナー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロルナー() As String
            Get
                Return ResourceManager.GetString("_プロルナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._フロルベタピル> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロルベタピル() As String
            Get
                Return ResourceManager.GetString("_フロルベタピル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロルモン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロルモン() As String
            Get
                Return ResourceManager.GetString("_プロルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._プロレナール> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロレナール() As String
            Get
                Return ResourceManager.GetString("_プロレナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ヘイイサン平胃散> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヘイイサン平胃散() As String
            Get
                Return ResourceManager.GetString("_ヘイイサン平胃散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベイスロース> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベイスロース() As String
            Get
                Return ResourceManager.GetString("_ベイスロース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベイスン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベイスン() As String
            Get
                Return ResourceManager.GetString("_ベイスン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペイトン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペイトン() As String
            Get
                Return ResourceManager.GetString("_ペイトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベイフォータス筋注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベイフォータス筋注() As String
            Get
                Return ResourceManager.GetString("_ベイフォータス筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベーエム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベーエム() As String
            Get
                Return ResourceManager.GetString("_ベーエム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベージニオ三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベージニオ三角() As String
            Get
                Return ResourceManager.GetString("_ベージニオ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベオーバ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベオーバ() As String
            Get
                Return ResourceManager.GetString("_ベオーバ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベオビュ硝子体内注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベオビュ硝子体内注() As String
            Get
                Return ResourceManager.GetString("_ベオビュ硝子体内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペオン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペオン() As String
            Get
                Return ResourceManager.GetString("_ペオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベガ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベガ() As String
            Get
                Return ResourceManager.GetString("_ベガ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペガシス皮下注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペガシス皮下注() As String
            Get
                Return ResourceManager.GetString("_ペガシス皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベガモックス点眼> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベガモックス点眼() As String
            Get
                Return ResourceManager.GetString("_ベガモックス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベギータ坐剤> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベギータ坐剤() As String
            Get
                Return ResourceManager.GetString("_ベギータ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベギータ点眼> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベギータ点眼() As String
            Get
                Return ResourceManager.GetString("_ベギータ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ヘキサシアノ鉄Ⅱ酸鉄Ⅲ水和物> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヘキサシアノ鉄Ⅱ酸鉄Ⅲ水和物() As String
            Get
                Return ResourceManager.GetString("_ヘキサシアノ鉄Ⅱ酸鉄Ⅲ水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ヘキサトロン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヘキサトロン() As String
            Get
                Return ResourceManager.GetString("_ヘキサトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ヘキサミン静注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヘキサミン静注() As String
            Get
                Return ResourceManager.GetString("_ヘキサミン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベキサロテン三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベキサロテン三角() As String
            Get
                Return ResourceManager.GetString("_ベキサロテン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ヘキストラスチノン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヘキストラスチノン() As String
            Get
                Return ResourceManager.GetString("_ヘキストラスチノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペキロンクリーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペキロンクリーム() As String
            Get
                Return ResourceManager.GetString("_ペキロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベギンクリーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベギンクリーム() As String
            Get
                Return ResourceManager.GetString("_ベギンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベギン軟膏> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベギン軟膏() As String
            Get
                Return ResourceManager.GetString("_ベギン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグアスパルガーゼ三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグアスパルガーゼ三角() As String
            Get
                Return ResourceManager.GetString("_ペグアスパルガーゼ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグインターフェロンアルファ２ａ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグインターフェロンアルファ２ａ() As String
            Get
                Return ResourceManager.GetString("_ペグインターフェロンアルファ２ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグイントロン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグイントロン() As String
            Get
                Return ResourceManager.GetString("_ペグイントロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグセタコプラン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグセタコプラン() As String
            Get
                Return ResourceManager.GetString("_ペグセタコプラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペクタイト> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペクタイト() As String
            Get
                Return ResourceManager.GetString("_ペクタイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクタン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクタン() As String
            Get
                Return ResourceManager.GetString("_ベクタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクティビックス点滴静注三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクティビックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ベクティビックス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクトミラン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクトミラン() As String
            Get
                Return ResourceManager.GetString("_ベクトミラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグバリアーゼ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグバリアーゼ() As String
            Get
                Return ResourceManager.GetString("_ペグバリアーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグビソマント> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグビソマント() As String
            Get
                Return ResourceManager.GetString("_ペグビソマント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペグフィルグラスチム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペグフィルグラスチム() As String
            Get
                Return ResourceManager.GetString("_ペグフィルグラスチム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクラシンクリーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクラシンクリーム() As String
            Get
                Return ResourceManager.GetString("_ベクラシンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクラシン軟膏> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクラシン軟膏() As String
            Get
                Return ResourceManager.GetString("_ベクラシン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクラゾンインヘラー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクラゾンインヘラー() As String
            Get
                Return ResourceManager.GetString("_ベクラゾンインヘラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベグリラート> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベグリラート() As String
            Get
                Return ResourceManager.GetString("_ベグリラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクルリー点滴静注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクルリー点滴静注() As String
            Get
                Return ResourceManager.GetString("_ベクルリー点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクローゼ点鼻> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクローゼ点鼻() As String
            Get
                Return ResourceManager.GetString("_ベクローゼ点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクロメタゾンプロピオン酸エステル> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクロメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ベクロメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクロメタゾンプロピオン酸エステル点鼻> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクロメタゾンプロピオン酸エステル点鼻() As String
            Get
                Return ResourceManager.GetString("_ベクロメタゾンプロピオン酸エステル点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクロメタゾン点鼻> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクロメタゾン点鼻() As String
            Get
                Return ResourceManager.GetString("_ベクロメタゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベクロメタゾン鼻用パウダー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベクロメタゾン鼻用パウダー() As String
            Get
                Return ResourceManager.GetString("_ベクロメタゾン鼻用パウダー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベゲタミンＡ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベゲタミンＡ() As String
            Get
                Return ResourceManager.GetString("_ベゲタミンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベゲタミンＢ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベゲタミンＢ() As String
            Get
                Return ResourceManager.GetString("_ベゲタミンＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベサコリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベサコリン() As String
            Get
                Return ResourceManager.GetString("_ベサコリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザスターＳＲ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザスターＳＲ() As String
            Get
                Return ResourceManager.GetString("_ベザスターＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザテートＳＲ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザテートＳＲ() As String
            Get
                Return ResourceManager.GetString("_ベザテートＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザトールＳＲ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザトールＳＲ() As String
            Get
                Return ResourceManager.GetString("_ベザトールＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベサノイド三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベサノイド三角() As String
            Get
                Return ResourceManager.GetString("_ベサノイド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザフィブラート> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザフィブラート() As String
            Get
                Return ResourceManager.GetString("_ベザフィブラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザフィブレートＳＲ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザフィブレートＳＲ() As String
            Get
                Return ResourceManager.GetString("_ベザフィブレートＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザリップ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザリップ() As String
            Get
                Return ResourceManager.GetString("_ベザリップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベザレックスＳＲ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベザレックスＳＲ() As String
            Get
                Return ResourceManager.GetString("_ベザレックスＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシカムクリーム> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシカムクリーム() As String
            Get
                Return ResourceManager.GetString("_ベシカムクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシカム軟膏> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシカム軟膏() As String
            Get
                Return ResourceManager.GetString("_ベシカム軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシケア> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシケア() As String
            Get
                Return ResourceManager.GetString("_ベシケア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシル酸アムロジピン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシル酸アムロジピン() As String
            Get
                Return ResourceManager.GetString("_ベシル酸アムロジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシル酸アムロジピンテルミサルタン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシル酸アムロジピンテルミサルタン() As String
            Get
                Return ResourceManager.GetString("_ベシル酸アムロジピンテルミサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシル酸アムロジピンバルサルタン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシル酸アムロジピンバルサルタン() As String
            Get
                Return ResourceManager.GetString("_ベシル酸アムロジピンバルサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベシル酸ベポタスチン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベシル酸ベポタスチン() As String
            Get
                Return ResourceManager.GetString("_ベシル酸ベポタスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスタゾン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスタゾン() As String
            Get
                Return ResourceManager.GetString("_ベスタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスタチン三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスタチン三角() As String
            Get
                Return ResourceManager.GetString("_ベスタチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスタミオン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスタミオン() As String
            Get
                Return ResourceManager.GetString("_ベスタミオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスタリットＬ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスタリットＬ() As String
            Get
                Return ResourceManager.GetString("_ベスタリットＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ペステック> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ペステック() As String
            Get
                Return ResourceManager.GetString("_ペステック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストコール注> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストコール注() As String
            Get
                Return ResourceManager.GetString("_ベストコール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストフラン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストフラン() As String
            Get
                Return ResourceManager.GetString("_ベストフラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストルナー> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストルナー() As String
            Get
                Return ResourceManager.GetString("_ベストルナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストロニダーゼアルファ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストロニダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_ベストロニダーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストロン点眼用> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストロン点眼用() As String
            Get
                Return ResourceManager.GetString("_ベストロン点眼用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストロン耳鼻科用> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストロン耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_ベストロン耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベストン糖衣> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベストン糖衣() As String
            Get
                Return ResourceManager.GetString("_ベストン糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスノリン> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスノリン() As String
            Get
                Return ResourceManager.GetString("_ベスノリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスノリンＦ> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスノリンＦ() As String
            Get
                Return ResourceManager.GetString("_ベスノリンＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスポンサ点滴静注三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスポンサ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ベスポンサ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  <My.Resources._ベスレミ皮下注三角> に類似した、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ベスレミ皮下注三角() As String
            Get
                Return ResourceManager.GetString("_ベスレミ皮下注三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
