Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ボンアルファクリーム() As String
            Get
                Return ResourceManager.GetString("_ボンアルファクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンアルファハイローション() As String
            Get
                Return ResourceManager.GetString("_ボンアルファハイローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンアルファハイ軟膏() As String
            Get
                Return ResourceManager.GetString("_ボンアルファハイ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンアルファローション() As String
            Get
                Return ResourceManager.GetString("_ボンアルファローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンアルファ軟膏() As String
            Get
                Return ResourceManager.GetString("_ボンアルファ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンゾール() As String
            Get
                Return ResourceManager.GetString("_ボンゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ポンタール() As String
            Get
                Return ResourceManager.GetString("_ポンタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンビバ() As String
            Get
                Return ResourceManager.GetString("_ボンビバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンビバ静注() As String
            Get
                Return ResourceManager.GetString("_ボンビバ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンフェナック坐剤() As String
            Get
                Return ResourceManager.GetString("_ボンフェナック坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ボンベンディ静注() As String
            Get
                Return ResourceManager.GetString("_ボンベンディ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーカイン注() As String
            Get
                Return ResourceManager.GetString("_マーカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーグレイド() As String
            Get
                Return ResourceManager.GetString("_マーグレイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーゲノール() As String
            Get
                Return ResourceManager.GetString("_マーゲノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーズレン配合() As String
            Get
                Return ResourceManager.GetString("_マーズレン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーデュオックス軟膏() As String
            Get
                Return ResourceManager.GetString("_マーデュオックス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーベロン() As String
            Get
                Return ResourceManager.GetString("_マーベロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーヨン() As String
            Get
                Return ResourceManager.GetString("_マーヨン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーレッジ懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_マーレッジ懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マーロックス懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_マーロックス懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイアロンクリーム() As String
            Get
                Return ResourceManager.GetString("_マイアロンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイアロンローション() As String
            Get
                Return ResourceManager.GetString("_マイアロンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイアロン軟膏() As String
            Get
                Return ResourceManager.GetString("_マイアロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイオザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("_マイオザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイカサール() As String
            Get
                Return ResourceManager.GetString("_マイカサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイコスポールクリーム() As String
            Get
                Return ResourceManager.GetString("_マイコスポールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイコスポール外用液() As String
            Get
                Return ResourceManager.GetString("_マイコスポール外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイコゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_マイコゾールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイザークリーム() As String
            Get
                Return ResourceManager.GetString("_マイザークリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイザー軟膏() As String
            Get
                Return ResourceManager.GetString("_マイザー軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイスタン() As String
            Get
                Return ResourceManager.GetString("_マイスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイスリー() As String
            Get
                Return ResourceManager.GetString("_マイスリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイセラ() As String
            Get
                Return ResourceManager.GetString("_マイセラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイテラーゼ() As String
            Get
                Return ResourceManager.GetString("_マイテラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイトジン() As String
            Get
                Return ResourceManager.GetString("_マイトジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイトマイシンC() As String
            Get
                Return ResourceManager.GetString("_マイトマイシンC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイトマイシン注用三角() As String
            Get
                Return ResourceManager.GetString("_マイトマイシン注用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイトマイシン眼科外用() As String
            Get
                Return ResourceManager.GetString("_マイトマイシン眼科外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイバスタン() As String
            Get
                Return ResourceManager.GetString("_マイバスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイピリン点眼() As String
            Get
                Return ResourceManager.GetString("_マイピリン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイリー点鼻() As String
            Get
                Return ResourceManager.GetString("_マイリー点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイロターグ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_マイロターグ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マイロニン() As String
            Get
                Return ResourceManager.GetString("_マイロニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マインベース() As String
            Get
                Return ResourceManager.GetString("_マインベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マヴィレット配合() As String
            Get
                Return ResourceManager.GetString("_マヴィレット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マオウトウ麻黄湯() As String
            Get
                Return ResourceManager.GetString("_マオウトウ麻黄湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マオウブシサイシントウ麻黄附子細辛湯() As String
            Get
                Return ResourceManager.GetString("_マオウブシサイシントウ麻黄附子細辛湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マオウ麻黄() As String
            Get
                Return ResourceManager.GetString("_マオウ麻黄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マオリード() As String
            Get
                Return ResourceManager.GetString("_マオリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マカシーＡ() As String
            Get
                Return ResourceManager.GetString("_マカシーＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マキサカルシトール() As String
            Get
                Return ResourceManager.GetString("_マキサカルシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マキサカルシトール軟膏() As String
            Get
                Return ResourceManager.GetString("_マキサカルシトール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マキサカルシトール静注() As String
            Get
                Return ResourceManager.GetString("_マキサカルシトール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マキシデックス懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("_マキシデックス懸濁性点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マキョウカンセキトウ麻杏甘石湯() As String
            Get
                Return ResourceManager.GetString("_マキョウカンセキトウ麻杏甘石湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マキョウヨクカントウ麻杏薏甘湯() As String
            Get
                Return ResourceManager.GetString("_マキョウヨクカントウ麻杏薏甘湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マグコロール() As String
            Get
                Return ResourceManager.GetString("_マグコロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マクサルト() As String
            Get
                Return ResourceManager.GetString("_マクサルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マグセント注() As String
            Get
                Return ResourceManager.GetString("_マグセント注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マグテクトＵ() As String
            Get
                Return ResourceManager.GetString("_マグテクトＵ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マグテクト配合内服() As String
            Get
                Return ResourceManager.GetString("_マグテクト配合内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マグミット() As String
            Get
                Return ResourceManager.GetString("_マグミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マグラックス() As String
            Get
                Return ResourceManager.GetString("_マグラックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マクロゴール４０００() As String
            Get
                Return ResourceManager.GetString("_マクロゴール４０００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マゴチフェン() As String
            Get
                Return ResourceManager.GetString("_マゴチフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マゴチフェン点眼() As String
            Get
                Return ResourceManager.GetString("_マゴチフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マゴチフェン点鼻() As String
            Get
                Return ResourceManager.GetString("_マゴチフェン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マゴチミン() As String
            Get
                Return ResourceManager.GetString("_マゴチミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マゴチラスト() As String
            Get
                Return ResourceManager.GetString("_マゴチラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マゴチロン() As String
            Get
                Return ResourceManager.GetString("_マゴチロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マザチコール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_マザチコール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マサトン() As String
            Get
                Return ResourceManager.GetString("_マサトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マシテンタン() As String
            Get
                Return ResourceManager.GetString("_マシテンタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マシテンタンタダラフィル() As String
            Get
                Return ResourceManager.GetString("_マシテンタンタダラフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マシニンガン麻子仁丸() As String
            Get
                Return ResourceManager.GetString("_マシニンガン麻子仁丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マシニン麻子仁() As String
            Get
                Return ResourceManager.GetString("_マシニン麻子仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マジンドール() As String
            Get
                Return ResourceManager.GetString("_マジンドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マスーレッド() As String
            Get
                Return ResourceManager.GetString("_マスーレッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マストリック() As String
            Get
                Return ResourceManager.GetString("_マストリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マスブロン注() As String
            Get
                Return ResourceManager.GetString("_マスブロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マスレチン() As String
            Get
                Return ResourceManager.GetString("_マスレチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マズレニンガーグル() As String
            Get
                Return ResourceManager.GetString("_マズレニンガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マックターゼ() As String
            Get
                Return ResourceManager.GetString("_マックターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マックターゼ配合錠() As String
            Get
                Return ResourceManager.GetString("_マックターゼ配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マックメット懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_マックメット懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マドカロン() As String
            Get
                Return ResourceManager.GetString("_マドカロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マドパー配合() As String
            Get
                Return ResourceManager.GetString("_マドパー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マナミンＧＡ配合() As String
            Get
                Return ResourceManager.GetString("_マナミンＧＡ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マナミンＴＭ散() As String
            Get
                Return ResourceManager.GetString("_マナミンＴＭ散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マニカロット() As String
            Get
                Return ResourceManager.GetString("_マニカロット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マニジップ() As String
            Get
                Return ResourceManager.GetString("_マニジップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_マニジピン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マニジロット() As String
            Get
                Return ResourceManager.GetString("_マニジロット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マハディクリーム() As String
            Get
                Return ResourceManager.GetString("_マハディクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マハディ外用液() As String
            Get
                Return ResourceManager.GetString("_マハディ外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マハディ軟膏() As String
            Get
                Return ResourceManager.GetString("_マハディ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マブキャンパス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_マブキャンパス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マブリン三角() As String
            Get
                Return ResourceManager.GetString("_マブリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マプロチリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_マプロチリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マプロミール() As String
            Get
                Return ResourceManager.GetString("_マプロミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _まむし抗毒素() As String
            Get
                Return ResourceManager.GetString("_まむし抗毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マラビロク() As String
            Get
                Return ResourceManager.GetString("_マラビロク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マラロン配合() As String
            Get
                Return ResourceManager.GetString("_マラロン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マリオットン点眼() As String
            Get
                Return ResourceManager.GetString("_マリオットン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マリキナ配合顆粒() As String
            Get
                Return ResourceManager.GetString("_マリキナ配合顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マリゼブ() As String
            Get
                Return ResourceManager.GetString("_マリゼブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マリバビル() As String
            Get
                Return ResourceManager.GetString("_マリバビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マリレオンＮ() As String
            Get
                Return ResourceManager.GetString("_マリレオンＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マリンゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_マリンゾールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルイシラクトミン() As String
            Get
                Return ResourceManager.GetString("_マルイシラクトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルスチン() As String
            Get
                Return ResourceManager.GetString("_マルスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルタミン注() As String
            Get
                Return ResourceManager.GetString("_マルタミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルチネス() As String
            Get
                Return ResourceManager.GetString("_マルチネス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルツエキス() As String
            Get
                Return ResourceManager.GetString("_マルツエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルツエキス分包() As String
            Get
                Return ResourceManager.GetString("_マルツエキス分包", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルトース水和物() As String
            Get
                Return ResourceManager.GetString("_マルトース水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルトス輸液() As String
            Get
                Return ResourceManager.GetString("_マルトス輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルファ配合() As String
            Get
                Return ResourceManager.GetString("_マルファ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マルペリス懸濁内服用() As String
            Get
                Return ResourceManager.GetString("_マルペリス懸濁内服用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸イルソグラジン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸イルソグラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸インダカテロール() As String
            Get
                Return ResourceManager.GetString("_マレイン酸インダカテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸インダカテロールグリコピロニウム臭化物() As String
            Get
                Return ResourceManager.GetString("_マレイン酸インダカテロールグリコピロニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸エナラプリル() As String
            Get
                Return ResourceManager.GetString("_マレイン酸エナラプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸クロルフェニラミン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸クロルフェニラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸セチプチリン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸セチプチリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸チモロール() As String
            Get
                Return ResourceManager.GetString("_マレイン酸チモロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸チモロールタフルプロスト() As String
            Get
                Return ResourceManager.GetString("_マレイン酸チモロールタフルプロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸チモロールタフルプロストブリンゾラミド() As String
            Get
                Return ResourceManager.GetString("_マレイン酸チモロールタフルプロストブリンゾラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸トリフロペラジン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸トリフロペラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸トリミプラミン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸トリミプラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸トリメブチン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸トリメブチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸フルボキサミン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸フルボキサミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸プログルメタシン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸プログルメタシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸プロクロルペラジン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸プロクロルペラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸メチルエルゴメトリン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸メチルエルゴメトリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレイン酸レボメプロマジン() As String
            Get
                Return ResourceManager.GetString("_マレイン酸レボメプロマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレラミン() As String
            Get
                Return ResourceManager.GetString("_マレラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マレルミンＦ() As String
            Get
                Return ResourceManager.GetString("_マレルミンＦ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マロゲン() As String
            Get
                Return ResourceManager.GetString("_マロゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マロチラート() As String
            Get
                Return ResourceManager.GetString("_マロチラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マロメール点眼() As String
            Get
                Return ResourceManager.GetString("_マロメール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マンジャロ皮下注() As String
            Get
                Return ResourceManager.GetString("_マンジャロ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マンニットT注() As String
            Get
                Return ResourceManager.GetString("_マンニットT注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マンニットールS注射液() As String
            Get
                Return ResourceManager.GetString("_マンニットールS注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _マンニットール注射液() As String
            Get
                Return ResourceManager.GetString("_マンニットール注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミアンセリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ミアンセリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミールビック() As String
            Get
                Return ResourceManager.GetString("_ミールビック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミールビックⅡ() As String
            Get
                Return ResourceManager.GetString("_ミールビックⅡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオカーム() As String
            Get
                Return ResourceManager.GetString("_ミオカーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオカルジー() As String
            Get
                Return ResourceManager.GetString("_ミオカルジー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオコールスプレー() As String
            Get
                Return ResourceManager.GetString("_ミオコールスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオナール() As String
            Get
                Return ResourceManager.GetString("_ミオナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオナゼリン() As String
            Get
                Return ResourceManager.GetString("_ミオナゼリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオナベース() As String
            Get
                Return ResourceManager.GetString("_ミオナベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオピン点眼() As String
            Get
                Return ResourceManager.GetString("_ミオピン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオペリゾン() As String
            Get
                Return ResourceManager.GetString("_ミオペリゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミオリラーク() As String
            Get
                Return ResourceManager.GetString("_ミオリラーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミガーラスタット塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ミガーラスタット塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカトリオ配合() As String
            Get
                Return ResourceManager.GetString("_ミカトリオ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカファンギンNa点滴静注() As String
            Get
                Return ResourceManager.GetString("_ミカファンギンNa点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカファンギンナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ミカファンギンナトリウム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカムロ配合() As String
            Get
                Return ResourceManager.GetString("_ミカムロ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカメタンクリーム() As String
            Get
                Return ResourceManager.GetString("_ミカメタンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカメタン坐剤() As String
            Get
                Return ResourceManager.GetString("_ミカメタン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミカルディス() As String
            Get
                Return ResourceManager.GetString("_ミカルディス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミキシッド輸液() As String
            Get
                Return ResourceManager.GetString("_ミキシッド輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミグシス() As String
            Get
                Return ResourceManager.GetString("_ミグシス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミクトノーム() As String
            Get
                Return ResourceManager.GetString("_ミクトノーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミグリステン() As String
            Get
                Return ResourceManager.GetString("_ミグリステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミグリトール() As String
            Get
                Return ResourceManager.GetString("_ミグリトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミグルスタット() As String
            Get
                Return ResourceManager.GetString("_ミグルスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミグレニン() As String
            Get
                Return ResourceManager.GetString("_ミグレニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミケラン() As String
            Get
                Return ResourceManager.GetString("_ミケラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミケランLA() As String
            Get
                Return ResourceManager.GetString("_ミケランLA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミケラン点眼() As String
            Get
                Return ResourceManager.GetString("_ミケラン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミケルナ配合点眼() As String
            Get
                Return ResourceManager.GetString("_ミケルナ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミコシスト() As String
            Get
                Return ResourceManager.GetString("_ミコシスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミコナゾール() As String
            Get
                Return ResourceManager.GetString("_ミコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミコナゾール硝酸塩クリーム() As String
            Get
                Return ResourceManager.GetString("_ミコナゾール硝酸塩クリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミコフェノール酸モフェチル() As String
            Get
                Return ResourceManager.GetString("_ミコフェノール酸モフェチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミコブティン() As String
            Get
                Return ResourceManager.GetString("_ミコブティン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミコンビ配合() As String
            Get
                Return ResourceManager.GetString("_ミコンビ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミゼロン配合() As String
            Get
                Return ResourceManager.GetString("_ミゼロン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミソプロストール() As String
            Get
                Return ResourceManager.GetString("_ミソプロストール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミゾリビン() As String
            Get
                Return ResourceManager.GetString("_ミゾリビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミダゾラム() As String
            Get
                Return ResourceManager.GetString("_ミダゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミダゾラム注() As String
            Get
                Return ResourceManager.GetString("_ミダゾラム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタチーム() As String
            Get
                Return ResourceManager.GetString("_ミタチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタトニン() As String
            Get
                Return ResourceManager.GetString("_ミタトニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタトニン点眼() As String
            Get
                Return ResourceManager.GetString("_ミタトニン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタピラリン() As String
            Get
                Return ResourceManager.GetString("_ミタピラリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミダフレッサ静注() As String
            Get
                Return ResourceManager.GetString("_ミダフレッサ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタポップ() As String
            Get
                Return ResourceManager.GetString("_ミタポップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタヤク点眼() As String
            Get
                Return ResourceManager.GetString("_ミタヤク点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタヤク点鼻() As String
            Get
                Return ResourceManager.GetString("_ミタヤク点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミタンＢ２() As String
            Get
                Return ResourceManager.GetString("_ミタンＢ２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミチーガ皮下注() As String
            Get
                Return ResourceManager.GetString("_ミチーガ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミチグリニドＣａ() As String
            Get
                Return ResourceManager.GetString("_ミチグリニドＣａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミチグリニドカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_ミチグリニドカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミチグリニドカルシウム水和物ボグリボース() As String
            Get
                Return ResourceManager.GetString("_ミチグリニドカルシウム水和物ボグリボース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミッドペリック腹膜透析液() As String
            Get
                Return ResourceManager.GetString("_ミッドペリック腹膜透析液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミティキュアダニ舌下() As String
            Get
                Return ResourceManager.GetString("_ミティキュアダニ舌下", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミデナールＬ() As String
            Get
                Return ResourceManager.GetString("_ミデナールＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミトキサントロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ミトキサントロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミトタン三角() As String
            Get
                Return ResourceManager.GetString("_ミトタン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミドドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ミドドリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミドリン点眼() As String
            Get
                Return ResourceManager.GetString("_ミドリン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミドレフリンＰ点眼() As String
            Get
                Return ResourceManager.GetString("_ミドレフリンＰ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミニトロテープ() As String
            Get
                Return ResourceManager.GetString("_ミニトロテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミニプラノール() As String
            Get
                Return ResourceManager.GetString("_ミニプラノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミニプレス() As String
            Get
                Return ResourceManager.GetString("_ミニプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミニリンメルト() As String
            Get
                Return ResourceManager.GetString("_ミニリンメルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミネブロ() As String
            Get
                Return ResourceManager.GetString("_ミネブロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノアレ() As String
            Get
                Return ResourceManager.GetString("_ミノアレ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ミノサイクリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノサイクリン塩酸塩歯科用軟膏() As String
            Get
                Return ResourceManager.GetString("_ミノサイクリン塩酸塩歯科用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノサイクリン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_ミノサイクリン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノトーワ() As String
            Get
                Return ResourceManager.GetString("_ミノトーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノドロン酸() As String
            Get
                Return ResourceManager.GetString("_ミノドロン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ミノドロン酸水和物() As String
            Get
                Return ResourceManager.GetString("_ミノドロン酸水和物", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
