Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _パトコン() As String
            Get
                Return ResourceManager.GetString("_パトコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パドセブ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_パドセブ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハドドリン() As String
            Get
                Return ResourceManager.GetString("_ハドドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パドパリン() As String
            Get
                Return ResourceManager.GetString("_パドパリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パドラセン() As String
            Get
                Return ResourceManager.GetString("_パドラセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バトラフェン() As String
            Get
                Return ResourceManager.GetString("_バトラフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バトラフェン外用() As String
            Get
                Return ResourceManager.GetString("_バトラフェン外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バトロキソビン() As String
            Get
                Return ResourceManager.GetString("_バトロキソビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バナール() As String
            Get
                Return ResourceManager.GetString("_バナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バナールＮ() As String
            Get
                Return ResourceManager.GetString("_バナールＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バナセファン() As String
            Get
                Return ResourceManager.GetString("_バナセファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パナピジン() As String
            Get
                Return ResourceManager.GetString("_パナピジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バナリントップ() As String
            Get
                Return ResourceManager.GetString("_バナリントップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パナルジン() As String
            Get
                Return ResourceManager.GetString("_パナルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バナン() As String
            Get
                Return ResourceManager.GetString("_バナン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パニツムマブ三角() As String
            Get
                Return ResourceManager.GetString("_パニツムマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バニプレビル() As String
            Get
                Return ResourceManager.GetString("_バニプレビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バニヘップ() As String
            Get
                Return ResourceManager.GetString("_バニヘップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パニペネムベタミプロン() As String
            Get
                Return ResourceManager.GetString("_パニペネムベタミプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パニマイシン注() As String
            Get
                Return ResourceManager.GetString("_パニマイシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パニマイシン点眼() As String
            Get
                Return ResourceManager.GetString("_パニマイシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パノビノスタット乳酸塩三角() As String
            Get
                Return ResourceManager.GetString("_パノビノスタット乳酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パパコール() As String
            Get
                Return ResourceManager.GetString("_パパコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パパベリアン() As String
            Get
                Return ResourceManager.GetString("_パパベリアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パパベリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_パパベリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パパベリン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_パパベリン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バビースモ硝子体内注() As String
            Get
                Return ResourceManager.GetString("_バビースモ硝子体内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハピスオル() As String
            Get
                Return ResourceManager.GetString("_ハピスオル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パビナフスプアルファ() As String
            Get
                Return ResourceManager.GetString("_パビナフスプアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パピルジン() As String
            Get
                Return ResourceManager.GetString("_パピルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パピローマウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("_パピローマウイルスワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パピロックミニ点眼() As String
            Get
                Return ResourceManager.GetString("_パピロックミニ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バファメリチンＭ() As String
            Get
                Return ResourceManager.GetString("_バファメリチンＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バファリン配合() As String
            Get
                Return ResourceManager.GetString("_バファリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バファリン配合Ａ３３０() As String
            Get
                Return ResourceManager.GetString("_バファリン配合Ａ３３０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バファリン配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("_バファリン配合Ａ８１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バフセオ() As String
            Get
                Return ResourceManager.GetString("_バフセオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハプトグロビン静注() As String
            Get
                Return ResourceManager.GetString("_ハプトグロビン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バフロキサール() As String
            Get
                Return ResourceManager.GetString("_バフロキサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _はぶ抗毒素() As String
            Get
                Return ResourceManager.GetString("_はぶ抗毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハベカシン注() As String
            Get
                Return ResourceManager.GetString("_ハベカシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バベンチオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_バベンチオ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハマボウフウ浜防風() As String
            Get
                Return ResourceManager.GetString("_ハマボウフウ浜防風", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パミドロン酸二Ｎａ点滴静注() As String
            Get
                Return ResourceManager.GetString("_パミドロン酸二Ｎａ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パミドロン酸二ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_パミドロン酸二ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パミルコン() As String
            Get
                Return ResourceManager.GetString("_パミルコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パム静注() As String
            Get
                Return ResourceManager.GetString("_パム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パモ酸ヒドロキシジン() As String
            Get
                Return ResourceManager.GetString("_パモ酸ヒドロキシジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パモ酸ピランテル() As String
            Get
                Return ResourceManager.GetString("_パモ酸ピランテル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラアミノサリチル酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_パラアミノサリチル酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラアミノサリチル酸カルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_パラアミノサリチル酸カルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラアミノ馬尿酸ソーダ注() As String
            Get
                Return ResourceManager.GetString("_パラアミノ馬尿酸ソーダ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハラヴェン静注三角() As String
            Get
                Return ResourceManager.GetString("_ハラヴェン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バラクルード() As String
            Get
                Return ResourceManager.GetString("_バラクルード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラクロジン() As String
            Get
                Return ResourceManager.GetString("_パラクロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バラシクロビル() As String
            Get
                Return ResourceManager.GetString("_バラシクロビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バラシクロビル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_バラシクロビル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラステロール() As String
            Get
                Return ResourceManager.GetString("_パラステロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラセタ() As String
            Get
                Return ResourceManager.GetString("_パラセタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラナイン軟膏() As String
            Get
                Return ResourceManager.GetString("_パラナイン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハラナシン() As String
            Get
                Return ResourceManager.GetString("_ハラナシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラプラチン注三角() As String
            Get
                Return ResourceManager.GetString("_パラプラチン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラプロスト配合() As String
            Get
                Return ResourceManager.GetString("_パラプロスト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラベール() As String
            Get
                Return ResourceManager.GetString("_パラベール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バラマイシン軟膏() As String
            Get
                Return ResourceManager.GetString("_バラマイシン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パラミヂン() As String
            Get
                Return ResourceManager.GetString("_パラミヂン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パランコン() As String
            Get
                Return ResourceManager.GetString("_パランコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バランス() As String
            Get
                Return ResourceManager.GetString("_バランス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バリアック() As String
            Get
                Return ResourceManager.GetString("_バリアック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パリエット() As String
            Get
                Return ResourceManager.GetString("_パリエット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バリキサ() As String
            Get
                Return ResourceManager.GetString("_バリキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バリシチニブ() As String
            Get
                Return ResourceManager.GetString("_バリシチニブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハリゾン() As String
            Get
                Return ResourceManager.GetString("_ハリゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バリトゲン消泡() As String
            Get
                Return ResourceManager.GetString("_バリトゲン消泡", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バリナスチン() As String
            Get
                Return ResourceManager.GetString("_バリナスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パリビズマブ() As String
            Get
                Return ResourceManager.GetString("_パリビズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パリペリドン() As String
            Get
                Return ResourceManager.GetString("_パリペリドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パリペリドンパルミチン酸エステル筋注() As String
            Get
                Return ResourceManager.GetString("_パリペリドンパルミチン酸エステル筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パリンジック皮下注() As String
            Get
                Return ResourceManager.GetString("_パリンジック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルーリン配合() As String
            Get
                Return ResourceManager.GetString("_ハルーリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルガンシクロビル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_バルガンシクロビル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルキゾン() As String
            Get
                Return ResourceManager.GetString("_パルキゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルギン() As String
            Get
                Return ResourceManager.GetString("_パルギン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルギン発泡() As String
            Get
                Return ResourceManager.GetString("_バルギン発泡", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルクス注() As String
            Get
                Return ResourceManager.GetString("_パルクス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルコーゼ() As String
            Get
                Return ResourceManager.GetString("_バルコーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルサミジン() As String
            Get
                Return ResourceManager.GetString("_バルサミジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルサルタン() As String
            Get
                Return ResourceManager.GetString("_バルサルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_バルサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルサルタンシルニジピン() As String
            Get
                Return ResourceManager.GetString("_バルサルタンシルニジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルサルタンヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("_バルサルタンヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルシオン() As String
            Get
                Return ResourceManager.GetString("_ハルシオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルスロー() As String
            Get
                Return ResourceManager.GetString("_ハルスロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルセキオン() As String
            Get
                Return ResourceManager.GetString("_パルセキオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルタム() As String
            Get
                Return ResourceManager.GetString("_ハルタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルタンＭ() As String
            Get
                Return ResourceManager.GetString("_パルタンＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルタンＭ注() As String
            Get
                Return ResourceManager.GetString("_パルタンＭ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルデゲンＲ() As String
            Get
                Return ResourceManager.GetString("_バルデゲンＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルデスクリーム() As String
            Get
                Return ResourceManager.GetString("_パルデスクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルデスローション() As String
            Get
                Return ResourceManager.GetString("_パルデスローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルデス軟膏() As String
            Get
                Return ResourceManager.GetString("_パルデス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルデナフィル() As String
            Get
                Return ResourceManager.GetString("_バルデナフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルデナフィル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_バルデナフィル塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルトックス() As String
            Get
                Return ResourceManager.GetString("_パルトックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルドマイシン() As String
            Get
                Return ResourceManager.GetString("_パルドマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルトレックス() As String
            Get
                Return ResourceManager.GetString("_バルトレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルナールＤ() As String
            Get
                Return ResourceManager.GetString("_ハルナールＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルナキソール() As String
            Get
                Return ResourceManager.GetString("_パルナキソール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルナック() As String
            Get
                Return ResourceManager.GetString("_パルナック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルナパリンNa透析用() As String
            Get
                Return ResourceManager.GetString("_パルナパリンNa透析用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルナパリンナトリウム() As String
            Get
                Return ResourceManager.GetString("_パルナパリンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_バルニジピン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルニンコーワ() As String
            Get
                Return ResourceManager.GetString("_ハルニンコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルネチール() As String
            Get
                Return ResourceManager.GetString("_バルネチール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルパシン() As String
            Get
                Return ResourceManager.GetString("_パルパシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルヒディオ配合() As String
            Get
                Return ResourceManager.GetString("_バルヒディオ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルファード() As String
            Get
                Return ResourceManager.GetString("_パルファード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルファジン() As String
            Get
                Return ResourceManager.GetString("_パルファジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルプラム() As String
            Get
                Return ResourceManager.GetString("_バルプラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルプロ酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("_バルプロ酸Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルプロ酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_バルプロ酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルベナジントシル酸塩() As String
            Get
                Return ResourceManager.GetString("_バルベナジントシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルボシクリブ三角() As String
            Get
                Return ResourceManager.GetString("_パルボシクリブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルミコート() As String
            Get
                Return ResourceManager.GetString("_パルミコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルミコートタービュヘイラー() As String
            Get
                Return ResourceManager.GetString("_パルミコートタービュヘイラー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルミコート吸入() As String
            Get
                Return ResourceManager.GetString("_パルミコート吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルモディア() As String
            Get
                Return ResourceManager.GetString("_パルモディア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルライザー点眼() As String
            Get
                Return ResourceManager.GetString("_バルライザー点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルラック() As String
            Get
                Return ResourceManager.GetString("_ハルラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルリーブ() As String
            Get
                Return ResourceManager.GetString("_ハルリーブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バルレール() As String
            Get
                Return ResourceManager.GetString("_バルレール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パルレオン() As String
            Get
                Return ResourceManager.GetString("_パルレオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハルロピ() As String
            Get
                Return ResourceManager.GetString("_ハルロピ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バル筋注() As String
            Get
                Return ResourceManager.GetString("_バル筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バレオン() As String
            Get
                Return ResourceManager.GetString("_バレオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パレセーフ輸液() As String
            Get
                Return ResourceManager.GetString("_パレセーフ輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バレニクリン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_バレニクリン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パレプラス輸液() As String
            Get
                Return ResourceManager.GetString("_パレプラス輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハレムニン() As String
            Get
                Return ResourceManager.GetString("_ハレムニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バレメトスタットトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_バレメトスタットトシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バレリン() As String
            Get
                Return ResourceManager.GetString("_バレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロキサゾラム() As String
            Get
                Return ResourceManager.GetString("_ハロキサゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バロキサビルマルボキシル() As String
            Get
                Return ResourceManager.GetString("_バロキサビルマルボキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パロキセチン() As String
            Get
                Return ResourceManager.GetString("_パロキセチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パロキセチン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_パロキセチン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バロジピン() As String
            Get
                Return ResourceManager.GetString("_バロジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロステン() As String
            Get
                Return ResourceManager.GetString("_ハロステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロスミン() As String
            Get
                Return ResourceManager.GetString("_ハロスミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バロス消泡() As String
            Get
                Return ResourceManager.GetString("_バロス消泡", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パロチン() As String
            Get
                Return ResourceManager.GetString("_パロチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バロテイン() As String
            Get
                Return ResourceManager.GetString("_バロテイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロネロール() As String
            Get
                Return ResourceManager.GetString("_ハロネロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パロノセトロン静注三角() As String
            Get
                Return ResourceManager.GetString("_パロノセトロン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロペリドール() As String
            Get
                Return ResourceManager.GetString("_ハロペリドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロペリドールデカン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ハロペリドールデカン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロペリドール注() As String
            Get
                Return ResourceManager.GetString("_ハロペリドール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハロマンス注() As String
            Get
                Return ResourceManager.GetString("_ハロマンス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パロモマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_パロモマイシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パロラクチン() As String
            Get
                Return ResourceManager.GetString("_パロラクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンエルゴット() As String
            Get
                Return ResourceManager.GetString("_パンエルゴット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンオピン() As String
            Get
                Return ResourceManager.GetString("_パンオピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンオピン皮下注() As String
            Get
                Return ResourceManager.GetString("_パンオピン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンカル() As String
            Get
                Return ResourceManager.GetString("_パンカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パングリーンＰ() As String
            Get
                Return ResourceManager.GetString("_パングリーンＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンクレアチン() As String
            Get
                Return ResourceManager.GetString("_パンクレアチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンクレール() As String
            Get
                Return ResourceManager.GetString("_パンクレール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンクレリパーゼ() As String
            Get
                Return ResourceManager.GetString("_パンクレリパーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハンゲコウボクトウ半夏厚朴湯() As String
            Get
                Return ResourceManager.GetString("_ハンゲコウボクトウ半夏厚朴湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハンゲシャシントウ半夏瀉心湯() As String
            Get
                Return ResourceManager.GetString("_ハンゲシャシントウ半夏瀉心湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハンゲハクジュツテンマトウ半夏白朮天麻湯() As String
            Get
                Return ResourceManager.GetString("_ハンゲハクジュツテンマトウ半夏白朮天麻湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハンゲ半夏() As String
            Get
                Return ResourceManager.GetString("_ハンゲ半夏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンコマイシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_バンコマイシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンコマイシン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_バンコマイシン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンコマイシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_バンコマイシン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンコミック() As String
            Get
                Return ResourceManager.GetString("_バンコミック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンコミン() As String
            Get
                Return ResourceManager.GetString("_バンコミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンスポリンＴ() As String
            Get
                Return ResourceManager.GetString("_パンスポリンＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンスポリン注() As String
            Get
                Return ResourceManager.GetString("_パンスポリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンデタニブ三角() As String
            Get
                Return ResourceManager.GetString("_バンデタニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンテチン() As String
            Get
                Return ResourceManager.GetString("_パンテチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンテチン注() As String
            Get
                Return ResourceManager.GetString("_パンテチン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンテノール注() As String
            Get
                Return ResourceManager.GetString("_パンテノール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンテモン() As String
            Get
                Return ResourceManager.GetString("_パンテモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンデル() As String
            Get
                Return ResourceManager.GetString("_パンデル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パントール注() As String
            Get
                Return ResourceManager.GetString("_パントール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パントシン() As String
            Get
                Return ResourceManager.GetString("_パントシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パントシン注() As String
            Get
                Return ResourceManager.GetString("_パントシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パントテン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_パントテン酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンピオチン() As String
            Get
                Return ResourceManager.GetString("_パンピオチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _バンブロアン() As String
            Get
                Return ResourceManager.GetString("_バンブロアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ハンプ注射用() As String
            Get
                Return ResourceManager.GetString("_ハンプ注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンホデール() As String
            Get
                Return ResourceManager.GetString("_パンホデール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンホリータ() As String
            Get
                Return ResourceManager.GetString("_パンホリータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _パンルーク() As String
            Get
                Return ResourceManager.GetString("_パンルーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアール点眼() As String
            Get
                Return ResourceManager.GetString("_ヒアール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピアーレ() As String
            Get
                Return ResourceManager.GetString("_ピアーレ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビアサン() As String
            Get
                Return ResourceManager.GetString("_ビアサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピアスカイ注() As String
            Get
                Return ResourceManager.GetString("_ピアスカイ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビアセチル三角() As String
            Get
                Return ResourceManager.GetString("_ビアセチル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビアペネム() As String
            Get
                Return ResourceManager.GetString("_ビアペネム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアルロン酸Ｎａ点眼() As String
            Get
                Return ResourceManager.GetString("_ヒアルロン酸Ｎａ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアルロン酸Ｎａ眼() As String
            Get
                Return ResourceManager.GetString("_ヒアルロン酸Ｎａ眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアルロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_ヒアルロン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアルロン酸ナトリウム架橋処理ポリマーヒアルロン酸ナトリウム架橋処理ポリマービニルスルホン架橋体() As String
            Get
                Return ResourceManager.GetString("_ヒアルロン酸ナトリウム架橋処理ポリマーヒアルロン酸ナトリウム架橋処理ポリマービニルスルホン架橋体", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアルロン酸ナトリウム点眼() As String
            Get
                Return ResourceManager.GetString("_ヒアルロン酸ナトリウム点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアレイン点眼() As String
            Get
                Return ResourceManager.GetString("_ヒアレイン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヒアロンサン点眼() As String
            Get
                Return ResourceManager.GetString("_ヒアロンサン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピーエイ配合錠() As String
            Get
                Return ResourceManager.GetString("_ピーエイ配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピーエヌツイン輸液() As String
            Get
                Return ResourceManager.GetString("_ピーエヌツイン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピーガード三角() As String
            Get
                Return ResourceManager.GetString("_ピーガード三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビーシックス() As String
            Get
                Return ResourceManager.GetString("_ビーシックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピーゼットシー() As String
            Get
                Return ResourceManager.GetString("_ピーゼットシー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピーゼットシー筋注() As String
            Get
                Return ResourceManager.GetString("_ピーゼットシー筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビーソフテン() As String
            Get
                Return ResourceManager.GetString("_ビーソフテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピータゾン軟膏() As String
            Get
                Return ResourceManager.GetString("_ピータゾン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビーチロン() As String
            Get
                Return ResourceManager.GetString("_ビーチロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピートル() As String
            Get
                Return ResourceManager.GetString("_ピートル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビーフリード輸液() As String
            Get
                Return ResourceManager.GetString("_ビーフリード輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピーマーゲン配合散() As String
            Get
                Return ResourceManager.GetString("_ピーマーゲン配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビーマス配合() As String
            Get
                Return ResourceManager.GetString("_ビーマス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビームゲン注() As String
            Get
                Return ResourceManager.GetString("_ビームゲン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ビーリンサイト点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ビーリンサイト点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ピヴラッツ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ピヴラッツ点滴静注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
