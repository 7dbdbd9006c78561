Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _フェミエスト() As String
            Get
                Return ResourceManager.GetString("_フェミエスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルターゼ配合カプセル() As String
            Get
                Return ResourceManager.GetString("_フェルターゼ配合カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルデン() As String
            Get
                Return ResourceManager.GetString("_フェルデン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルデンサポジトリ() As String
            Get
                Return ResourceManager.GetString("_フェルデンサポジトリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルデン坐剤() As String
            Get
                Return ResourceManager.GetString("_フェルデン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルデン軟膏() As String
            Get
                Return ResourceManager.GetString("_フェルデン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルナビオンテープ() As String
            Get
                Return ResourceManager.GetString("_フェルナビオンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルナビオンパップ() As String
            Get
                Return ResourceManager.GetString("_フェルナビオンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビス() As String
            Get
                Return ResourceManager.GetString("_フェルビス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビテン() As String
            Get
                Return ResourceManager.GetString("_フェルビテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビナク() As String
            Get
                Return ResourceManager.GetString("_フェルビナク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビナクスチック() As String
            Get
                Return ResourceManager.GetString("_フェルビナクスチック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビナクテープ() As String
            Get
                Return ResourceManager.GetString("_フェルビナクテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビナクパップ() As String
            Get
                Return ResourceManager.GetString("_フェルビナクパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビナクローション() As String
            Get
                Return ResourceManager.GetString("_フェルビナクローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルビナク外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("_フェルビナク外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェルム() As String
            Get
                Return ResourceManager.GetString("_フェルム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェレダイム() As String
            Get
                Return ResourceManager.GetString("_フェレダイム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェログラデュメット() As String
            Get
                Return ResourceManager.GetString("_フェログラデュメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロジピン() As String
            Get
                Return ResourceManager.GetString("_フェロジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロステック() As String
            Get
                Return ResourceManager.GetString("_フェロステック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロチーム() As String
            Get
                Return ResourceManager.GetString("_フェロチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロフィール() As String
            Get
                Return ResourceManager.GetString("_フェロフィール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロベリン配合() As String
            Get
                Return ResourceManager.GetString("_フェロベリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロミア() As String
            Get
                Return ResourceManager.GetString("_フェロミア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェロミック配合() As String
            Get
                Return ResourceManager.GetString("_フェロミック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フエロン注射用() As String
            Get
                Return ResourceManager.GetString("_フエロン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンタニルクエン酸三角() As String
            Get
                Return ResourceManager.GetString("_フェンタニルクエン酸三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンタニルクエン酸塩三角() As String
            Get
                Return ResourceManager.GetString("_フェンタニルクエン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンタニルテープ三角() As String
            Get
                Return ResourceManager.GetString("_フェンタニルテープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンタニル三角() As String
            Get
                Return ResourceManager.GetString("_フェンタニル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンタニル注三角() As String
            Get
                Return ResourceManager.GetString("_フェンタニル注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェントステープ三角() As String
            Get
                Return ResourceManager.GetString("_フェントステープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェントス三角() As String
            Get
                Return ResourceManager.GetString("_フェントス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェントラミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_フェントラミンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンフルラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フェンフルラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フェンラーゼ配合カプセル() As String
            Get
                Return ResourceManager.GetString("_フェンラーゼ配合カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フオイパン() As String
            Get
                Return ResourceManager.GetString("_フオイパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォサマック() As String
            Get
                Return ResourceManager.GetString("_フォサマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォシーガ() As String
            Get
                Return ResourceManager.GetString("_フォシーガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォスブロック() As String
            Get
                Return ResourceManager.GetString("_フォスブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォゼベル() As String
            Get
                Return ResourceManager.GetString("_フォゼベル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリアミン() As String
            Get
                Return ResourceManager.GetString("_フォリアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリアミン注() As String
            Get
                Return ResourceManager.GetString("_フォリアミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリクロン() As String
            Get
                Return ResourceManager.GetString("_フォリクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリスチム() As String
            Get
                Return ResourceManager.GetString("_フォリスチム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリトロピンβ() As String
            Get
                Return ResourceManager.GetString("_フォリトロピンβ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリトロピンベータ() As String
            Get
                Return ResourceManager.GetString("_フォリトロピンベータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリメジン() As String
            Get
                Return ResourceManager.GetString("_フォリメジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリロミン() As String
            Get
                Return ResourceManager.GetString("_フォリロミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリロント() As String
            Get
                Return ResourceManager.GetString("_フォリロント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォリンゼピン() As String
            Get
                Return ResourceManager.GetString("_フォリンゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォルセニッド() As String
            Get
                Return ResourceManager.GetString("_フォルセニッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォルテオ皮下注() As String
            Get
                Return ResourceManager.GetString("_フォルテオ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォルテガード口腔用() As String
            Get
                Return ResourceManager.GetString("_フォルテガード口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォロデシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_フォロデシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フォンダパリヌクスナトリウム() As String
            Get
                Return ResourceManager.GetString("_フォンダパリヌクスナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブクラデシンナトリウム() As String
            Get
                Return ResourceManager.GetString("_ブクラデシンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブクリョウインゴウハンゲコウボクトウ茯苓飲合半夏厚朴湯() As String
            Get
                Return ResourceManager.GetString("_ブクリョウインゴウハンゲコウボクトウ茯苓飲合半夏厚朴湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブクリョウイン茯苓飲() As String
            Get
                Return ResourceManager.GetString("_ブクリョウイン茯苓飲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブクリョウ茯苓() As String
            Get
                Return ResourceManager.GetString("_ブクリョウ茯苓", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブコラム口腔用() As String
            Get
                Return ResourceManager.GetString("_ブコラム口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブコローム() As String
            Get
                Return ResourceManager.GetString("_ブコローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フサコール点眼() As String
            Get
                Return ResourceManager.GetString("_フサコール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フサコール点鼻() As String
            Get
                Return ResourceManager.GetString("_フサコール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フシジンレオ() As String
            Get
                Return ResourceManager.GetString("_フシジンレオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フシジン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_フシジン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブシニンジントウ附子人参湯() As String
            Get
                Return ResourceManager.GetString("_ブシニンジントウ附子人参湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブシラミン() As String
            Get
                Return ResourceManager.GetString("_ブシラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブシラント() As String
            Get
                Return ResourceManager.GetString("_ブシラント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブシリチュウトウ附子理中湯() As String
            Get
                Return ResourceManager.GetString("_ブシリチュウトウ附子理中湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブシレート() As String
            Get
                Return ResourceManager.GetString("_ブシレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブシ附子() As String
            Get
                Return ResourceManager.GetString("_ブシ附子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フスコデ配合() As String
            Get
                Return ResourceManager.GetString("_フスコデ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブスコパン() As String
            Get
                Return ResourceManager.GetString("_ブスコパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブスコパン注() As String
            Get
                Return ResourceManager.GetString("_ブスコパン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フスコブロン配合() As String
            Get
                Return ResourceManager.GetString("_フスコブロン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブスコム() As String
            Get
                Return ResourceManager.GetString("_ブスコム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フスタコデイン() As String
            Get
                Return ResourceManager.GetString("_フスタコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フスタゾール() As String
            Get
                Return ResourceManager.GetString("_フスタゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フスチゲン() As String
            Get
                Return ResourceManager.GetString("_フスチゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フステン配合() As String
            Get
                Return ResourceManager.GetString("_フステン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フストジル() As String
            Get
                Return ResourceManager.GetString("_フストジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フストジル注() As String
            Get
                Return ResourceManager.GetString("_フストジル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フストレス() As String
            Get
                Return ResourceManager.GetString("_フストレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブスフォリロン() As String
            Get
                Return ResourceManager.GetString("_ブスフォリロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブスルファン三角() As String
            Get
                Return ResourceManager.GetString("_ブスルファン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブスルフェクス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ブスルフェクス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フズレバン() As String
            Get
                Return ResourceManager.GetString("_フズレバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フセット点鼻() As String
            Get
                Return ResourceManager.GetString("_フセット点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブセレキュア点鼻() As String
            Get
                Return ResourceManager.GetString("_ブセレキュア点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブセレリン点鼻() As String
            Get
                Return ResourceManager.GetString("_ブセレリン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブセレリン酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ブセレリン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フソウラクトミン() As String
            Get
                Return ResourceManager.GetString("_フソウラクトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プソフェキ配合() As String
            Get
                Return ResourceManager.GetString("_プソフェキ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブタマイド() As String
            Get
                Return ResourceManager.GetString("_ブタマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブチキノン() As String
            Get
                Return ResourceManager.GetString("_ブチキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブチスコ() As String
            Get
                Return ResourceManager.GetString("_ブチスコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プチトラーゼ() As String
            Get
                Return ResourceManager.GetString("_プチトラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フチバチニブ三角() As String
            Get
                Return ResourceManager.GetString("_フチバチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブチブロン() As String
            Get
                Return ResourceManager.GetString("_ブチブロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブチルスコポラミン臭化物() As String
            Get
                Return ResourceManager.GetString("_ブチルスコポラミン臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フッコラート() As String
            Get
                Return ResourceManager.GetString("_フッコラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブデソニド() As String
            Get
                Return ResourceManager.GetString("_ブデソニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブデソニドグリコピロニウム臭化物ホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ブデソニドグリコピロニウム臭化物ホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブデソニドフマル酸ホルモテロール() As String
            Get
                Return ResourceManager.GetString("_ブデソニドフマル酸ホルモテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブデソニドホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ブデソニドホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブデソニド吸入() As String
            Get
                Return ResourceManager.GetString("_ブデソニド吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブテナフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ブテナフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブテナフィン塩酸塩クリーム() As String
            Get
                Return ResourceManager.GetString("_ブテナフィン塩酸塩クリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブテナフィン塩酸塩スプレー() As String
            Get
                Return ResourceManager.GetString("_ブテナフィン塩酸塩スプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブテナフィン塩酸塩液() As String
            Get
                Return ResourceManager.GetString("_ブテナフィン塩酸塩液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブデホル吸入() As String
            Get
                Return ResourceManager.GetString("_ブデホル吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブテラジン() As String
            Get
                Return ResourceManager.GetString("_ブテラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブドウ糖() As String
            Get
                Return ResourceManager.GetString("_ブドウ糖", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブドウ糖注() As String
            Get
                Return ResourceManager.GetString("_ブドウ糖注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブドウ糖液注() As String
            Get
                Return ResourceManager.GetString("_ブドウ糖液注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フドステイン() As String
            Get
                Return ResourceManager.GetString("_フドステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フトラフール三角() As String
            Get
                Return ResourceManager.GetString("_フトラフール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブドララジン() As String
            Get
                Return ResourceManager.GetString("_ブドララジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブトリシランナトリウム() As String
            Get
                Return ResourceManager.GetString("_ブトリシランナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブトロパン() As String
            Get
                Return ResourceManager.GetString("_ブトロパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブトロピウム臭化物() As String
            Get
                Return ResourceManager.GetString("_ブトロピウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブナゾシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ブナゾシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_ブピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブフェトロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ブフェトロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブフェニール() As String
            Get
                Return ResourceManager.GetString("_ブフェニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブプレノルフィン() As String
            Get
                Return ResourceManager.GetString("_ブプレノルフィン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブプレノルフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ブプレノルフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブプレノルフィン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ブプレノルフィン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブプレノルフィン注() As String
            Get
                Return ResourceManager.GetString("_ブプレノルフィン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ブホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマルトン点眼() As String
            Get
                Return ResourceManager.GetString("_フマルトン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマルトン点鼻() As String
            Get
                Return ResourceManager.GetString("_フマルトン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマルフェン() As String
            Get
                Return ResourceManager.GetString("_フマルフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマルフェン点眼() As String
            Get
                Return ResourceManager.GetString("_フマルフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸アリスキレン() As String
            Get
                Return ResourceManager.GetString("_フマル酸アリスキレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸エメダスチン() As String
            Get
                Return ResourceManager.GetString("_フマル酸エメダスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸クエチアピン() As String
            Get
                Return ResourceManager.GetString("_フマル酸クエチアピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸クレマスチン() As String
            Get
                Return ResourceManager.GetString("_フマル酸クレマスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸ケトチフェン() As String
            Get
                Return ResourceManager.GetString("_フマル酸ケトチフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸ジメチル() As String
            Get
                Return ResourceManager.GetString("_フマル酸ジメチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸テノホビルジソプロキシル() As String
            Get
                Return ResourceManager.GetString("_フマル酸テノホビルジソプロキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸ビソプロロール() As String
            Get
                Return ResourceManager.GetString("_フマル酸ビソプロロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸ホルモテロール() As String
            Get
                Return ResourceManager.GetString("_フマル酸ホルモテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フマル酸第一鉄() As String
            Get
                Return ResourceManager.GetString("_フマル酸第一鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブメタニド() As String
            Get
                Return ResourceManager.GetString("_ブメタニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブラークハウス() As String
            Get
                Return ResourceManager.GetString("_ブラークハウス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブライアン() As String
            Get
                Return ResourceManager.GetString("_ブライアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブライアン点滴静注() As String
            Get
                Return ResourceManager.GetString("_ブライアン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラウノトール() As String
            Get
                Return ResourceManager.GetString("_プラウノトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブラウリベラ() As String
            Get
                Return ResourceManager.GetString("_ブラウリベラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラグミン静注() As String
            Get
                Return ResourceManager.GetString("_フラグミン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラケニル() As String
            Get
                Return ResourceManager.GetString("_プラケニル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラコデ配合() As String
            Get
                Return ResourceManager.GetString("_プラコデ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラザキサ() As String
            Get
                Return ResourceManager.GetString("_プラザキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラジール() As String
            Get
                Return ResourceManager.GetString("_フラジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラジール膣錠() As String
            Get
                Return ResourceManager.GetString("_フラジール膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_フラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラジオマイシン硫酸塩トリプシン() As String
            Get
                Return ResourceManager.GetString("_フラジオマイシン硫酸塩トリプシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラジオマイシン硫酸塩プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_フラジオマイシン硫酸塩プレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラジオマイシン硫酸塩メチルプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_フラジオマイシン硫酸塩メチルプレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラジカンテル() As String
            Get
                Return ResourceManager.GetString("_プラジカンテル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラスアミノ輸液() As String
            Get
                Return ResourceManager.GetString("_プラスアミノ輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラスグレル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プラスグレル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラゾシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プラゾシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブラダロン() As String
            Get
                Return ResourceManager.GetString("_ブラダロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラチビット() As String
            Get
                Return ResourceManager.GetString("_プラチビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラデスミン配合() As String
            Get
                Return ResourceManager.GetString("_プラデスミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラテミール() As String
            Get
                Return ResourceManager.GetString("_プラテミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブラトゲン() As String
            Get
                Return ResourceManager.GetString("_ブラトゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブラニュート配合() As String
            Get
                Return ResourceManager.GetString("_ブラニュート配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラノバール配合() As String
            Get
                Return ResourceManager.GetString("_プラノバール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラノプロフェン() As String
            Get
                Return ResourceManager.GetString("_プラノプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラノプロフェン点眼() As String
            Get
                Return ResourceManager.GetString("_プラノプロフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラパスタ() As String
            Get
                Return ResourceManager.GetString("_プラパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバスタチンＮａ() As String
            Get
                Return ResourceManager.GetString("_プラバスタチンＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバスタチンＮａ塩() As String
            Get
                Return ResourceManager.GetString("_プラバスタチンＮａ塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバスタチンナトリウム() As String
            Get
                Return ResourceManager.GetString("_プラバスタチンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバスタチンナトリウム塩() As String
            Get
                Return ResourceManager.GetString("_プラバスタチンナトリウム塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバスタン() As String
            Get
                Return ResourceManager.GetString("_プラバスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバチン() As String
            Get
                Return ResourceManager.GetString("_プラバチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバピーク() As String
            Get
                Return ResourceManager.GetString("_プラバピーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバメイト() As String
            Get
                Return ResourceManager.GetString("_プラバメイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラバロン() As String
            Get
                Return ResourceManager.GetString("_プラバロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラビタン() As String
            Get
                Return ResourceManager.GetString("_フラビタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラビタン注() As String
            Get
                Return ResourceManager.GetString("_フラビタン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラビタン点眼() As String
            Get
                Return ResourceManager.GetString("_フラビタン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラビタン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_フラビタン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラビックス() As String
            Get
                Return ResourceManager.GetString("_プラビックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラビンアデニンジヌクレオチド() As String
            Get
                Return ResourceManager.GetString("_フラビンアデニンジヌクレオチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラベリック() As String
            Get
                Return ResourceManager.GetString("_フラベリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラボキサート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フラボキサート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラボサート() As String
            Get
                Return ResourceManager.GetString("_フラボサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラボステン() As String
            Get
                Return ResourceManager.GetString("_フラボステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フラボネート() As String
            Get
                Return ResourceManager.GetString("_フラボネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラミール() As String
            Get
                Return ResourceManager.GetString("_プラミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラミペキソール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プラミペキソール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラミペキソール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_プラミペキソール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラメバン() As String
            Get
                Return ResourceManager.GetString("_プラメバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プララトレキサート三角() As String
            Get
                Return ResourceManager.GetString("_プララトレキサート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラリア皮下注() As String
            Get
                Return ResourceManager.GetString("_プラリア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラリドキシムヨウ化物() As String
            Get
                Return ResourceManager.GetString("_プラリドキシムヨウ化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プラルモレリン() As String
            Get
                Return ResourceManager.GetString("_プラルモレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フランカルボン酸フルチカゾン() As String
            Get
                Return ResourceManager.GetString("_フランカルボン酸フルチカゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フランカルボン酸モメタゾン() As String
            Get
                Return ResourceManager.GetString("_フランカルボン酸モメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プランサス() As String
            Get
                Return ResourceManager.GetString("_プランサス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フランセチンＴパウダー() As String
            Get
                Return ResourceManager.GetString("_フランセチンＴパウダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プランドフェン() As String
            Get
                Return ResourceManager.GetString("_プランドフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フランドル() As String
            Get
                Return ResourceManager.GetString("_フランドル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プランルカスト() As String
            Get
                Return ResourceManager.GetString("_プランルカスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _プランルカスト水和物() As String
            Get
                Return ResourceManager.GetString("_プランルカスト水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブリージン() As String
            Get
                Return ResourceManager.GetString("_ブリージン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブリーバラセタム() As String
            Get
                Return ResourceManager.GetString("_ブリーバラセタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブリィビアクト() As String
            Get
                Return ResourceManager.GetString("_ブリィビアクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブリィビアクト静注() As String
            Get
                Return ResourceManager.GetString("_ブリィビアクト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _フリウェル配合() As String
            Get
                Return ResourceManager.GetString("_フリウェル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブリカニール() As String
            Get
                Return ResourceManager.GetString("_ブリカニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ブリカニール皮下注() As String
            Get
                Return ResourceManager.GetString("_ブリカニール皮下注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
