Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  &lt;_ジャクスタピッド&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャクスタピッド() As String
            Get
                Return ResourceManager.GetString("_ジャクスタピッド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シャクヤクカンゾウトウ芍薬甘草湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シャクヤクカンゾウトウ芍薬甘草湯() As String
            Get
                Return ResourceManager.GetString("_シャクヤクカンゾウトウ芍薬甘草湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シャクヤクカンゾウブシトウ芍薬甘草附子湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シャクヤクカンゾウブシトウ芍薬甘草附子湯() As String
            Get
                Return ResourceManager.GetString("_シャクヤクカンゾウブシトウ芍薬甘草附子湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シャクヤク芍薬&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シャクヤク芍薬() As String
            Get
                Return ResourceManager.GetString("_シャクヤク芍薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シャゼンシ車前子&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シャゼンシ車前子() As String
            Get
                Return ResourceManager.GetString("_シャゼンシ車前子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シャゼンソウ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シャゼンソウ() As String
            Get
                Return ResourceManager.GetString("_シャゼンソウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シャゼンソウエキス&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シャゼンソウエキス() As String
            Get
                Return ResourceManager.GetString("_シャゼンソウエキス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジャックマール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャックマール() As String
            Get
                Return ResourceManager.GetString("_ジャックマール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジャディアンス&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャディアンス() As String
            Get
                Return ResourceManager.GetString("_ジャディアンス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジャドニュ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャドニュ() As String
            Get
                Return ResourceManager.GetString("_ジャドニュ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジャヌビア&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャヌビア() As String
            Get
                Return ResourceManager.GetString("_ジャヌビア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジャミール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャミール() As String
            Get
                Return ResourceManager.GetString("_ジャミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジャルカ配合&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジャルカ配合() As String
            Get
                Return ResourceManager.GetString("_ジャルカ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シュアポスト&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シュアポスト() As String
            Get
                Return ResourceManager.GetString("_シュアポスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シューアルミン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シューアルミン() As String
            Get
                Return ResourceManager.GetString("_シューアルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジュウゼンタイホトウ十全大補湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジュウゼンタイホトウ十全大補湯() As String
            Get
                Return ResourceManager.GetString("_ジュウゼンタイホトウ十全大補湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジュウミハイドクトウ十味敗毒湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジュウミハイドクトウ十味敗毒湯() As String
            Get
                Return ResourceManager.GetString("_ジュウミハイドクトウ十味敗毒湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シュクシャ縮砂&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シュクシャ縮砂() As String
            Get
                Return ResourceManager.GetString("_シュクシャ縮砂", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シュプレース&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シュプレース() As String
            Get
                Return ResourceManager.GetString("_シュプレース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シュランダー&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シュランダー() As String
            Get
                Return ResourceManager.GetString("_シュランダー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジュリナ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジュリナ() As String
            Get
                Return ResourceManager.GetString("_ジュリナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジュンチョウトウ潤腸湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジュンチョウトウ潤腸湯() As String
            Get
                Return ResourceManager.GetString("_ジュンチョウトウ潤腸湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シュンレンカ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シュンレンカ() As String
            Get
                Return ResourceManager.GetString("_シュンレンカ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シュンレンカ皮下注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シュンレンカ皮下注() As String
            Get
                Return ResourceManager.GetString("_シュンレンカ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジョイクル関節注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジョイクル関節注() As String
            Get
                Return ResourceManager.GetString("_ジョイクル関節注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウキョウ生姜&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウキョウ生姜() As String
            Get
                Return ResourceManager.GetString("_ショウキョウ生姜", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウケンチュウトウ小建中湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウケンチュウトウ小建中湯() As String
            Get
                Return ResourceManager.GetString("_ショウケンチュウトウ小建中湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウサイコトウカキキョウセッコウ小柴胡湯加桔梗石膏&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウサイコトウカキキョウセッコウ小柴胡湯加桔梗石膏() As String
            Get
                Return ResourceManager.GetString("_ショウサイコトウカキキョウセッコウ小柴胡湯加桔梗石膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウサイコトウ小柴胡湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウサイコトウ小柴胡湯() As String
            Get
                Return ResourceManager.GetString("_ショウサイコトウ小柴胡湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウセイリュウトウ小青竜湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウセイリュウトウ小青竜湯() As String
            Get
                Return ResourceManager.GetString("_ショウセイリュウトウ小青竜湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウハンゲカブクリョウトウ小半夏加茯苓湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウハンゲカブクリョウトウ小半夏加茯苓湯() As String
            Get
                Return ResourceManager.GetString("_ショウハンゲカブクリョウトウ小半夏加茯苓湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウフウサン消風散&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウフウサン消風散() As String
            Get
                Return ResourceManager.GetString("_ショウフウサン消風散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウマカッコントウ升麻葛根湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウマカッコントウ升麻葛根湯() As String
            Get
                Return ResourceManager.GetString("_ショウマカッコントウ升麻葛根湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ショウマ升麻&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ショウマ升麻() As String
            Get
                Return ResourceManager.GetString("_ショウマ升麻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジョサマイ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジョサマイ() As String
            Get
                Return ResourceManager.GetString("_ジョサマイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジョサマイシン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジョサマイシン() As String
            Get
                Return ResourceManager.GetString("_ジョサマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジョサマイシンプロピオン酸エステル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジョサマイシンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ジョサマイシンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シラザプリル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シラザプリル() As String
            Get
                Return ResourceManager.GetString("_シラザプリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シラザプリル水和物&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シラザプリル水和物() As String
            Get
                Return ResourceManager.GetString("_シラザプリル水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シラザベース&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シラザベース() As String
            Get
                Return ResourceManager.GetString("_シラザベース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジラゼアン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジラゼアン() As String
            Get
                Return ResourceManager.GetString("_ジラゼアン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジラゼプ塩酸塩&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジラゼプ塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ジラゼプ塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジラゼプ塩酸塩水和物&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジラゼプ塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ジラゼプ塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シリカミン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シリカミン() As String
            Get
                Return ResourceManager.GetString("_シリカミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルカーゼット&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルカーゼット() As String
            Get
                Return ResourceManager.GetString("_シルカーゼット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルガード9水性懸濁筋注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルガード9水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("_シルガード9水性懸濁筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルコニウムシクロケイ酸ナトリウム水和物&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルコニウムシクロケイ酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ジルコニウムシクロケイ酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルコプランナトリウム&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルコプランナトリウム() As String
            Get
                Return ResourceManager.GetString("_ジルコプランナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルスタンＬ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルスタンＬ() As String
            Get
                Return ResourceManager.GetString("_ジルスタンＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルダザック&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルダザック() As String
            Get
                Return ResourceManager.GetString("_ジルダザック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルチアゼム塩酸塩&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルチアゼム塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ジルチアゼム塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルチアゼム塩酸塩注射用&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルチアゼム塩酸塩注射用() As String
            Get
                Return ResourceManager.GetString("_ジルチアゼム塩酸塩注射用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルテック&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルテック() As String
            Get
                Return ResourceManager.GetString("_ジルテック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルデナフィル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルデナフィル() As String
            Get
                Return ResourceManager.GetString("_シルデナフィル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルデナフィルクエン酸塩&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルデナフィルクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_シルデナフィルクエン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルニジピン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルニジピン() As String
            Get
                Return ResourceManager.GetString("_シルニジピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルビスク皮下注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルビスク皮下注() As String
            Get
                Return ResourceManager.GetString("_ジルビスク皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルビノール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルビノール() As String
            Get
                Return ResourceManager.GetString("_シルビノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルベイト&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルベイト() As String
            Get
                Return ResourceManager.GetString("_ジルベイト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シルベラン軟膏&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シルベラン軟膏() As String
            Get
                Return ResourceManager.GetString("_シルベラン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルペンダー&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルペンダー() As String
            Get
                Return ResourceManager.GetString("_ジルペンダー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジルムロ配合&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジルムロ配合() As String
            Get
                Return ResourceManager.GetString("_ジルムロ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シレイトウ四苓湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シレイトウ四苓湯() As String
            Get
                Return ResourceManager.GetString("_シレイトウ四苓湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジレニア&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジレニア() As String
            Get
                Return ResourceManager.GetString("_ジレニア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロシナミン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロシナミン() As String
            Get
                Return ResourceManager.GetString("_シロシナミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロスタゾール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロスタゾール() As String
            Get
                Return ResourceManager.GetString("_シロスタゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロステート&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロステート() As String
            Get
                Return ResourceManager.GetString("_シロステート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロスレット内服&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロスレット内服() As String
            Get
                Return ResourceManager.GetString("_シロスレット内服", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロドシン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロドシン() As String
            Get
                Return ResourceManager.GetString("_シロドシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロバスチン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロバスチン() As String
            Get
                Return ResourceManager.GetString("_シロバスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シロリムス&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シロリムス() As String
            Get
                Return ResourceManager.GetString("_シロリムス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンイセイハイトウ辛夷清肺湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンイセイハイトウ辛夷清肺湯() As String
            Get
                Return ResourceManager.GetString("_シンイセイハイトウ辛夷清肺湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンイ辛夷&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンイ辛夷() As String
            Get
                Return ResourceManager.GetString("_シンイ辛夷", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シングリックス筋注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シングリックス筋注() As String
            Get
                Return ResourceManager.GetString("_シングリックス筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンクル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンクル() As String
            Get
                Return ResourceManager.GetString("_シンクル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シングレア&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シングレア() As String
            Get
                Return ResourceManager.GetString("_シングレア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンスタチン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンスタチン() As String
            Get
                Return ResourceManager.GetString("_シンスタチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンセラキン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンセラキン() As String
            Get
                Return ResourceManager.GetString("_シンセラキン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンセロン三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンセロン三角() As String
            Get
                Return ResourceManager.GetString("_シンセロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジンソイン参蘇飲&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジンソイン参蘇飲() As String
            Get
                Return ResourceManager.GetString("_ジンソイン参蘇飲", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ジンタス&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ジンタス() As String
            Get
                Return ResourceManager.GetString("_ジンタス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンバスタチン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンバスタチン() As String
            Get
                Return ResourceManager.GetString("_シンバスタチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンバメルク&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンバメルク() As String
            Get
                Return ResourceManager.GetString("_シンバメルク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンビット静注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンビット静注() As String
            Get
                Return ResourceManager.GetString("_シンビット静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンピトウ神秘湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンピトウ神秘湯() As String
            Get
                Return ResourceManager.GetString("_シンピトウ神秘湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンフェーズＴ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンフェーズＴ() As String
            Get
                Return ResourceManager.GetString("_シンフェーズＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンブトウ真武湯&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンブトウ真武湯() As String
            Get
                Return ResourceManager.GetString("_シンブトウ真武湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンプラール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンプラール() As String
            Get
                Return ResourceManager.GetString("_シンプラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンベノン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンベノン() As String
            Get
                Return ResourceManager.GetString("_シンベノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンポニー皮下注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンポニー皮下注() As String
            Get
                Return ResourceManager.GetString("_シンポニー皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンメトレル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンメトレル() As String
            Get
                Return ResourceManager.GetString("_シンメトレル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンラック&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンラック() As String
            Get
                Return ResourceManager.GetString("_シンラック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_シンレスタール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _シンレスタール() As String
            Get
                Return ResourceManager.GetString("_シンレスタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スイニー&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スイニー() As String
            Get
                Return ResourceManager.GetString("_スイニー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スイムタール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スイムタール() As String
            Get
                Return ResourceManager.GetString("_スイムタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スイロリン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スイロリン() As String
            Get
                Return ResourceManager.GetString("_スイロリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スインプロイク三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スインプロイク三角() As String
            Get
                Return ResourceManager.GetString("_スインプロイク三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スーグラ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スーグラ() As String
            Get
                Return ResourceManager.GetString("_スーグラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スージャヌ配合&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スージャヌ配合() As String
            Get
                Return ResourceManager.GetString("_スージャヌ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スーテント三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スーテント三角() As String
            Get
                Return ResourceManager.GetString("_スーテント三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スープレン吸入麻酔液&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スープレン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("_スープレン吸入麻酔液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スールキット&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スールキット() As String
            Get
                Return ResourceManager.GetString("_スールキット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スオード&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スオード() As String
            Get
                Return ResourceManager.GetString("_スオード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スカイロン点鼻&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スカイロン点鼻() As String
            Get
                Return ResourceManager.GetString("_スカイロン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スカジロール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スカジロール() As String
            Get
                Return ResourceManager.GetString("_スカジロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スカノーゼリン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スカノーゼリン() As String
            Get
                Return ResourceManager.GetString("_スカノーゼリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スカノーゼン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スカノーゼン() As String
            Get
                Return ResourceManager.GetString("_スカノーゼン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スカノーリン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スカノーリン() As String
            Get
                Return ResourceManager.GetString("_スカノーリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スガマデクス静注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スガマデクス静注() As String
            Get
                Return ResourceManager.GetString("_スガマデクス静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スカルナーゼ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スカルナーゼ() As String
            Get
                Return ResourceManager.GetString("_スカルナーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スキサメトニウム注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スキサメトニウム注() As String
            Get
                Return ResourceManager.GetString("_スキサメトニウム注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スキャンドネスト&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スキャンドネスト() As String
            Get
                Return ResourceManager.GetString("_スキャンドネスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スキリージ点滴静注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スキリージ点滴静注() As String
            Get
                Return ResourceManager.GetString("_スキリージ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スキリージ皮下注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スキリージ皮下注() As String
            Get
                Return ResourceManager.GetString("_スキリージ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スクエアキッズ皮下注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スクエアキッズ皮下注() As String
            Get
                Return ResourceManager.GetString("_スクエアキッズ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スクラルファート&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スクラルファート() As String
            Get
                Return ResourceManager.GetString("_スクラルファート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スクラルファート水和物&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スクラルファート水和物() As String
            Get
                Return ResourceManager.GetString("_スクラルファート水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スクリノール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スクリノール() As String
            Get
                Return ResourceManager.GetString("_スクリノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スクロオキシ水酸化鉄&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スクロオキシ水酸化鉄() As String
            Get
                Return ResourceManager.GetString("_スクロオキシ水酸化鉄", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スクロードパスタ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スクロードパスタ() As String
            Get
                Return ResourceManager.GetString("_スクロードパスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スコーウエ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スコーウエ() As String
            Get
                Return ResourceManager.GetString("_スコーウエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スズトロン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スズトロン() As String
            Get
                Return ResourceManager.GetString("_スズトロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スソクトコグアルファ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スソクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_スソクトコグアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スターシス&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スターシス() As String
            Get
                Return ResourceManager.GetString("_スターシス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタデルムクリーム&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタデルムクリーム() As String
            Get
                Return ResourceManager.GetString("_スタデルムクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタデルム軟膏&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタデルム軟膏() As String
            Get
                Return ResourceManager.GetString("_スタデルム軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタドルフ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタドルフ() As String
            Get
                Return ResourceManager.GetString("_スタドルフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタビント&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタビント() As String
            Get
                Return ResourceManager.GetString("_スタビント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタフルミン点眼&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタフルミン点眼() As String
            Get
                Return ResourceManager.GetString("_スタフルミン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタラシド三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタラシド三角() As String
            Get
                Return ResourceManager.GetString("_スタラシド三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタリビルド配合&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタリビルド配合() As String
            Get
                Return ResourceManager.GetString("_スタリビルド配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタレボ配合&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタレボ配合() As String
            Get
                Return ResourceManager.GetString("_スタレボ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スタンゾーム&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スタンゾーム() As String
            Get
                Return ResourceManager.GetString("_スタンゾーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチックゼノールＡ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチックゼノールＡ() As String
            Get
                Return ResourceManager.GetString("_スチックゼノールＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチバーガ三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチバーガ三角() As String
            Get
                Return ResourceManager.GetString("_スチバーガ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチブロンクリーム&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチブロンクリーム() As String
            Get
                Return ResourceManager.GetString("_スチブロンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチブロンローション&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチブロンローション() As String
            Get
                Return ResourceManager.GetString("_スチブロンローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチブロン軟膏&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチブロン軟膏() As String
            Get
                Return ResourceManager.GetString("_スチブロン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチムリマブ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチムリマブ() As String
            Get
                Return ResourceManager.GetString("_スチムリマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スチリペントール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スチリペントール() As String
            Get
                Return ResourceManager.GetString("_スチリペントール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステアコール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステアコール() As String
            Get
                Return ResourceManager.GetString("_ステアコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステアリン酸エリスロマイシン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステアリン酸エリスロマイシン() As String
            Get
                Return ResourceManager.GetString("_ステアリン酸エリスロマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステイバンパップ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステイバンパップ() As String
            Get
                Return ResourceManager.GetString("_ステイバンパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステーブラ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステーブラ() As String
            Get
                Return ResourceManager.GetString("_ステーブラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステボロニン点滴静注三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステボロニン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ステボロニン点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステラーラ注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステラーラ注() As String
            Get
                Return ResourceManager.GetString("_ステラーラ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステリネブクロモリン吸入液&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステリネブクロモリン吸入液() As String
            Get
                Return ResourceManager.GetString("_ステリネブクロモリン吸入液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステルイズ水性懸濁筋注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステルイズ水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("_ステルイズ水性懸濁筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステロジン三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステロジン三角() As String
            Get
                Return ResourceManager.GetString("_ステロジン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステロネマ注腸&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステロネマ注腸() As String
            Get
                Return ResourceManager.GetString("_ステロネマ注腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ステンベルガー&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ステンベルガー() As String
            Get
                Return ResourceManager.GetString("_ステンベルガー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストガー&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストガー() As String
            Get
                Return ResourceManager.GetString("_ストガー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストックリン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストックリン() As String
            Get
                Return ResourceManager.GetString("_ストックリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストバニール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストバニール() As String
            Get
                Return ResourceManager.GetString("_ストバニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストブラン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストブラン() As String
            Get
                Return ResourceManager.GetString("_ストブラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストマゼピン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストマゼピン() As String
            Get
                Return ResourceManager.GetString("_ストマゼピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストマチジン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストマチジン() As String
            Get
                Return ResourceManager.GetString("_ストマチジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストマルコン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストマルコン() As String
            Get
                Return ResourceManager.GetString("_ストマルコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストミラーゼ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストミラーゼ() As String
            Get
                Return ResourceManager.GetString("_ストミラーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストミンＡ配合&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストミンＡ配合() As String
            Get
                Return ResourceManager.GetString("_ストミンＡ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストメリンＤ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストメリンＤ() As String
            Get
                Return ResourceManager.GetString("_ストメリンＤ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストラテラ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストラテラ() As String
            Get
                Return ResourceManager.GetString("_ストラテラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストレプトゾシン三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストレプトゾシン三角() As String
            Get
                Return ResourceManager.GetString("_ストレプトゾシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストレプトマイシン硫酸塩注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストレプトマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_ストレプトマイシン硫酸塩注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストレンジック皮下注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストレンジック皮下注() As String
            Get
                Return ResourceManager.GetString("_ストレンジック皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストローク&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストローク() As String
            Get
                Return ResourceManager.GetString("_ストローク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストロカイン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストロカイン() As String
            Get
                Return ResourceManager.GetString("_ストロカイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ストロメクトール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ストロメクトール() As String
            Get
                Return ResourceManager.GetString("_ストロメクトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スナイリン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スナイリン() As String
            Get
                Return ResourceManager.GetString("_スナイリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スニチニブリンゴ酸塩三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スニチニブリンゴ酸塩三角() As String
            Get
                Return ResourceManager.GetString("_スニチニブリンゴ酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スネリング&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スネリング() As String
            Get
                Return ResourceManager.GetString("_スネリング", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパイクバックス筋注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパイクバックス筋注() As String
            Get
                Return ResourceManager.GetString("_スパイクバックス筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパカール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパカール() As String
            Get
                Return ResourceManager.GetString("_スパカール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパクリット&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパクリット() As String
            Get
                Return ResourceManager.GetString("_スパクリット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパクロミン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパクロミン() As String
            Get
                Return ResourceManager.GetString("_スパクロミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパシオール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパシオール() As String
            Get
                Return ResourceManager.GetString("_スパシオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパトニン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパトニン() As String
            Get
                Return ResourceManager.GetString("_スパトニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スパニジン点滴静注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スパニジン点滴静注() As String
            Get
                Return ResourceManager.GetString("_スパニジン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピール膏M&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピール膏M() As String
            Get
                Return ResourceManager.GetString("_スピール膏M", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピオルトレスピマット&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピオルトレスピマット() As String
            Get
                Return ResourceManager.GetString("_スピオルトレスピマット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピペロン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピペロン() As String
            Get
                Return ResourceManager.GetString("_スピペロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピラクトン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピラクトン() As String
            Get
                Return ResourceManager.GetString("_スピラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピラゾンクリーム&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピラゾンクリーム() As String
            Get
                Return ResourceManager.GetString("_スピラゾンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピラゾンローション&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピラゾンローション() As String
            Get
                Return ResourceManager.GetString("_スピラゾンローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピラゾン軟膏&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピラゾン軟膏() As String
            Get
                Return ResourceManager.GetString("_スピラゾン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピラマイシン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピラマイシン() As String
            Get
                Return ResourceManager.GetString("_スピラマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピラマイシン酢酸エステル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピラマイシン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_スピラマイシン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピリーバレスピマット吸入&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピリーバレスピマット吸入() As String
            Get
                Return ResourceManager.GetString("_スピリーバレスピマット吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピリーバ吸入用&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピリーバ吸入用() As String
            Get
                Return ResourceManager.GetString("_スピリーバ吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピロノラクトン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピロノラクトン() As String
            Get
                Return ResourceManager.GetString("_スピロノラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピロピタン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピロピタン() As String
            Get
                Return ResourceManager.GetString("_スピロピタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピロペント&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピロペント() As String
            Get
                Return ResourceManager.GetString("_スピロペント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スピンラザ髄注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スピンラザ髄注() As String
            Get
                Return ResourceManager.GetString("_スピンラザ髄注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ズファジラン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ズファジラン() As String
            Get
                Return ResourceManager.GetString("_ズファジラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_ズファジラン筋注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ズファジラン筋注() As String
            Get
                Return ResourceManager.GetString("_ズファジラン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプデル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプデル() As String
            Get
                Return ResourceManager.GetString("_スプデル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプデル点眼&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプデル点眼() As String
            Get
                Return ResourceManager.GetString("_スプデル点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプデル点鼻&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプデル点鼻() As String
            Get
                Return ResourceManager.GetString("_スプデル点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプラタストトシル酸塩&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプラタストトシル酸塩() As String
            Get
                Return ResourceManager.GetString("_スプラタストトシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプラン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプラン() As String
            Get
                Return ResourceManager.GetString("_スプラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプリセル三角&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプリセル三角() As String
            Get
                Return ResourceManager.GetString("_スプリセル三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプレキュア点鼻&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプレキュア点鼻() As String
            Get
                Return ResourceManager.GetString("_スプレキュア点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプレンジール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプレンジール() As String
            Get
                Return ResourceManager.GetString("_スプレンジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプロール&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプロール() As String
            Get
                Return ResourceManager.GetString("_スプロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スプロフェン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スプロフェン() As String
            Get
                Return ResourceManager.GetString("_スプロフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スペクチノマイシン塩酸塩水和物&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スペクチノマイシン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_スペクチノマイシン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スペソリマブ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スペソリマブ() As String
            Get
                Return ResourceManager.GetString("_スペソリマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スベニールディスポ関節注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スベニールディスポ関節注() As String
            Get
                Return ResourceManager.GetString("_スベニールディスポ関節注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スペビゴ点滴静注&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スペビゴ点滴静注() As String
            Get
                Return ResourceManager.GetString("_スペビゴ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スペリア&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スペリア() As String
            Get
                Return ResourceManager.GetString("_スペリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スボレキサント&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スボレキサント() As String
            Get
                Return ResourceManager.GetString("_スボレキサント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スポンゼル&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スポンゼル() As String
            Get
                Return ResourceManager.GetString("_スポンゼル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スマイラフ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スマイラフ() As String
            Get
                Return ResourceManager.GetString("_スマイラフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スマトリプタン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スマトリプタン() As String
            Get
                Return ResourceManager.GetString("_スマトリプタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スマトリプタンコハク酸塩&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スマトリプタンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("_スマトリプタンコハク酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スマトリプタン内用&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スマトリプタン内用() As String
            Get
                Return ResourceManager.GetString("_スマトリプタン内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミスリンローション&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミスリンローション() As String
            Get
                Return ResourceManager.GetString("_スミスリンローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミドルミン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミドルミン() As String
            Get
                Return ResourceManager.GetString("_スミドルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミフェロン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミフェロン() As String
            Get
                Return ResourceManager.GetString("_スミフェロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミルスチック&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミルスチック() As String
            Get
                Return ResourceManager.GetString("_スミルスチック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミルテープ&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミルテープ() As String
            Get
                Return ResourceManager.GetString("_スミルテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミルローション&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミルローション() As String
            Get
                Return ResourceManager.GetString("_スミルローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スミル外用ポンプスプレー&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スミル外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("_スミル外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  &lt;_スラックシン&gt; に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _スラックシン() As String
            Get
                Return ResourceManager.GetString("_スラックシン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
