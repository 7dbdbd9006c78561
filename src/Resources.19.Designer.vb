Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _チミペロン() As String
            Get
                Return ResourceManager.GetString("_チミペロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チムケント() As String
            Get
                Return ResourceManager.GetString("_チムケント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チメピジウム臭化物() As String
            Get
                Return ResourceManager.GetString("_チメピジウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チメピジウム臭化物水和物() As String
            Get
                Return ResourceManager.GetString("_チメピジウム臭化物水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモプトールＸＥ点眼() As String
            Get
                Return ResourceManager.GetString("_チモプトールＸＥ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモプトール点眼() As String
            Get
                Return ResourceManager.GetString("_チモプトール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモレートＰＦ点眼() As String
            Get
                Return ResourceManager.GetString("_チモレートＰＦ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモレート点眼() As String
            Get
                Return ResourceManager.GetString("_チモレート点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモロールPF点眼() As String
            Get
                Return ResourceManager.GetString("_チモロールPF点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモロールＸＥ点眼() As String
            Get
                Return ResourceManager.GetString("_チモロールＸＥ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_チモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモロール点眼() As String
            Get
                Return ResourceManager.GetString("_チモロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモロール点眼Ｔ() As String
            Get
                Return ResourceManager.GetString("_チモロール点眼Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チモ知母() As String
            Get
                Return ResourceManager.GetString("_チモ知母", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チャルドール() As String
            Get
                Return ResourceManager.GetString("_チャルドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チャンピックス() As String
            Get
                Return ResourceManager.GetString("_チャンピックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョウイジョウキトウ調胃承気湯() As String
            Get
                Return ResourceManager.GetString("_チョウイジョウキトウ調胃承気湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョウジ丁子() As String
            Get
                Return ResourceManager.GetString("_チョウジ丁子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョウトウコウ釣藤鈎() As String
            Get
                Return ResourceManager.GetString("_チョウトウコウ釣藤鈎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョウトウサン釣藤散() As String
            Get
                Return ResourceManager.GetString("_チョウトウサン釣藤散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョウヨウトウ腸癰湯() As String
            Get
                Return ResourceManager.GetString("_チョウヨウトウ腸癰湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョコラＡ() As String
            Get
                Return ResourceManager.GetString("_チョコラＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョコラA筋注() As String
            Get
                Return ResourceManager.GetString("_チョコラA筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チヨバン() As String
            Get
                Return ResourceManager.GetString("_チヨバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョレイトウゴウシモツトウ猪苓湯合四物湯() As String
            Get
                Return ResourceManager.GetString("_チョレイトウゴウシモツトウ猪苓湯合四物湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョレイトウ猪苓湯() As String
            Get
                Return ResourceManager.GetString("_チョレイトウ猪苓湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チョレイ猪苓() As String
            Get
                Return ResourceManager.GetString("_チョレイ猪苓", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チラーヂン() As String
            Get
                Return ResourceManager.GetString("_チラーヂン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チラーヂンＳ() As String
            Get
                Return ResourceManager.GetString("_チラーヂンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チラーヂンＳ静注() As String
            Get
                Return ResourceManager.GetString("_チラーヂンＳ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チラブルチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_チラブルチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チルゼパチド() As String
            Get
                Return ResourceManager.GetString("_チルゼパチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チルドラキズマブ() As String
            Get
                Return ResourceManager.GetString("_チルドラキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チルミメール() As String
            Get
                Return ResourceManager.GetString("_チルミメール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チルミン() As String
            Get
                Return ResourceManager.GetString("_チルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チレオイド() As String
            Get
                Return ResourceManager.GetString("_チレオイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チロキサポール() As String
            Get
                Return ResourceManager.GetString("_チロキサポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チロナミン() As String
            Get
                Return ResourceManager.GetString("_チロナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チロルビット() As String
            Get
                Return ResourceManager.GetString("_チロルビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チワン() As String
            Get
                Return ResourceManager.GetString("_チワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チンピ陳皮() As String
            Get
                Return ResourceManager.GetString("_チンピ陳皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツイミーグ() As String
            Get
                Return ResourceManager.GetString("_ツイミーグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツインパル輸液() As String
            Get
                Return ResourceManager.GetString("_ツインパル輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツインライン() As String
            Get
                Return ResourceManager.GetString("_ツインライン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツウドウサン通導散() As String
            Get
                Return ResourceManager.GetString("_ツウドウサン通導散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツートラム() As String
            Get
                Return ResourceManager.GetString("_ツートラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツートラム三角() As String
            Get
                Return ResourceManager.GetString("_ツートラム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _つくしＡＭ配合散() As String
            Get
                Return ResourceManager.GetString("_つくしＡＭ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツシジノスタット三角() As String
            Get
                Return ResourceManager.GetString("_ツシジノスタット三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツナルミン() As String
            Get
                Return ResourceManager.GetString("_ツナルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツベラクチン筋注() As String
            Get
                Return ResourceManager.GetString("_ツベラクチン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツベルクリン() As String
            Get
                Return ResourceManager.GetString("_ツベルクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツベルミン() As String
            Get
                Return ResourceManager.GetString("_ツベルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルセピン() As String
            Get
                Return ResourceManager.GetString("_ツルセピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルデック() As String
            Get
                Return ResourceManager.GetString("_ツルデック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルドパミ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ツルドパミ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルバダ配合() As String
            Get
                Return ResourceManager.GetString("_ツルバダ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルピネート() As String
            Get
                Return ResourceManager.GetString("_ツルピネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルベール() As String
            Get
                Return ResourceManager.GetString("_ツルベール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツルメリン() As String
            Get
                Return ResourceManager.GetString("_ツルメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツロクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_ツロクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツロクトコグアルファペゴル() As String
            Get
                Return ResourceManager.GetString("_ツロクトコグアルファペゴル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツロブテロール() As String
            Get
                Return ResourceManager.GetString("_ツロブテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツロブテロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ツロブテロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツロブテン() As String
            Get
                Return ResourceManager.GetString("_ツロブテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ツロブニスト() As String
            Get
                Return ResourceManager.GetString("_ツロブニスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デアノサート() As String
            Get
                Return ResourceManager.GetString("_デアノサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デアメリンＳ() As String
            Get
                Return ResourceManager.GetString("_デアメリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディアコミット() As String
            Get
                Return ResourceManager.GetString("_ディアコミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ティアバランス点眼() As String
            Get
                Return ResourceManager.GetString("_ティアバランス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディーアルファ() As String
            Get
                Return ResourceManager.GetString("_ディーアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ティーエスワン配合三角() As String
            Get
                Return ResourceManager.GetString("_ティーエスワン配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディーピーポロン() As String
            Get
                Return ResourceManager.GetString("_ディーピーポロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディオバン() As String
            Get
                Return ResourceManager.GetString("_ディオバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テイガスト内服() As String
            Get
                Return ResourceManager.GetString("_テイガスト内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テイカゾン点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("_テイカゾン点眼点耳点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディクアノン配合() As String
            Get
                Return ResourceManager.GetString("_ディクアノン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テイコプラニン点滴静注() As String
            Get
                Return ResourceManager.GetString("_テイコプラニン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディナゲスト() As String
            Get
                Return ResourceManager.GetString("_ディナゲスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディビゲル() As String
            Get
                Return ResourceManager.GetString("_ディビゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディフェリンゲル() As String
            Get
                Return ResourceManager.GetString("_ディフェリンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディプリバン注() As String
            Get
                Return ResourceManager.GetString("_ディプリバン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テイブロック() As String
            Get
                Return ResourceManager.GetString("_テイブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ディレグラ配合() As String
            Get
                Return ResourceManager.GetString("_ディレグラ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デエビゴ() As String
            Get
                Return ResourceManager.GetString("_デエビゴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオカルヂンＭ() As String
            Get
                Return ResourceManager.GetString("_テオカルヂンＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオスロー() As String
            Get
                Return ResourceManager.GetString("_テオスロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオドール() As String
            Get
                Return ResourceManager.GetString("_テオドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオフィリン() As String
            Get
                Return ResourceManager.GetString("_テオフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオフルマート() As String
            Get
                Return ResourceManager.GetString("_テオフルマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオロップ() As String
            Get
                Return ResourceManager.GetString("_テオロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テオロング() As String
            Get
                Return ResourceManager.GetString("_テオロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカソフト() As String
            Get
                Return ResourceManager.GetString("_デカソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカドロン() As String
            Get
                Return ResourceManager.GetString("_デカドロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカドロンエリキシル() As String
            Get
                Return ResourceManager.GetString("_デカドロンエリキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカドロンエリキシル三角() As String
            Get
                Return ResourceManager.GetString("_デカドロンエリキシル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカドロン三角() As String
            Get
                Return ResourceManager.GetString("_デカドロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカドロン注() As String
            Get
                Return ResourceManager.GetString("_デカドロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テガフールウラシル三角() As String
            Get
                Return ResourceManager.GetString("_テガフールウラシル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テガフールギメラシルオテラシルカリウム三角() As String
            Get
                Return ResourceManager.GetString("_テガフールギメラシルオテラシルカリウム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テガフール三角() As String
            Get
                Return ResourceManager.GetString("_テガフール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デカリニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_デカリニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デガレリクス酢酸塩_三角() As String
            Get
                Return ResourceManager.GetString("_デガレリクス酢酸塩_三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサＡ軟膏() As String
            Get
                Return ResourceManager.GetString("_デキサＡ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサート注() As String
            Get
                Return ResourceManager.GetString("_デキサート注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾンＥ() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾンＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾンエリキシル() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾンエリキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾンエリキシル三角() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾンエリキシル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾンクリーム() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾンローション() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾン三角() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメサゾン軟膏() As String
            Get
                Return ResourceManager.GetString("_デキサメサゾン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾン() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンクリーム() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンシペシル酸() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンシペシル酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンシペシル酸エステル() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンシペシル酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンパルミチン酸エステル() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンパルミチン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンメタスルホ安息香酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンメタスルホ安息香酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾン三角() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾン吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾン吉草酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサメタゾン軟膏口腔用() As String
            Get
                Return ResourceManager.GetString("_デキサメタゾン軟膏口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサルチン() As String
            Get
                Return ResourceManager.GetString("_デキサルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサルチン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_デキサルチン口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキサンＶＧ() As String
            Get
                Return ResourceManager.GetString("_デキサンＶＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキストファン() As String
            Get
                Return ResourceManager.GetString("_デキストファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキストラン硫酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_デキストラン硫酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキストラン硫酸ナトリウムイオウ() As String
            Get
                Return ResourceManager.GetString("_デキストラン硫酸ナトリウムイオウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキストロメトルファン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_デキストロメトルファン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デキストロメトルファン臭化水素酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_デキストロメトルファン臭化水素酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デクスメデトミジン静注液() As String
            Get
                Return ResourceManager.GetString("_デクスメデトミジン静注液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テクスメテンユニバーサルクリーム() As String
            Get
                Return ResourceManager.GetString("_テクスメテンユニバーサルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テクスメテン軟膏() As String
            Get
                Return ResourceManager.GetString("_テクスメテン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デクスラゾキサン三角() As String
            Get
                Return ResourceManager.GetString("_デクスラゾキサン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テクニス() As String
            Get
                Return ResourceManager.GetString("_テクニス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テクフィデラ() As String
            Get
                Return ResourceManager.GetString("_テクフィデラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テグレトール() As String
            Get
                Return ResourceManager.GetString("_テグレトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デザレックス() As String
            Get
                Return ResourceManager.GetString("_デザレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デシコビ配合() As String
            Get
                Return ResourceManager.GetString("_デシコビ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テジゾリドリン酸エステル() As String
            Get
                Return ResourceManager.GetString("_テジゾリドリン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テシプール() As String
            Get
                Return ResourceManager.GetString("_テシプール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デジレル() As String
            Get
                Return ResourceManager.GetString("_デジレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テスチノンデポー筋注() As String
            Get
                Return ResourceManager.GetString("_テスチノンデポー筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テストーゲン() As String
            Get
                Return ResourceManager.GetString("_テストーゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テストステロンエナント酸エステル筋注() As String
            Get
                Return ResourceManager.GetString("_テストステロンエナント酸エステル筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスパコーワ口腔用クリーム() As String
            Get
                Return ResourceManager.GetString("_デスパコーワ口腔用クリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスフェラール注() As String
            Get
                Return ResourceManager.GetString("_デスフェラール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスフルラン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("_デスフルラン吸入麻酔液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスモプレシン() As String
            Get
                Return ResourceManager.GetString("_デスモプレシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスモプレシン点鼻() As String
            Get
                Return ResourceManager.GetString("_デスモプレシン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスモプレシン酢酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_デスモプレシン酢酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスモプレシン静注() As String
            Get
                Return ResourceManager.GetString("_デスモプレシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスラノシド() As String
            Get
                Return ResourceManager.GetString("_デスラノシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デスロラタジン() As String
            Get
                Return ResourceManager.GetString("_デスロラタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デズワルト() As String
            Get
                Return ResourceManager.GetString("_デズワルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デズワルト点鼻() As String
            Get
                Return ResourceManager.GetString("_デズワルト点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テゼスパイア皮下注() As String
            Get
                Return ResourceManager.GetString("_テゼスパイア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テゼペルマブ() As String
            Get
                Return ResourceManager.GetString("_テゼペルマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テセロイキン三角() As String
            Get
                Return ResourceManager.GetString("_テセロイキン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テセントリク点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_テセントリク点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デソパン() As String
            Get
                Return ResourceManager.GetString("_デソパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デゾラム() As String
            Get
                Return ResourceManager.GetString("_デゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テタガムP筋注() As String
            Get
                Return ResourceManager.GetString("_テタガムP筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テタノブリンIH静注() As String
            Get
                Return ResourceManager.GetString("_テタノブリンIH静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デタントール() As String
            Get
                Return ResourceManager.GetString("_デタントール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デタントールR() As String
            Get
                Return ResourceManager.GetString("_デタントールR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デタントール点眼() As String
            Get
                Return ResourceManager.GetString("_デタントール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テツクール() As String
            Get
                Return ResourceManager.GetString("_テツクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テッペーザ点滴静注() As String
            Get
                Return ResourceManager.GetString("_テッペーザ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テデュグルチド() As String
            Get
                Return ResourceManager.GetString("_テデュグルチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デトキソール静注() As String
            Get
                Return ResourceManager.GetString("_デトキソール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デトメファン() As String
            Get
                Return ResourceManager.GetString("_デトメファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラコサクチド酢酸塩() As String
            Get
                Return ResourceManager.GetString("_テトラコサクチド酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラサイクリンプレステロン歯科用() As String
            Get
                Return ResourceManager.GetString("_テトラサイクリンプレステロン歯科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_テトラサイクリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラサイクリン塩酸塩パスタ() As String
            Get
                Return ResourceManager.GetString("_テトラサイクリン塩酸塩パスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラビック皮下注() As String
            Get
                Return ResourceManager.GetString("_テトラビック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラヒドロゾリン() As String
            Get
                Return ResourceManager.GetString("_テトラヒドロゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラヒドロゾリンプレドニゾロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_テトラヒドロゾリンプレドニゾロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラヒドロゾリン鼻用() As String
            Get
                Return ResourceManager.GetString("_テトラヒドロゾリン鼻用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラベナジン() As String
            Get
                Return ResourceManager.GetString("_テトラベナジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトラミド() As String
            Get
                Return ResourceManager.GetString("_テトラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テトリネン() As String
            Get
                Return ResourceManager.GetString("_テトリネン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デトルシトール() As String
            Get
                Return ResourceManager.GetString("_デトルシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テナキシル() As String
            Get
                Return ResourceManager.GetString("_テナキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テナパノル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_テナパノル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デニロイキンジフチトクス三角() As String
            Get
                Return ResourceManager.GetString("_デニロイキンジフチトクス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テネリア() As String
            Get
                Return ResourceManager.GetString("_テネリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テネリグリプチン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_テネリグリプチン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テネリグリプチン臭化水素酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_テネリグリプチン臭化水素酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テノーミン() As String
            Get
                Return ResourceManager.GetString("_テノーミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デノシン点滴静注() As String
            Get
                Return ResourceManager.GetString("_デノシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デノスマブ() As String
            Get
                Return ResourceManager.GetString("_デノスマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テノゼット() As String
            Get
                Return ResourceManager.GetString("_テノゼット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デノタスチュアブル配合錠() As String
            Get
                Return ResourceManager.GetString("_デノタスチュアブル配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テノックス配合三角() As String
            Get
                Return ResourceManager.GetString("_テノックス配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デノパミール() As String
            Get
                Return ResourceManager.GetString("_デノパミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デノパミン() As String
            Get
                Return ResourceManager.GetString("_デノパミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テノホビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_テノホビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テノホビルジソプロキシルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_テノホビルジソプロキシルフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テノミロール() As String
            Get
                Return ResourceManager.GetString("_テノミロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デパケン() As String
            Get
                Return ResourceManager.GetString("_デパケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デパス() As String
            Get
                Return ResourceManager.GetString("_デパス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デパロ() As String
            Get
                Return ResourceManager.GetString("_デパロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テビーナ() As String
            Get
                Return ResourceManager.GetString("_テビーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デビオンＶＧ() As String
            Get
                Return ResourceManager.GetString("_デビオンＶＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テビケイ() As String
            Get
                Return ResourceManager.GetString("_テビケイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デヒドロコール酸注() As String
            Get
                Return ResourceManager.GetString("_デヒドロコール酸注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テビナシールクリーム() As String
            Get
                Return ResourceManager.GetString("_テビナシールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _テビペネムピボキシル() As String
            Get
                Return ResourceManager.GetString("_テビペネムピボキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デファイテリオ静注() As String
            Get
                Return ResourceManager.GetString("_デファイテリオ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デフィブラーゼ点滴静注() As String
            Get
                Return ResourceManager.GetString("_デフィブラーゼ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デフィブロチドナトリウム() As String
            Get
                Return ResourceManager.GetString("_デフィブロチドナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デフェクトン() As String
            Get
                Return ResourceManager.GetString("_デフェクトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _デフェラシロクス() As String
            Get
                Return ResourceManager.GetString("_デフェラシロクス", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
