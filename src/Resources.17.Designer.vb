Namespace My.Resources

    Friend Partial Module Resources

        Friend ReadOnly Property _ゼルボラフ三角() As String
            Get
                Return ResourceManager.GetString("_ゼルボラフ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セルマキール() As String
            Get
                Return ResourceManager.GetString("_セルマキール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セルマニル() As String
            Get
                Return ResourceManager.GetString("_セルマニル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セルマレン() As String
            Get
                Return ResourceManager.GetString("_セルマレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セルメチニブ硫酸塩() As String
            Get
                Return ResourceManager.GetString("_セルメチニブ硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼルヤンツ() As String
            Get
                Return ResourceManager.GetString("_ゼルヤンツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セルリポナーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_セルリポナーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレイドＳ() As String
            Get
                Return ResourceManager.GetString("_セレイドＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレガスロン() As String
            Get
                Return ResourceManager.GetString("_セレガスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレカル() As String
            Get
                Return ResourceManager.GetString("_セレカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレキシパグ() As String
            Get
                Return ResourceManager.GetString("_セレキシパグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレキノン() As String
            Get
                Return ResourceManager.GetString("_セレキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレギリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_セレギリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレクトール() As String
            Get
                Return ResourceManager.GetString("_セレクトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレクナート() As String
            Get
                Return ResourceManager.GetString("_セレクナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレコキシブ() As String
            Get
                Return ResourceManager.GetString("_セレコキシブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレコックス() As String
            Get
                Return ResourceManager.GetString("_セレコックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレザイム静注() As String
            Get
                Return ResourceManager.GetString("_セレザイム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレジスト() As String
            Get
                Return ResourceManager.GetString("_セレジスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレスターナ配合() As String
            Get
                Return ResourceManager.GetString("_セレスターナ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレスタミン配合() As String
            Get
                Return ResourceManager.GetString("_セレスタミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレスナット() As String
            Get
                Return ResourceManager.GetString("_セレスナット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレナール() As String
            Get
                Return ResourceManager.GetString("_セレナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレナミン() As String
            Get
                Return ResourceManager.GetString("_セレナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレナメリン() As String
            Get
                Return ResourceManager.GetString("_セレナメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレニカＲ() As String
            Get
                Return ResourceManager.GetString("_セレニカＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレネース() As String
            Get
                Return ResourceManager.GetString("_セレネース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレネース注() As String
            Get
                Return ResourceManager.GetString("_セレネース注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレブ() As String
            Get
                Return ResourceManager.GetString("_セレブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレプトロール() As String
            Get
                Return ResourceManager.GetString("_セレプトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレベントディスカス() As String
            Get
                Return ResourceManager.GetString("_セレベントディスカス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレベントロタディスク() As String
            Get
                Return ResourceManager.GetString("_セレベントロタディスク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セレロイズ() As String
            Get
                Return ResourceManager.GetString("_セレロイズ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼローダ三角() As String
            Get
                Return ResourceManager.GetString("_ゼローダ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロクエル() As String
            Get
                Return ResourceManager.GetString("_セロクエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロクラール() As String
            Get
                Return ResourceManager.GetString("_セロクラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロケン() As String
            Get
                Return ResourceManager.GetString("_セロケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロケンL() As String
            Get
                Return ResourceManager.GetString("_セロケンL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロシオン() As String
            Get
                Return ResourceManager.GetString("_セロシオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロトーン三角() As String
            Get
                Return ResourceManager.GetString("_セロトーン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _セロフェン() As String
            Get
                Return ResourceManager.GetString("_セロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼンアスピリン() As String
            Get
                Return ResourceManager.GetString("_ゼンアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センキュウチャチョウサン川芎茶調散() As String
            Get
                Return ResourceManager.GetString("_センキュウチャチョウサン川芎茶調散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センキュウ川芎() As String
            Get
                Return ResourceManager.GetString("_センキュウ川芎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センコツ川骨() As String
            Get
                Return ResourceManager.GetString("_センコツ川骨", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼンコ前胡() As String
            Get
                Return ResourceManager.GetString("_ゼンコ前胡", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センセファリン() As String
            Get
                Return ResourceManager.GetString("_センセファリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センタイ蝉退() As String
            Get
                Return ResourceManager.GetString("_センタイ蝉退", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼンタコート() As String
            Get
                Return ResourceManager.GetString("_ゼンタコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センナ() As String
            Get
                Return ResourceManager.GetString("_センナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センナエキス() As String
            Get
                Return ResourceManager.GetString("_センナエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センナセンナ実センナジツ() As String
            Get
                Return ResourceManager.GetString("_センナセンナ実センナジツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センナリド() As String
            Get
                Return ResourceManager.GetString("_センナリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センナル() As String
            Get
                Return ResourceManager.GetString("_センナル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センナ末() As String
            Get
                Return ResourceManager.GetString("_センナ末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センノサイド() As String
            Get
                Return ResourceManager.GetString("_センノサイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センノシド() As String
            Get
                Return ResourceManager.GetString("_センノシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼンフォザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ゼンフォザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センブリ() As String
            Get
                Return ResourceManager.GetString("_センブリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _センブリ重曹散() As String
            Get
                Return ResourceManager.GetString("_センブリ重曹散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゼンブロンＬ() As String
            Get
                Return ResourceManager.GetString("_ゼンブロンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソアナース() As String
            Get
                Return ResourceManager.GetString("_ソアナース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソアレジン() As String
            Get
                Return ResourceManager.GetString("_ソアレジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソイステロール() As String
            Get
                Return ResourceManager.GetString("_ソイステロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソウジュツ蒼朮() As String
            Get
                Return ResourceManager.GetString("_ソウジュツ蒼朮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソウハクヒ桑白皮() As String
            Get
                Return ResourceManager.GetString("_ソウハクヒ桑白皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソーティクツ() As String
            Get
                Return ResourceManager.GetString("_ソーティクツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソーパー() As String
            Get
                Return ResourceManager.GetString("_ソーパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾーフィゴ静注三角() As String
            Get
                Return ResourceManager.GetString("_ゾーフィゴ静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾーミッグ() As String
            Get
                Return ResourceManager.GetString("_ゾーミッグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾーミッグＲＭ() As String
            Get
                Return ResourceManager.GetString("_ゾーミッグＲＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾキンヴィ() As String
            Get
                Return ResourceManager.GetString("_ゾキンヴィ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソグルーヤ皮下注() As String
            Get
                Return ResourceManager.GetString("_ソグルーヤ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソクワール() As String
            Get
                Return ResourceManager.GetString("_ソクワール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソケイカッケツトウ疎経活血湯() As String
            Get
                Return ResourceManager.GetString("_ソケイカッケツトウ疎経活血湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾコーバ() As String
            Get
                Return ResourceManager.GetString("_ゾコーバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾシン配合点滴静注() As String
            Get
                Return ResourceManager.GetString("_ゾシン配合点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾスパタ三角() As String
            Get
                Return ResourceManager.GetString("_ゾスパタ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソセゴン三角() As String
            Get
                Return ResourceManager.GetString("_ソセゴン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソセゴン注三角() As String
            Get
                Return ResourceManager.GetString("_ソセゴン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソタコール() As String
            Get
                Return ResourceManager.GetString("_ソタコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソタロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ソタロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾテピン() As String
            Get
                Return ResourceManager.GetString("_ゾテピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソトラシブ三角() As String
            Get
                Return ResourceManager.GetString("_ソトラシブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソトロビマブ() As String
            Get
                Return ResourceManager.GetString("_ソトロビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソニアス配合() As String
            Get
                Return ResourceManager.GetString("_ソニアス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾニサミド() As String
            Get
                Return ResourceManager.GetString("_ゾニサミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソバルディ() As String
            Get
                Return ResourceManager.GetString("_ソバルディ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾピクール() As String
            Get
                Return ResourceManager.GetString("_ゾピクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾビクロビル() As String
            Get
                Return ResourceManager.GetString("_ゾビクロビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾピクロン() As String
            Get
                Return ResourceManager.GetString("_ゾピクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソピタム() As String
            Get
                Return ResourceManager.GetString("_ソピタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾピバン() As String
            Get
                Return ResourceManager.GetString("_ゾピバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソピラート() As String
            Get
                Return ResourceManager.GetString("_ソピラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソビラール() As String
            Get
                Return ResourceManager.GetString("_ソビラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾビラックス() As String
            Get
                Return ResourceManager.GetString("_ゾビラックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾビラックスクリーム() As String
            Get
                Return ResourceManager.GetString("_ゾビラックスクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾビラックス点滴静注() As String
            Get
                Return ResourceManager.GetString("_ゾビラックス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾビラックス眼軟膏() As String
            Get
                Return ResourceManager.GetString("_ゾビラックス眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾビラックス軟膏() As String
            Get
                Return ResourceManager.GetString("_ゾビラックス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソファリン() As String
            Get
                Return ResourceManager.GetString("_ソファリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソファルコン() As String
            Get
                Return ResourceManager.GetString("_ソファルコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソフィア配合() As String
            Get
                Return ResourceManager.GetString("_ソフィア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソブゾキサン三角() As String
            Get
                Return ResourceManager.GetString("_ソブゾキサン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソフティア点眼() As String
            Get
                Return ResourceManager.GetString("_ソフティア点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソフピロニウム臭化物() As String
            Get
                Return ResourceManager.GetString("_ソフピロニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソフミン() As String
            Get
                Return ResourceManager.GetString("_ソフミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソフラチュール() As String
            Get
                Return ResourceManager.GetString("_ソフラチュール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソブラリン() As String
            Get
                Return ResourceManager.GetString("_ソブラリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾフランザイディス４三角() As String
            Get
                Return ResourceManager.GetString("_ゾフランザイディス４三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾフラン三角() As String
            Get
                Return ResourceManager.GetString("_ゾフラン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソブリアード() As String
            Get
                Return ResourceManager.GetString("_ソブリアード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾフルーザ() As String
            Get
                Return ResourceManager.GetString("_ゾフルーザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソプレロール() As String
            Get
                Return ResourceManager.GetString("_ソプレロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソボク蘇木() As String
            Get
                Return ResourceManager.GetString("_ソボク蘇木", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソホスブビル() As String
            Get
                Return ResourceManager.GetString("_ソホスブビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソホスブビルベルパタスビル() As String
            Get
                Return ResourceManager.GetString("_ソホスブビルベルパタスビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソマゾン注() As String
            Get
                Return ResourceManager.GetString("_ソマゾン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソマチュリン皮下注() As String
            Get
                Return ResourceManager.GetString("_ソマチュリン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソマトロピン注() As String
            Get
                Return ResourceManager.GetString("_ソマトロピン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソマトロン() As String
            Get
                Return ResourceManager.GetString("_ソマトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソマバート皮下注() As String
            Get
                Return ResourceManager.GetString("_ソマバート皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソマプシタン() As String
            Get
                Return ResourceManager.GetString("_ソマプシタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソムアトロゴン() As String
            Get
                Return ResourceManager.GetString("_ソムアトロゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾメタ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ゾメタ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソメリン() As String
            Get
                Return ResourceManager.GetString("_ソメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソヨウ蘇葉() As String
            Get
                Return ResourceManager.GetString("_ソヨウ蘇葉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソラシロール() As String
            Get
                Return ResourceManager.GetString("_ソラシロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾラデックス三角() As String
            Get
                Return ResourceManager.GetString("_ゾラデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソラナックス() As String
            Get
                Return ResourceManager.GetString("_ソラナックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソラネキノン() As String
            Get
                Return ResourceManager.GetString("_ソラネキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソラフェニブトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ソラフェニブトシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソランタール() As String
            Get
                Return ResourceManager.GetString("_ソランタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソリクア配合注() As String
            Get
                Return ResourceManager.GetString("_ソリクア配合注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソリフェナシンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("_ソリフェナシンコハク酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソリリス点滴静注() As String
            Get
                Return ResourceManager.GetString("_ソリリス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾリンザ三角() As String
            Get
                Return ResourceManager.GetString("_ゾリンザ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルイルビン() As String
            Get
                Return ResourceManager.GetString("_ソルイルビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルコーテフ注() As String
            Get
                Return ResourceManager.GetString("_ソルコーテフ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルコセリル膣坐薬() As String
            Get
                Return ResourceManager.GetString("_ソルコセリル膣坐薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルコセリル軟膏() As String
            Get
                Return ResourceManager.GetString("_ソルコセリル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルシリン() As String
            Get
                Return ResourceManager.GetString("_ソルシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルダクトン静注() As String
            Get
                Return ResourceManager.GetString("_ソルダクトン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルダナ() As String
            Get
                Return ResourceManager.GetString("_ソルダナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルドール() As String
            Get
                Return ResourceManager.GetString("_ソルドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾルトファイ配合注() As String
            Get
                Return ResourceManager.GetString("_ゾルトファイ配合注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルドロン() As String
            Get
                Return ResourceManager.GetString("_ソルドロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルニムクリーム() As String
            Get
                Return ResourceManager.GetString("_ソルニムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルニラート() As String
            Get
                Return ResourceManager.GetString("_ソルニラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾルピデム酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_ゾルピデム酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルファ() As String
            Get
                Return ResourceManager.GetString("_ソルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルファ点鼻() As String
            Get
                Return ResourceManager.GetString("_ソルファ点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルベガクリーム() As String
            Get
                Return ResourceManager.GetString("_ソルベガクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルベガ軟膏() As String
            Get
                Return ResourceManager.GetString("_ソルベガ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾルベツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("_ゾルベツキシマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾルミトリプタン() As String
            Get
                Return ResourceManager.GetString("_ゾルミトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルミラン顆粒状() As String
            Get
                Return ResourceManager.GetString("_ソルミラン顆粒状", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルムフリン() As String
            Get
                Return ResourceManager.GetString("_ソルムフリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソルメドロール静注() As String
            Get
                Return ResourceManager.GetString("_ソルメドロール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾレア皮下注() As String
            Get
                Return ResourceManager.GetString("_ゾレア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾレドロン酸水和物() As String
            Get
                Return ResourceManager.GetString("_ゾレドロン酸水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゾレドロン酸点滴静注() As String
            Get
                Return ResourceManager.GetString("_ゾレドロン酸点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソレトン() As String
            Get
                Return ResourceManager.GetString("_ソレトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソレルモン() As String
            Get
                Return ResourceManager.GetString("_ソレルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソレング() As String
            Get
                Return ResourceManager.GetString("_ソレング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソレントミン() As String
            Get
                Return ResourceManager.GetString("_ソレントミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソロゾリン() As String
            Get
                Return ResourceManager.GetString("_ソロゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソロファール() As String
            Get
                Return ResourceManager.GetString("_ソロファール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソロミー() As String
            Get
                Return ResourceManager.GetString("_ソロミー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソロムコ() As String
            Get
                Return ResourceManager.GetString("_ソロムコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ソロン() As String
            Get
                Return ResourceManager.GetString("_ソロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ターゼナ三角() As String
            Get
                Return ResourceManager.GetString("_ターゼナ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダーブロック() As String
            Get
                Return ResourceManager.GetString("_ダーブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアート() As String
            Get
                Return ResourceManager.GetString("_ダイアート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアグリコ() As String
            Get
                Return ResourceManager.GetString("_ダイアグリコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアコートクリーム() As String
            Get
                Return ResourceManager.GetString("_ダイアコートクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアコート軟膏() As String
            Get
                Return ResourceManager.GetString("_ダイアコート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアップ坐剤() As String
            Get
                Return ResourceManager.GetString("_ダイアップ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアニール腹膜透析液() As String
            Get
                Return ResourceManager.GetString("_ダイアニール腹膜透析液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアモックス() As String
            Get
                Return ResourceManager.GetString("_ダイアモックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアモックス注射用() As String
            Get
                Return ResourceManager.GetString("_ダイアモックス注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイアリード() As String
            Get
                Return ResourceManager.GetString("_ダイアリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイオウカンゾウトウ大黄甘草湯() As String
            Get
                Return ResourceManager.GetString("_ダイオウカンゾウトウ大黄甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイオウボタンピトウ大黄牡丹皮湯() As String
            Get
                Return ResourceManager.GetString("_ダイオウボタンピトウ大黄牡丹皮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイオウ大黄() As String
            Get
                Return ResourceManager.GetString("_ダイオウ大黄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイオゼット注() As String
            Get
                Return ResourceManager.GetString("_タイオゼット注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイオリール() As String
            Get
                Return ResourceManager.GetString("_ダイオリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイガシル点滴静注() As String
            Get
                Return ResourceManager.GetString("_タイガシル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイクロトライド() As String
            Get
                Return ResourceManager.GetString("_ダイクロトライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイケルブ三角() As String
            Get
                Return ResourceManager.GetString("_タイケルブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイケンチュウトウ大建中湯() As String
            Get
                Return ResourceManager.GetString("_ダイケンチュウトウ大建中湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイコバック水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("_タイコバック水性懸濁筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイサイコトウキョダイオウ大柴胡湯去大黄() As String
            Get
                Return ResourceManager.GetString("_ダイサイコトウキョダイオウ大柴胡湯去大黄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイサイコトウ大柴胡湯() As String
            Get
                Return ResourceManager.GetString("_ダイサイコトウ大柴胡湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイサブリ点滴静注() As String
            Get
                Return ResourceManager.GetString("_タイサブリ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイジョウキトウ大承気湯() As String
            Get
                Return ResourceManager.GetString("_ダイジョウキトウ大承気湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイシロール() As String
            Get
                Return ResourceManager.GetString("_タイシロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイスパス() As String
            Get
                Return ResourceManager.GetString("_ダイスパス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイズ油() As String
            Get
                Return ResourceManager.GetString("_ダイズ油", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイソウ大棗() As String
            Get
                Return ResourceManager.GetString("_タイソウ大棗", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイソキノール() As String
            Get
                Return ResourceManager.GetString("_タイソキノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイタリック() As String
            Get
                Return ResourceManager.GetString("_ダイタリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイチロナ筋注() As String
            Get
                Return ResourceManager.GetString("_ダイチロナ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイドロネル() As String
            Get
                Return ResourceManager.GetString("_ダイドロネル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイナゾール() As String
            Get
                Return ResourceManager.GetString("_ダイナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイピジウム() As String
            Get
                Return ResourceManager.GetString("_タイピジウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイピン() As String
            Get
                Return ResourceManager.GetString("_ダイピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイフィムブイアイ注() As String
            Get
                Return ResourceManager.GetString("_タイフィムブイアイ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイフェン配合() As String
            Get
                Return ResourceManager.GetString("_ダイフェン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイプロセル() As String
            Get
                Return ResourceManager.GetString("_ダイプロセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイプロトン() As String
            Get
                Return ResourceManager.GetString("_タイプロトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイペミン() As String
            Get
                Return ResourceManager.GetString("_タイペミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイボウフウトウ大防風湯() As String
            Get
                Return ResourceManager.GetString("_ダイボウフウトウ大防風湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイホルモンデポー注() As String
            Get
                Return ResourceManager.GetString("_ダイホルモンデポー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイメジンスリービー配合() As String
            Get
                Return ResourceManager.GetString("_ダイメジンスリービー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダイメジンマルチ注() As String
            Get
                Return ResourceManager.GetString("_ダイメジンマルチ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タイメック配合() As String
            Get
                Return ResourceManager.GetString("_タイメック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タウナスアクアスプレー点鼻() As String
            Get
                Return ResourceManager.GetString("_タウナスアクアスプレー点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タウナス粉末吸入剤() As String
            Get
                Return ResourceManager.GetString("_タウナス粉末吸入剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダウナット() As String
            Get
                Return ResourceManager.GetString("_ダウナット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダウノマイシン静注三角() As String
            Get
                Return ResourceManager.GetString("_ダウノマイシン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダウノルビシン塩酸塩シタラビン三角() As String
            Get
                Return ResourceManager.GetString("_ダウノルビシン塩酸塩シタラビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダウプリル() As String
            Get
                Return ResourceManager.GetString("_ダウプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タウリン() As String
            Get
                Return ResourceManager.GetString("_タウリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダウンオイール() As String
            Get
                Return ResourceManager.GetString("_ダウンオイール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダウンテンシン() As String
            Get
                Return ResourceManager.GetString("_ダウンテンシン", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
