Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  ネリプロクト軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネリプロクト軟膏() As String
            Get
                Return ResourceManager.GetString("_ネリプロクト軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルオス に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルオス() As String
            Get
                Return ResourceManager.GetString("_ネルオス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルガート に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルガート() As String
            Get
                Return ResourceManager.GetString("_ネルガート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルビス に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルビス() As String
            Get
                Return ResourceManager.GetString("_ネルビス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルフィナビルメシル酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルフィナビルメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ネルフィナビルメシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルフィン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルフィン() As String
            Get
                Return ResourceManager.GetString("_ネルフィン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルフィン三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルフィン三角() As String
            Get
                Return ResourceManager.GetString("_ネルフィン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルボン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルボン() As String
            Get
                Return ResourceManager.GetString("_ネルボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ネルロレン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ネルロレン() As String
            Get
                Return ResourceManager.GetString("_ネルロレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノアルテン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノアルテン() As String
            Get
                Return ResourceManager.GetString("_ノアルテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイアート静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイアート静注() As String
            Get
                Return ResourceManager.GetString("_ノイアート静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイエル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイエル() As String
            Get
                Return ResourceManager.GetString("_ノイエル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイオミール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイオミール() As String
            Get
                Return ResourceManager.GetString("_ノイオミール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイキノン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイキノン() As String
            Get
                Return ResourceManager.GetString("_ノイキノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイクロニック に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイクロニック() As String
            Get
                Return ResourceManager.GetString("_ノイクロニック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイターゼ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイターゼ() As String
            Get
                Return ResourceManager.GetString("_ノイターゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイダブル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイダブル() As String
            Get
                Return ResourceManager.GetString("_ノイダブル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイチーム に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイチーム() As String
            Get
                Return ResourceManager.GetString("_ノイチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイトロジン注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイトロジン注() As String
            Get
                Return ResourceManager.GetString("_ノイトロジン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイビタ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイビタ() As String
            Get
                Return ResourceManager.GetString("_ノイビタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイファン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイファン() As String
            Get
                Return ResourceManager.GetString("_ノイファン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイボルミチン点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイボルミチン点眼() As String
            Get
                Return ResourceManager.GetString("_ノイボルミチン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイメチコール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイメチコール() As String
            Get
                Return ResourceManager.GetString("_ノイメチコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイリトール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイリトール() As String
            Get
                Return ResourceManager.GetString("_ノイリトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイリラーク に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイリラーク() As String
            Get
                Return ResourceManager.GetString("_ノイリラーク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイロトロピン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイロトロピン() As String
            Get
                Return ResourceManager.GetString("_ノイロトロピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイロトロピン注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイロトロピン注() As String
            Get
                Return ResourceManager.GetString("_ノイロトロピン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイロビタン配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノイロビタン配合() As String
            Get
                Return ResourceManager.GetString("_ノイロビタン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノウリアスト に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノウリアスト() As String
            Get
                Return ResourceManager.GetString("_ノウリアスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーゼア に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノーゼア() As String
            Get
                Return ResourceManager.GetString("_ノーゼア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノードマントローチ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノードマントローチ() As String
            Get
                Return ResourceManager.GetString("_ノードマントローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノービア に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノービア() As String
            Get
                Return ResourceManager.GetString("_ノービア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーベルバール静注用 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノーベルバール静注用() As String
            Get
                Return ResourceManager.GetString("_ノーベルバール静注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーマルン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノーマルン() As String
            Get
                Return ResourceManager.GetString("_ノーマルン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーモサング点滴静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノーモサング点滴静注() As String
            Get
                Return ResourceManager.GetString("_ノーモサング点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーラガード に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノーラガード() As String
            Get
                Return ResourceManager.GetString("_ノーラガード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノキサシン点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_ノキサシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノギテカン塩酸塩三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノギテカン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ノギテカン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノギロン軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノギロン軟膏() As String
            Get
                Return ResourceManager.GetString("_ノギロン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノクサフィル() As String
            Get
                Return ResourceManager.GetString("_ノクサフィル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノクサフィル三角() As String
            Get
                Return ResourceManager.GetString("_ノクサフィル三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル点滴静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノクサフィル点滴静注() As String
            Get
                Return ResourceManager.GetString("_ノクサフィル点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル点滴静注三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノクサフィル点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ノクサフィル点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクスタール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノクスタール() As String
            Get
                Return ResourceManager.GetString("_ノクスタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノスカピン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノスカピン() As String
            Get
                Return ResourceManager.GetString("_ノスカピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノスラン点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノスラン点眼() As String
            Get
                Return ResourceManager.GetString("_ノスラン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノスラン点鼻 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノスラン点鼻() As String
            Get
                Return ResourceManager.GetString("_ノスラン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノズレン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノズレン() As String
            Get
                Return ResourceManager.GetString("_ノズレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノックビン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノックビン() As String
            Get
                Return ResourceManager.GetString("_ノックビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノトラー に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノトラー() As String
            Get
                Return ResourceManager.GetString("_ノトラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノナコグアルファ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノナコグアルファ() As String
            Get
                Return ResourceManager.GetString("_ノナコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバクトM静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノバクトM静注() As String
            Get
                Return ResourceManager.GetString("_ノバクトM静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバスタンHI注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノバスタンHI注() As String
            Get
                Return ResourceManager.GetString("_ノバスタンHI注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバミン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノバミン() As String
            Get
                Return ResourceManager.GetString("_ノバミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバミン筋注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノバミン筋注() As String
            Get
                Return ResourceManager.GetString("_ノバミン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバントロン注三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノバントロン注三角() As String
            Get
                Return ResourceManager.GetString("_ノバントロン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノピコール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノピコール() As String
            Get
                Return ResourceManager.GetString("_ノピコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフキサン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノフキサン() As String
            Get
                Return ResourceManager.GetString("_ノフキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノブフェン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノブフェン() As String
            Get
                Return ResourceManager.GetString("_ノブフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフロキサン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノフロキサン() As String
            Get
                Return ResourceManager.GetString("_ノフロキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフロキサン点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノフロキサン点眼() As String
            Get
                Return ResourceManager.GetString("_ノフロキサン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフロ点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノフロ点眼() As String
            Get
                Return ResourceManager.GetString("_ノフロ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノベルジン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノベルジン() As String
            Get
                Return ResourceManager.GetString("_ノベルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボエイト静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノボエイト静注() As String
            Get
                Return ResourceManager.GetString("_ノボエイト静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボサーティーン静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノボサーティーン静注() As String
            Get
                Return ResourceManager.GetString("_ノボサーティーン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボセブンHI静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノボセブンHI静注() As String
            Get
                Return ResourceManager.GetString("_ノボセブンHI静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボラピッド注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノボラピッド注() As String
            Get
                Return ResourceManager.GetString("_ノボラピッド注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボリン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノボリン() As String
            Get
                Return ResourceManager.GetString("_ノボリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノリトレン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノリトレン() As String
            Get
                Return ResourceManager.GetString("_ノリトレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノリニールＴ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノリニールＴ() As String
            Get
                Return ResourceManager.GetString("_ノリニールＴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルアドレナリン注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルアドレナリン注() As String
            Get
                Return ResourceManager.GetString("_ノルアドレナリン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルエチステロン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルエチステロン() As String
            Get
                Return ResourceManager.GetString("_ノルエチステロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルエチステロンメストラノール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルエチステロンメストラノール() As String
            Get
                Return ResourceManager.GetString("_ノルエチステロンメストラノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルキシフェン三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルキシフェン三角() As String
            Get
                Return ResourceManager.GetString("_ノルキシフェン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルコットクリーム に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルコットクリーム() As String
            Get
                Return ResourceManager.GetString("_ノルコットクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルスパンテープ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルスパンテープ() As String
            Get
                Return ResourceManager.GetString("_ノルスパンテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルディトロピン注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルディトロピン注() As String
            Get
                Return ResourceManager.GetString("_ノルディトロピン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルトリプチリン塩酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルトリプチリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ノルトリプチリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルバスク に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルバスク() As String
            Get
                Return ResourceManager.GetString("_ノルバスク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルバデックス三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルバデックス三角() As String
            Get
                Return ResourceManager.GetString("_ノルバデックス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルフロキサシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルフロキサシン() As String
            Get
                Return ResourceManager.GetString("_ノルフロキサシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルフロキサシン点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_ノルフロキサシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルペース に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルペース() As String
            Get
                Return ResourceManager.GetString("_ノルペース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルモナール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルモナール() As String
            Get
                Return ResourceManager.GetString("_ノルモナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルレボ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノルレボ() As String
            Get
                Return ResourceManager.GetString("_ノルレボ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノンソル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノンソル() As String
            Get
                Return ResourceManager.GetString("_ノンソル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノンタス に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノンタス() As String
            Get
                Return ResourceManager.GetString("_ノンタス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノンネルブ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ノンネルブ() As String
            Get
                Return ResourceManager.GetString("_ノンネルブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーキストン配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーキストン配合() As String
            Get
                Return ResourceManager.GetString("_パーキストン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーキネス に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーキネス() As String
            Get
                Return ResourceManager.GetString("_パーキネス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーキン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーキン() As String
            Get
                Return ResourceManager.GetString("_パーキン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーサビブ静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーサビブ静注() As String
            Get
                Return ResourceManager.GetString("_パーサビブ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パージェタ点滴静注三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パージェタ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_パージェタ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーセプチン注三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハーセプチン注三角() As String
            Get
                Return ResourceManager.GetString("_ハーセプチン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーセリン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーセリン() As String
            Get
                Return ResourceManager.GetString("_パーセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーネシップ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハーネシップ() As String
            Get
                Return ResourceManager.GetString("_ハーネシップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーフジゴキシンＫＹ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハーフジゴキシンＫＹ() As String
            Get
                Return ResourceManager.GetString("_ハーフジゴキシンＫＹ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーボニー配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハーボニー配合() As String
            Get
                Return ResourceManager.GetString("_ハーボニー配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーユロン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハーユロン() As String
            Get
                Return ResourceManager.GetString("_ハーユロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パールキット に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パールキット() As String
            Get
                Return ResourceManager.GetString("_パールキット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーロデル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーロデル() As String
            Get
                Return ResourceManager.GetString("_パーロデル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーロミン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パーロミン() As String
            Get
                Return ResourceManager.GetString("_パーロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイアグラ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイアグラ() As String
            Get
                Return ResourceManager.GetString("_バイアグラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイアスピリン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイアスピリン() As String
            Get
                Return ResourceManager.GetString("_バイアスピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイアミン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイアミン() As String
            Get
                Return ResourceManager.GetString("_ハイアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイアラージン外用液 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイアラージン外用液() As String
            Get
                Return ResourceManager.GetString("_ハイアラージン外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイアラージン軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイアラージン軟膏() As String
            Get
                Return ResourceManager.GetString("_ハイアラージン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイイータン三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイイータン三角() As String
            Get
                Return ResourceManager.GetString("_ハイイータン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイエッタ皮下注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイエッタ皮下注() As String
            Get
                Return ResourceManager.GetString("_バイエッタ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイオゲン静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイオゲン静注() As String
            Get
                Return ResourceManager.GetString("_バイオゲン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイカムチン注三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイカムチン注三角() As String
            Get
                Return ResourceManager.GetString("_ハイカムチン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイカリック輸液 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイカリック輸液() As String
            Get
                Return ResourceManager.GetString("_ハイカリック輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイカロン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイカロン() As String
            Get
                Return ResourceManager.GetString("_バイカロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイクロット配合静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイクロット配合静注() As String
            Get
                Return ResourceManager.GetString("_バイクロット配合静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイコバール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイコバール() As String
            Get
                Return ResourceManager.GetString("_ハイコバール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイシー に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイシー() As String
            Get
                Return ResourceManager.GetString("_ハイシー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイシジン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイシジン() As String
            Get
                Return ResourceManager.GetString("_ハイシジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイシップ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイシップ() As String
            Get
                Return ResourceManager.GetString("_ハイシップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイシリンＧ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイシリンＧ() As String
            Get
                Return ResourceManager.GetString("_バイシリンＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイセチンＰ軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイセチンＰ軟膏() As String
            Get
                Return ResourceManager.GetString("_ハイセチンＰ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイセチン膣錠 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイセチン膣錠() As String
            Get
                Return ResourceManager.GetString("_ハイセチン膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイゼット に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイゼット() As String
            Get
                Return ResourceManager.GetString("_ハイゼット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイセレニン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイセレニン() As String
            Get
                Return ResourceManager.GetString("_ハイセレニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイゼントラ皮下注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイゼントラ皮下注() As String
            Get
                Return ResourceManager.GetString("_ハイゼントラ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイダキシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイダキシン() As String
            Get
                Return ResourceManager.GetString("_バイダキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイチオール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイチオール() As String
            Get
                Return ResourceManager.GetString("_ハイチオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイデシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイデシン() As String
            Get
                Return ResourceManager.GetString("_ハイデシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイデルマートクリーム に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイデルマートクリーム() As String
            Get
                Return ResourceManager.GetString("_ハイデルマートクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイトコバミンＭ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイトコバミンＭ() As String
            Get
                Return ResourceManager.GetString("_ハイトコバミンＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイトラシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイトラシン() As String
            Get
                Return ResourceManager.GetString("_ハイトラシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイドレア三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイドレア三角() As String
            Get
                Return ResourceManager.GetString("_ハイドレア三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイナス に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイナス() As String
            Get
                Return ResourceManager.GetString("_バイナス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パイナップル茎搾汁精製物 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パイナップル茎搾汁精製物() As String
            Get
                Return ResourceManager.GetString("_パイナップル茎搾汁精製物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイニュース に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイニュース() As String
            Get
                Return ResourceManager.GetString("_ハイニュース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイニロード に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイニロード() As String
            Get
                Return ResourceManager.GetString("_バイニロード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイノウサンキュウトウ排膿散及湯 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイノウサンキュウトウ排膿散及湯() As String
            Get
                Return ResourceManager.GetString("_ハイノウサンキュウトウ排膿散及湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイパジールコーワ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイパジールコーワ() As String
            Get
                Return ResourceManager.GetString("_ハイパジールコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイパジールコーワ点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイパジールコーワ点眼() As String
            Get
                Return ResourceManager.GetString("_ハイパジールコーワ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイフィル透析剤 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイフィル透析剤() As String
            Get
                Return ResourceManager.GetString("_バイフィル透析剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイフスタン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイフスタン() As String
            Get
                Return ResourceManager.GetString("_ハイフスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイフル配合顆粒 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイフル配合顆粒() As String
            Get
                Return ResourceManager.GetString("_ハイフル配合顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイプレアミン注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイプレアミン注() As String
            Get
                Return ResourceManager.GetString("_ハイプレアミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パイペラック に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パイペラック() As String
            Get
                Return ResourceManager.GetString("_パイペラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイペン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイペン() As String
            Get
                Return ResourceManager.GetString("_ハイペン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイポピロン外用 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイポピロン外用() As String
            Get
                Return ResourceManager.GetString("_ハイポピロン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイボン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイボン() As String
            Get
                Return ResourceManager.GetString("_ハイボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイミカード に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイミカード() As String
            Get
                Return ResourceManager.GetString("_バイミカード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイミジン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイミジン() As String
            Get
                Return ResourceManager.GetString("_ハイミジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイモ貝母 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイモ貝母() As String
            Get
                Return ResourceManager.GetString("_バイモ貝母", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイヤスタ三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイヤスタ三角() As String
            Get
                Return ResourceManager.GetString("_ハイヤスタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイラップ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイラップ() As String
            Get
                Return ResourceManager.GetString("_バイラップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイラブ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイラブ() As String
            Get
                Return ResourceManager.GetString("_バイラブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイリース懸濁内服用 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハイリース懸濁内服用() As String
            Get
                Return ResourceManager.GetString("_ハイリース懸濁内服用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイロテンシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バイロテンシン() As String
            Get
                Return ResourceManager.GetString("_バイロテンシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バウロ含嗽用 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バウロ含嗽用() As String
            Get
                Return ResourceManager.GetString("_バウロ含嗽用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パオスクレー内痔核内注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パオスクレー内痔核内注() As String
            Get
                Return ResourceManager.GetString("_パオスクレー内痔核内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハオプラ点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハオプラ点眼() As String
            Get
                Return ResourceManager.GetString("_ハオプラ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バカンピシリン塩酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バカンピシリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_バカンピシリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パキシル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パキシル() As String
            Get
                Return ResourceManager.GetString("_パキシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バキソ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バキソ() As String
            Get
                Return ResourceManager.GetString("_バキソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パキソナール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パキソナール() As String
            Get
                Return ResourceManager.GetString("_パキソナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バキソ坐剤 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バキソ坐剤() As String
            Get
                Return ResourceManager.GetString("_バキソ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バキソ軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バキソ軟膏() As String
            Get
                Return ResourceManager.GetString("_バキソ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パキロビッド に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パキロビッド() As String
            Get
                Return ResourceManager.GetString("_パキロビッド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクガ麦芽 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクガ麦芽() As String
            Get
                Return ResourceManager.GetString("_バクガ麦芽", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクシダール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクシダール() As String
            Get
                Return ResourceManager.GetString("_バクシダール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクシダール点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクシダール点眼() As String
            Get
                Return ResourceManager.GetString("_バクシダール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクスミー点鼻 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクスミー点鼻() As String
            Get
                Return ResourceManager.GetString("_バクスミー点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハクセリン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハクセリン() As String
            Get
                Return ResourceManager.GetString("_ハクセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクタ配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクタ配合() As String
            Get
                Return ResourceManager.GetString("_バクタ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクトラミン注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクトラミン注() As String
            Get
                Return ResourceManager.GetString("_バクトラミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクトラミン配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクトラミン配合() As String
            Get
                Return ResourceManager.GetString("_バクトラミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクトロバン鼻腔用軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクトロバン鼻腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_バクトロバン鼻腔用軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクニュバンス水性懸濁注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクニュバンス水性懸濁注() As String
            Get
                Return ResourceManager.GetString("_バクニュバンス水性懸濁注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクファミル点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクファミル点眼() As String
            Get
                Return ResourceManager.GetString("_バクファミル点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクフォーゼ静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクフォーゼ静注() As String
            Get
                Return ResourceManager.GetString("_バクフォーゼ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクモンドウトウ麦門冬湯 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクモンドウトウ麦門冬湯() As String
            Get
                Return ResourceManager.GetString("_バクモンドウトウ麦門冬湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクモンドウ麦門冬 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクモンドウ麦門冬() As String
            Get
                Return ResourceManager.GetString("_バクモンドウ麦門冬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パクリタキセル注三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パクリタキセル注三角() As String
            Get
                Return ResourceManager.GetString("_パクリタキセル注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクロフェン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バクロフェン() As String
            Get
                Return ResourceManager.GetString("_バクロフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハケロン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハケロン() As String
            Get
                Return ResourceManager.GetString("_ハケロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パシーフ三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パシーフ三角() As String
            Get
                Return ResourceManager.GetString("_パシーフ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バシトラシンフラジオマイシン硫酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バシトラシンフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_バシトラシンフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バシトラシン硫酸フラジオマイシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バシトラシン硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("_バシトラシン硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バシリキシマブ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バシリキシマブ() As String
            Get
                Return ResourceManager.GetString("_バシリキシマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パシル点滴静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パシル点滴静注() As String
            Get
                Return ResourceManager.GetString("_パシル点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パシレオチドパモ酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パシレオチドパモ酸塩() As String
            Get
                Return ResourceManager.GetString("_パシレオチドパモ酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスクロジル に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バスクロジル() As String
            Get
                Return ResourceManager.GetString("_バスクロジル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パズクロス点滴静注 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パズクロス点滴静注() As String
            Get
                Return ResourceManager.GetString("_パズクロス点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスターゼＳＡ配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パスターゼＳＡ配合() As String
            Get
                Return ResourceManager.GetString("_パスターゼＳＡ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスタレルＦ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バスタレルＦ() As String
            Get
                Return ResourceManager.GetString("_バスタレルＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロンクリーム に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パスタロンクリーム() As String
            Get
                Return ResourceManager.GetString("_パスタロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロンソフト軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パスタロンソフト軟膏() As String
            Get
                Return ResourceManager.GetString("_パスタロンソフト軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロンローション に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パスタロンローション() As String
            Get
                Return ResourceManager.GetString("_パスタロンローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロン軟膏 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パスタロン軟膏() As String
            Get
                Return ResourceManager.GetString("_パスタロン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスティーン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バスティーン() As String
            Get
                Return ResourceManager.GetString("_バスティーン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パステルハップ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パステルハップ() As String
            Get
                Return ResourceManager.GetString("_パステルハップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パステル温感 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パステル温感() As String
            Get
                Return ResourceManager.GetString("_パステル温感", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスドリンＦ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バスドリンＦ() As String
            Get
                Return ResourceManager.GetString("_バスドリンＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パズフロキサシンメシル酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パズフロキサシンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_パズフロキサシンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハスレン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハスレン() As String
            Get
                Return ResourceManager.GetString("_ハスレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パゼアジン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パゼアジン() As String
            Get
                Return ResourceManager.GetString("_パゼアジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バゼドキシフェン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バゼドキシフェン() As String
            Get
                Return ResourceManager.GetString("_バゼドキシフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バゼドキシフェン酢酸塩 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バゼドキシフェン酢酸塩() As String
            Get
                Return ResourceManager.GetString("_バゼドキシフェン酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パセトシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パセトシン() As String
            Get
                Return ResourceManager.GetString("_パセトシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソゴリンＳ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バソゴリンＳ() As String
            Get
                Return ResourceManager.GetString("_バソゴリンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パゾパニブ塩酸塩三角 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パゾパニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_パゾパニブ塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソプレシン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バソプレシン() As String
            Get
                Return ResourceManager.GetString("_バソプレシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソメット に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バソメット() As String
            Get
                Return ResourceManager.GetString("_バソメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソラックス に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バソラックス() As String
            Get
                Return ResourceManager.GetString("_バソラックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソレーターテープ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バソレーターテープ() As String
            Get
                Return ResourceManager.GetString("_バソレーターテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バダデュスタット に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バダデュスタット() As String
            Get
                Return ResourceManager.GetString("_バダデュスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハタナジン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハタナジン() As String
            Get
                Return ResourceManager.GetString("_ハタナジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パタノール点眼 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パタノール点眼() As String
            Get
                Return ResourceManager.GetString("_パタノール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バチール に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バチール() As String
            Get
                Return ResourceManager.GetString("_バチール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パチシランナトリウム に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パチシランナトリウム() As String
            Get
                Return ResourceManager.GetString("_パチシランナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハチミジオウガン八味地黄丸 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハチミジオウガン八味地黄丸() As String
            Get
                Return ResourceManager.GetString("_ハチミジオウガン八味地黄丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パチュナ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パチュナ() As String
            Get
                Return ResourceManager.GetString("_パチュナ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パチロマーソルビテクスカルシウム に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パチロマーソルビテクスカルシウム() As String
            Get
                Return ResourceManager.GetString("_パチロマーソルビテクスカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハッカ薄荷 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハッカ薄荷() As String
            Get
                Return ResourceManager.GetString("_ハッカ薄荷", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バッサミン配合 に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バッサミン配合() As String
            Get
                Return ResourceManager.GetString("_バッサミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バッサミン配合Ａ８１ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バッサミン配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("_バッサミン配合Ａ８１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハップスターＩＤ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ハップスターＩＤ() As String
            Get
                Return ResourceManager.GetString("_ハップスターＩＤ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バップフォー に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バップフォー() As String
            Get
                Return ResourceManager.GetString("_バップフォー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バップベリン に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _バップベリン() As String
            Get
                Return ResourceManager.GetString("_バップベリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パッペンＫパップ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パッペンＫパップ() As String
            Get
                Return ResourceManager.GetString("_パッペンＫパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パテルテープ に類似した型付きリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _パテルテープ() As String
            Get
                Return ResourceManager.GetString("_パテルテープ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
