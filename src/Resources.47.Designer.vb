Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to ミヤリサンＷ.
        '''</summary>
        Friend ReadOnly Property ミヤリサンＷ() As String
            Get
                Return ResourceManager.GetString("ミヤリサンＷ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミヤリサン錠.
        '''</summary>
        Friend ReadOnly Property ミヤリサン錠() As String
            Get
                Return ResourceManager.GetString("ミヤリサン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミヤリッチ.
        '''</summary>
        Friend ReadOnly Property ミヤリッチ() As String
            Get
                Return ResourceManager.GetString("ミヤリッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルコデシロップ.
        '''</summary>
        Friend ReadOnly Property ミルコデシロップ() As String
            Get
                Return ResourceManager.GetString("ミルコデシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルコデ錠Ａ.
        '''</summary>
        Friend ReadOnly Property ミルコデ錠Ａ() As String
            Get
                Return ResourceManager.GetString("ミルコデ錠Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルマグＬＸ.
        '''</summary>
        Friend ReadOnly Property ミルマグＬＸ() As String
            Get
                Return ResourceManager.GetString("ミルマグＬＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルマグ内服液.
        '''</summary>
        Friend ReadOnly Property ミルマグ内服液() As String
            Get
                Return ResourceManager.GetString("ミルマグ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルマグ液.
        '''</summary>
        Friend ReadOnly Property ミルマグ液() As String
            Get
                Return ResourceManager.GetString("ミルマグ液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムクトレール.
        '''</summary>
        Friend ReadOnly Property ムクトレール() As String
            Get
                Return ResourceManager.GetString("ムクトレール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムヒＡＺ錠.
        '''</summary>
        Friend ReadOnly Property ムヒＡＺ錠() As String
            Get
                Return ResourceManager.GetString("ムヒＡＺ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムヒのこどもかぜシロップ.
        '''</summary>
        Friend ReadOnly Property ムヒのこどもかぜシロップ() As String
            Get
                Return ResourceManager.GetString("ムヒのこどもかぜシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムヒのこどもかぜ顆粒.
        '''</summary>
        Friend ReadOnly Property ムヒのこどもかぜ顆粒() As String
            Get
                Return ResourceManager.GetString("ムヒのこどもかぜ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムヒのこどもせきどめシロップＳ.
        '''</summary>
        Friend ReadOnly Property ムヒのこどもせきどめシロップＳ() As String
            Get
                Return ResourceManager.GetString("ムヒのこどもせきどめシロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムヒのこども解熱鎮痛顆粒.
        '''</summary>
        Friend ReadOnly Property ムヒのこども解熱鎮痛顆粒() As String
            Get
                Return ResourceManager.GetString("ムヒのこども解熱鎮痛顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムヒのこども鼻炎シロップＳ.
        '''</summary>
        Friend ReadOnly Property ムヒのこども鼻炎シロップＳ() As String
            Get
                Return ResourceManager.GetString("ムヒのこども鼻炎シロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メデスＳ.
        '''</summary>
        Friend ReadOnly Property メデスＳ() As String
            Get
                Return ResourceManager.GetString("メデスＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メリドンＥＶ.
        '''</summary>
        Friend ReadOnly Property メリドンＥＶ() As String
            Get
                Return ResourceManager.GetString("メリドンＥＶ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メリドンＩＢ.
        '''</summary>
        Friend ReadOnly Property メリドンＩＢ() As String
            Get
                Return ResourceManager.GetString("メリドンＩＢ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メルヂンゴールド.
        '''</summary>
        Friend ReadOnly Property メルヂンゴールド() As String
            Get
                Return ResourceManager.GetString("メルヂンゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メルレン.
        '''</summary>
        Friend ReadOnly Property メルレン() As String
            Get
                Return ResourceManager.GetString("メルレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンソレータムメディカルリップｂ.
        '''</summary>
        Friend ReadOnly Property メンソレータムメディカルリップｂ() As String
            Get
                Return ResourceManager.GetString("メンソレータムメディカルリップｂ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンソレータムメディカルリップｎｃ.
        '''</summary>
        Friend ReadOnly Property メンソレータムメディカルリップｎｃ() As String
            Get
                Return ResourceManager.GetString("メンソレータムメディカルリップｎｃ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンソレータムリシーナ坐剤Ａ.
        '''</summary>
        Friend ReadOnly Property メンソレータムリシーナ坐剤Ａ() As String
            Get
                Return ResourceManager.GetString("メンソレータムリシーナ坐剤Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンソレータムリシーナ注入軟膏Ａ.
        '''</summary>
        Friend ReadOnly Property メンソレータムリシーナ注入軟膏Ａ() As String
            Get
                Return ResourceManager.GetString("メンソレータムリシーナ注入軟膏Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンソレータムリシーナ軟膏Ａ.
        '''</summary>
        Friend ReadOnly Property メンソレータムリシーナ軟膏Ａ() As String
            Get
                Return ResourceManager.GetString("メンソレータムリシーナ軟膏Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モアリップ.
        '''</summary>
        Friend ReadOnly Property モアリップ() As String
            Get
                Return ResourceManager.GetString("モアリップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユースキンメディリップ.
        '''</summary>
        Friend ReadOnly Property ユースキンメディリップ() As String
            Get
                Return ResourceManager.GetString("ユースキンメディリップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユチーフ錠.
        '''</summary>
        Friend ReadOnly Property ユチーフ錠() As String
            Get
                Return ResourceManager.GetString("ユチーフ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニー.
        '''</summary>
        Friend ReadOnly Property ユニー() As String
            Get
                Return ResourceManager.GetString("ユニー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニペイン.
        '''</summary>
        Friend ReadOnly Property ユニペイン() As String
            Get
                Return ResourceManager.GetString("ユニペイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニペインＬ.
        '''</summary>
        Friend ReadOnly Property ユニペインＬ() As String
            Get
                Return ResourceManager.GetString("ユニペインＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユパエースプライムＢ２６.
        '''</summary>
        Friend ReadOnly Property ユパエースプライムＢ２６() As String
            Get
                Return ResourceManager.GetString("ユパエースプライムＢ２６", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユベラックス.
        '''</summary>
        Friend ReadOnly Property ユベラックス() As String
            Get
                Return ResourceManager.GetString("ユベラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリアンストップＡＥプラス.
        '''</summary>
        Friend ReadOnly Property ユリアンストップＡＥプラス() As String
            Get
                Return ResourceManager.GetString("ユリアンストップＡＥプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリガードＬ.
        '''</summary>
        Friend ReadOnly Property ユリガードＬ() As String
            Get
                Return ResourceManager.GetString("ユリガードＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリナール.
        '''</summary>
        Friend ReadOnly Property ユリナール() As String
            Get
                Return ResourceManager.GetString("ユリナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンゲオール３.
        '''</summary>
        Friend ReadOnly Property ユンゲオール３() As String
            Get
                Return ResourceManager.GetString("ユンゲオール３", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル1612ＥＸ.
        '''</summary>
        Friend ReadOnly Property ユンケル1612ＥＸ() As String
            Get
                Return ResourceManager.GetString("ユンケル1612ＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル1612液.
        '''</summary>
        Friend ReadOnly Property ユンケル1612液() As String
            Get
                Return ResourceManager.GetString("ユンケル1612液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルＢ１２アクティブ.
        '''</summary>
        Friend ReadOnly Property ユンケルＢ１２アクティブ() As String
            Get
                Return ResourceManager.GetString("ユンケルＢ１２アクティブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルＣ.
        '''</summary>
        Friend ReadOnly Property ユンケルＣ() As String
            Get
                Return ResourceManager.GetString("ユンケルＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルＤ.
        '''</summary>
        Friend ReadOnly Property ユンケルＤ() As String
            Get
                Return ResourceManager.GetString("ユンケルＤ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルＥＣ.
        '''</summary>
        Friend ReadOnly Property ユンケルＥＣ() As String
            Get
                Return ResourceManager.GetString("ユンケルＥＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルＥＣプラス.
        '''</summary>
        Friend ReadOnly Property ユンケルＥＣプラス() As String
            Get
                Return ResourceManager.GetString("ユンケルＥＣプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルスーパー黄帝液ＩＩα.
        '''</summary>
        Friend ReadOnly Property ユンケルスーパー黄帝液ＩＩα() As String
            Get
                Return ResourceManager.GetString("ユンケルスーパー黄帝液ＩＩα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルスター.
        '''</summary>
        Friend ReadOnly Property ユンケルスター() As String
            Get
                Return ResourceManager.GetString("ユンケルスター", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルファンティ.
        '''</summary>
        Friend ReadOnly Property ユンケルファンティ() As String
            Get
                Return ResourceManager.GetString("ユンケルファンティ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケルロイヤル黄帝.
        '''</summary>
        Friend ReadOnly Property ユンケルロイヤル黄帝() As String
            Get
                Return ResourceManager.GetString("ユンケルロイヤル黄帝", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝Ｄ.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝Ｄ() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝Ｄ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝Ｌ.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝Ｌ() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝Ｌ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝Ｌ４０ＤＣＦ.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝Ｌ４０ＤＣＦ() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝Ｌ４０ＤＣＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝ゴールド.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝ゴールド() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝ゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝ロイヤル.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝ロイヤル() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝ロイヤル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝ロイヤル２.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝ロイヤル２() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝ロイヤル２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝液.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝液() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝液４０.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝液４０() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝液４０", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝液ＤＣＦ.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝液ＤＣＦ() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝液ＤＣＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝液プレミアム.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝液プレミアム() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝液プレミアム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝顆粒.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝顆粒() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユンケル黄帝顆粒ＤＣＦ.
        '''</summary>
        Friend ReadOnly Property ユンケル黄帝顆粒ＤＣＦ() As String
            Get
                Return ResourceManager.GetString("ユンケル黄帝顆粒ＤＣＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨクイノーゲンＢＣ錠.
        '''</summary>
        Friend ReadOnly Property ヨクイノーゲンＢＣ錠() As String
            Get
                Return ResourceManager.GetString("ヨクイノーゲンＢＣ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨネール.
        '''</summary>
        Friend ReadOnly Property ヨネール() As String
            Get
                Return ResourceManager.GetString("ヨネール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクネクア.
        '''</summary>
        Friend ReadOnly Property ラクネクア() As String
            Get
                Return ResourceManager.GetString("ラクネクア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクリア.
        '''</summary>
        Friend ReadOnly Property ラクリア() As String
            Get
                Return ResourceManager.GetString("ラクリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラックル.
        '''</summary>
        Friend ReadOnly Property ラックル() As String
            Get
                Return ResourceManager.GetString("ラックル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラックル速溶錠.
        '''</summary>
        Friend ReadOnly Property ラックル速溶錠() As String
            Get
                Return ResourceManager.GetString("ラックル速溶錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラッパ整腸薬ＢＦ.
        '''</summary>
        Friend ReadOnly Property ラッパ整腸薬ＢＦ() As String
            Get
                Return ResourceManager.GetString("ラッパ整腸薬ＢＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラナンキュラスぢエース坐剤.
        '''</summary>
        Friend ReadOnly Property ラナンキュラスぢエース坐剤() As String
            Get
                Return ResourceManager.GetString("ラナンキュラスぢエース坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラナンキュラスぢエース軟膏.
        '''</summary>
        Friend ReadOnly Property ラナンキュラスぢエース軟膏() As String
            Get
                Return ResourceManager.GetString("ラナンキュラスぢエース軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラナンキュラスぢ坐剤Ａ.
        '''</summary>
        Friend ReadOnly Property ラナンキュラスぢ坐剤Ａ() As String
            Get
                Return ResourceManager.GetString("ラナンキュラスぢ坐剤Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラナンキュラスぢ軟膏Ａ.
        '''</summary>
        Friend ReadOnly Property ラナンキュラスぢ軟膏Ａ() As String
            Get
                Return ResourceManager.GetString("ラナンキュラスぢ軟膏Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラナンキュラス注入軟膏.
        '''</summary>
        Friend ReadOnly Property ラナンキュラス注入軟膏() As String
            Get
                Return ResourceManager.GetString("ラナンキュラス注入軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラフェルサ解熱鎮痛錠Ｂ.
        '''</summary>
        Friend ReadOnly Property ラフェルサ解熱鎮痛錠Ｂ() As String
            Get
                Return ResourceManager.GetString("ラフェルサ解熱鎮痛錠Ｂ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラレー.
        '''</summary>
        Friend ReadOnly Property ラレー() As String
            Get
                Return ResourceManager.GetString("ラレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リーザＬ.
        '''</summary>
        Friend ReadOnly Property リーザＬ() As String
            Get
                Return ResourceManager.GetString("リーザＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リゲイン３０００.
        '''</summary>
        Friend ReadOnly Property リゲイン３０００() As String
            Get
                Return ResourceManager.GetString("リゲイン３０００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リゲインＺＥＲＯ.
        '''</summary>
        Friend ReadOnly Property リゲインＺＥＲＯ() As String
            Get
                Return ResourceManager.GetString("リゲインＺＥＲＯ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リコリスゼンヤクエース.
        '''</summary>
        Friend ReadOnly Property リコリスゼンヤクエース() As String
            Get
                Return ResourceManager.GetString("リコリスゼンヤクエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リコリスゼンヤク小児用.
        '''</summary>
        Friend ReadOnly Property リコリスゼンヤク小児用() As String
            Get
                Return ResourceManager.GetString("リコリスゼンヤク小児用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リコリプラスエースａ.
        '''</summary>
        Friend ReadOnly Property リコリプラスエースａ() As String
            Get
                Return ResourceManager.GetString("リコリプラスエースａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポスミン.
        '''</summary>
        Friend ReadOnly Property リポスミン() As String
            Get
                Return ResourceManager.GetString("リポスミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタン１１ｓ.
        '''</summary>
        Friend ReadOnly Property リポビタン１１ｓ() As String
            Get
                Return ResourceManager.GetString("リポビタン１１ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタン８Ｒ.
        '''</summary>
        Friend ReadOnly Property リポビタン８Ｒ() As String
            Get
                Return ResourceManager.GetString("リポビタン８Ｒ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンＤ.
        '''</summary>
        Friend ReadOnly Property リポビタンＤ() As String
            Get
                Return ResourceManager.GetString("リポビタンＤ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンＤＰＲＯ.
        '''</summary>
        Friend ReadOnly Property リポビタンＤＰＲＯ() As String
            Get
                Return ResourceManager.GetString("リポビタンＤＰＲＯ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンＤＷ.
        '''</summary>
        Friend ReadOnly Property リポビタンＤＷ() As String
            Get
                Return ResourceManager.GetString("リポビタンＤＷ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンＤキッズ.
        '''</summary>
        Friend ReadOnly Property リポビタンＤキッズ() As String
            Get
                Return ResourceManager.GetString("リポビタンＤキッズ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンＤスーパー.
        '''</summary>
        Friend ReadOnly Property リポビタンＤスーパー() As String
            Get
                Return ResourceManager.GetString("リポビタンＤスーパー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンＤライト.
        '''</summary>
        Friend ReadOnly Property リポビタンＤライト() As String
            Get
                Return ResourceManager.GetString("リポビタンＤライト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンゴールドＸ.
        '''</summary>
        Friend ReadOnly Property リポビタンゴールドＸ() As String
            Get
                Return ResourceManager.GetString("リポビタンゴールドＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンノンカフェ.
        '''</summary>
        Friend ReadOnly Property リポビタンノンカフェ() As String
            Get
                Return ResourceManager.GetString("リポビタンノンカフェ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンファインＮ.
        '''</summary>
        Friend ReadOnly Property リポビタンファインＮ() As String
            Get
                Return ResourceManager.GetString("リポビタンファインＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンフィール.
        '''</summary>
        Friend ReadOnly Property リポビタンフィール() As String
            Get
                Return ResourceManager.GetString("リポビタンフィール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リポビタンフィールＮ.
        '''</summary>
        Friend ReadOnly Property リポビタンフィールＮ() As String
            Get
                Return ResourceManager.GetString("リポビタンフィールＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リングルアイビー.
        '''</summary>
        Friend ReadOnly Property リングルアイビー() As String
            Get
                Return ResourceManager.GetString("リングルアイビー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リングルアイビー２００.
        '''</summary>
        Friend ReadOnly Property リングルアイビー２００() As String
            Get
                Return ResourceManager.GetString("リングルアイビー２００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リングルアイビーα２００.
        '''</summary>
        Friend ReadOnly Property リングルアイビーα２００() As String
            Get
                Return ResourceManager.GetString("リングルアイビーα２００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リングルアイビー錠２００.
        '''</summary>
        Friend ReadOnly Property リングルアイビー錠２００() As String
            Get
                Return ResourceManager.GetString("リングルアイビー錠２００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to リングルアイビー錠α２００.
        '''</summary>
        Friend ReadOnly Property リングルアイビー錠α２００() As String
            Get
                Return ResourceManager.GetString("リングルアイビー錠α２００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルキノンエース錠ＥＸ.
        '''</summary>
        Friend ReadOnly Property ルキノンエース錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("ルキノンエース錠ＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルキノン解熱鎮痛薬.
        '''</summary>
        Friend ReadOnly Property ルキノン解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("ルキノン解熱鎮痛薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルナールｉ.
        '''</summary>
        Friend ReadOnly Property ルナールｉ() As String
            Get
                Return ResourceManager.GetString("ルナールｉ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルビーナ.
        '''</summary>
        Friend ReadOnly Property ルビーナ() As String
            Get
                Return ResourceManager.GetString("ルビーナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルミフェン.
        '''</summary>
        Friend ReadOnly Property ルミフェン() As String
            Get
                Return ResourceManager.GetString("ルミフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルアタックＥＸ.
        '''</summary>
        Friend ReadOnly Property ルルアタックＥＸ() As String
            Get
                Return ResourceManager.GetString("ルルアタックＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルアタックＦＸ.
        '''</summary>
        Friend ReadOnly Property ルルアタックＦＸ() As String
            Get
                Return ResourceManager.GetString("ルルアタックＦＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルアタックＮＸ.
        '''</summary>
        Friend ReadOnly Property ルルアタックＮＸ() As String
            Get
                Return ResourceManager.GetString("ルルアタックＮＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルうがい薬.
        '''</summary>
        Friend ReadOnly Property ルルうがい薬() As String
            Get
                Return ResourceManager.GetString("ルルうがい薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルカゼブロックＩＢ.
        '''</summary>
        Friend ReadOnly Property ルルカゼブロックＩＢ() As String
            Get
                Return ResourceManager.GetString("ルルカゼブロックＩＢ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルかぜ内服液.
        '''</summary>
        Friend ReadOnly Property ルルかぜ内服液() As String
            Get
                Return ResourceManager.GetString("ルルかぜ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルせき止めミニカプセル.
        '''</summary>
        Friend ReadOnly Property ルルせき止めミニカプセル() As String
            Get
                Return ResourceManager.GetString("ルルせき止めミニカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルのど飴ＤＸＧ.
        '''</summary>
        Friend ReadOnly Property ルルのど飴ＤＸＧ() As String
            Get
                Return ResourceManager.GetString("ルルのど飴ＤＸＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルのど飴ＯＲ.
        '''</summary>
        Friend ReadOnly Property ルルのど飴ＯＲ() As String
            Get
                Return ResourceManager.GetString("ルルのど飴ＯＲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルルメディカルドロップ.
        '''</summary>
        Friend ReadOnly Property ルルメディカルドロップ() As String
            Get
                Return ResourceManager.GetString("ルルメディカルドロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルル内服液麻黄湯.
        '''</summary>
        Friend ReadOnly Property ルル内服液麻黄湯() As String
            Get
                Return ResourceManager.GetString("ルル内服液麻黄湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ルル滋養内服液.
        '''</summary>
        Friend ReadOnly Property ルル滋養内服液() As String
            Get
                Return ResourceManager.GetString("ルル滋養内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レーケン錠.
        '''</summary>
        Friend ReadOnly Property レーケン錠() As String
            Get
                Return ResourceManager.GetString("レーケン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レオピンファイブ.
        '''</summary>
        Friend ReadOnly Property レオピンファイブ() As String
            Get
                Return ResourceManager.GetString("レオピンファイブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レオピンファイブキャブレットＳ.
        '''</summary>
        Friend ReadOnly Property レオピンファイブキャブレットＳ() As String
            Get
                Return ResourceManager.GetString("レオピンファイブキャブレットＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レオピンファイブネオ.
        '''</summary>
        Friend ReadOnly Property レオピンファイブネオ() As String
            Get
                Return ResourceManager.GetString("レオピンファイブネオ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レスタミンコーワ糖衣錠.
        '''</summary>
        Friend ReadOnly Property レスタミンコーワ糖衣錠() As String
            Get
                Return ResourceManager.GetString("レスタミンコーワ糖衣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レスフィーナ細粒分包.
        '''</summary>
        Friend ReadOnly Property レスフィーナ細粒分包() As String
            Get
                Return ResourceManager.GetString("レスフィーナ細粒分包", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レスラックＡ.
        '''</summary>
        Friend ReadOnly Property レスラックＡ() As String
            Get
                Return ResourceManager.GetString("レスラックＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レックＨ坐剤.
        '''</summary>
        Friend ReadOnly Property レックＨ坐剤() As String
            Get
                Return ResourceManager.GetString("レックＨ坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レックＳ坐剤.
        '''</summary>
        Friend ReadOnly Property レックＳ坐剤() As String
            Get
                Return ResourceManager.GetString("レックＳ坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レディガードコーワ.
        '''</summary>
        Friend ReadOnly Property レディガードコーワ() As String
            Get
                Return ResourceManager.GetString("レディガードコーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レナートＥＶ錠.
        '''</summary>
        Friend ReadOnly Property レナートＥＶ錠() As String
            Get
                Return ResourceManager.GetString("レナートＥＶ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レノビーゴ.
        '''</summary>
        Friend ReadOnly Property レノビーゴ() As String
            Get
                Return ResourceManager.GetString("レノビーゴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レバウルソ.
        '''</summary>
        Friend ReadOnly Property レバウルソ() As String
            Get
                Return ResourceManager.GetString("レバウルソ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レバコールＳ.
        '''</summary>
        Friend ReadOnly Property レバコールＳ() As String
            Get
                Return ResourceManager.GetString("レバコールＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to レビオ.
        '''</summary>
        Friend ReadOnly Property レビオ() As String
            Get
                Return ResourceManager.GetString("レビオ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロイマシンＡ.
        '''</summary>
        Friend ReadOnly Property ロイマシンＡ() As String
            Get
                Return ResourceManager.GetString("ロイマシンＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ローカスタＥＸ.
        '''</summary>
        Friend ReadOnly Property ローカスタＥＸ() As String
            Get
                Return ResourceManager.GetString("ローカスタＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ローシンＡ.
        '''</summary>
        Friend ReadOnly Property ローシンＡ() As String
            Get
                Return ResourceManager.GetString("ローシンＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロートアルガード鼻炎内服薬ゴールドＺ.
        '''</summary>
        Friend ReadOnly Property ロートアルガード鼻炎内服薬ゴールドＺ() As String
            Get
                Return ResourceManager.GetString("ロートアルガード鼻炎内服薬ゴールドＺ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロート防己黄耆湯錠ａ.
        '''</summary>
        Friend ReadOnly Property ロート防己黄耆湯錠ａ() As String
            Get
                Return ResourceManager.GetString("ロート防己黄耆湯錠ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソニンＳ.
        '''</summary>
        Friend ReadOnly Property ロキソニンＳ() As String
            Get
                Return ResourceManager.GetString("ロキソニンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソニンＳプラス.
        '''</summary>
        Friend ReadOnly Property ロキソニンＳプラス() As String
            Get
                Return ResourceManager.GetString("ロキソニンＳプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソニンＳプレミアム.
        '''</summary>
        Friend ReadOnly Property ロキソニンＳプレミアム() As String
            Get
                Return ResourceManager.GetString("ロキソニンＳプレミアム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェンＴ液.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェンＴ液() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンＴ液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェン錠ＡＸ.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェン錠ＡＸ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン錠ＡＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェン錠ＧＸ.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェン錠ＧＸ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン錠ＧＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェン錠ＪＧ.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェン錠ＪＧ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン錠ＪＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェン錠ＬＳ.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェン錠ＬＳ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン錠ＬＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェン錠Ｍ.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェン錠Ｍ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン錠Ｍ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロキソプロフェン錠クニヒロ.
        '''</summary>
        Friend ReadOnly Property ロキソプロフェン錠クニヒロ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン錠クニヒロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロコアップス錠.
        '''</summary>
        Friend ReadOnly Property ロコアップス錠() As String
            Get
                Return ResourceManager.GetString("ロコアップス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロコフィットＧＬ.
        '''</summary>
        Friend ReadOnly Property ロコフィットＧＬ() As String
            Get
                Return ResourceManager.GetString("ロコフィットＧＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロックミンゴールド.
        '''</summary>
        Friend ReadOnly Property ロックミンゴールド() As String
            Get
                Return ResourceManager.GetString("ロックミンゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ロペラマックサット.
        '''</summary>
        Friend ReadOnly Property ロペラマックサット() As String
            Get
                Return ResourceManager.GetString("ロペラマックサット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to わかもと整腸薬.
        '''</summary>
        Friend ReadOnly Property わかもと整腸薬() As String
            Get
                Return ResourceManager.GetString("わかもと整腸薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ワカモト消化薬.
        '''</summary>
        Friend ReadOnly Property ワカモト消化薬() As String
            Get
                Return ResourceManager.GetString("ワカモト消化薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ワダカルシューム錠.
        '''</summary>
        Friend ReadOnly Property ワダカルシューム錠() As String
            Get
                Return ResourceManager.GetString("ワダカルシューム錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ワンツー.
        '''</summary>
        Friend ReadOnly Property ワンツー() As String
            Get
                Return ResourceManager.GetString("ワンツー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 一風飲せきどめ液コタロー.
        '''</summary>
        Friend ReadOnly Property 一風飲せきどめ液コタロー() As String
            Get
                Return ResourceManager.GetString("一風飲せきどめ液コタロー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 三光丸いたみどめ顆粒.
        '''</summary>
        Friend ReadOnly Property 三光丸いたみどめ顆粒() As String
            Get
                Return ResourceManager.GetString("三光丸いたみどめ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 三快錠.
        '''</summary>
        Friend ReadOnly Property 三快錠() As String
            Get
                Return ResourceManager.GetString("三快錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 三愛鎮痛散.
        '''</summary>
        Friend ReadOnly Property 三愛鎮痛散() As String
            Get
                Return ResourceManager.GetString("三愛鎮痛散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 丸薬七ふく.
        '''</summary>
        Friend ReadOnly Property 丸薬七ふく() As String
            Get
                Return ResourceManager.GetString("丸薬七ふく", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 乙字湯エキス錠クラシエ.
        '''</summary>
        Friend ReadOnly Property 乙字湯エキス錠クラシエ() As String
            Get
                Return ResourceManager.GetString("乙字湯エキス錠クラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 二十トンプク.
        '''</summary>
        Friend ReadOnly Property 二十トンプク() As String
            Get
                Return ResourceManager.GetString("二十トンプク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 五淋散エキス錠コタロー.
        '''</summary>
        Friend ReadOnly Property 五淋散エキス錠コタロー() As String
            Get
                Return ResourceManager.GetString("五淋散エキス錠コタロー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 五苓散料Ａ.
        '''</summary>
        Friend ReadOnly Property 五苓散料Ａ() As String
            Get
                Return ResourceManager.GetString("五苓散料Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 光爽仙.
        '''</summary>
        Friend ReadOnly Property 光爽仙() As String
            Get
                Return ResourceManager.GetString("光爽仙", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 八ツ目鰻キモの油.
        '''</summary>
        Friend ReadOnly Property 八ツ目鰻キモの油() As String
            Get
                Return ResourceManager.GetString("八ツ目鰻キモの油", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 六味丸料エキス錠クラシエ.
        '''</summary>
        Friend ReadOnly Property 六味丸料エキス錠クラシエ() As String
            Get
                Return ResourceManager.GetString("六味丸料エキス錠クラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 六神丸.
        '''</summary>
        Friend ReadOnly Property 六神丸() As String
            Get
                Return ResourceManager.GetString("六神丸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 内服ポラギノールＥＰ.
        '''</summary>
        Friend ReadOnly Property 内服ポラギノールＥＰ() As String
            Get
                Return ResourceManager.GetString("内服ポラギノールＥＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 削除矢印() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("削除矢印", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 加味帰脾湯エキス顆粒クラシエ.
        '''</summary>
        Friend ReadOnly Property 加味帰脾湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("加味帰脾湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 加香ヒマシ油.
        '''</summary>
        Friend ReadOnly Property 加香ヒマシ油() As String
            Get
                Return ResourceManager.GetString("加香ヒマシ油", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 南天のど飴Ｓ.
        '''</summary>
        Friend ReadOnly Property 南天のど飴Ｓ() As String
            Get
                Return ResourceManager.GetString("南天のど飴Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 南天のど飴Ｕ.
        '''</summary>
        Friend ReadOnly Property 南天のど飴Ｕ() As String
            Get
                Return ResourceManager.GetString("南天のど飴Ｕ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 南天のど飴Ｙ.
        '''</summary>
        Friend ReadOnly Property 南天のど飴Ｙ() As String
            Get
                Return ResourceManager.GetString("南天のど飴Ｙ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 口内炎パッチ大正Ａ.
        '''</summary>
        Friend ReadOnly Property 口内炎パッチ大正Ａ() As String
            Get
                Return ResourceManager.GetString("口内炎パッチ大正Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 口内炎パッチ大正クイックケア.
        '''</summary>
        Friend ReadOnly Property 口内炎パッチ大正クイックケア() As String
            Get
                Return ResourceManager.GetString("口内炎パッチ大正クイックケア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 口内炎軟膏大正Ａ.
        '''</summary>
        Friend ReadOnly Property 口内炎軟膏大正Ａ() As String
            Get
                Return ResourceManager.GetString("口内炎軟膏大正Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 口内炎軟膏大正クイックケア.
        '''</summary>
        Friend ReadOnly Property 口内炎軟膏大正クイックケア() As String
            Get
                Return ResourceManager.GetString("口内炎軟膏大正クイックケア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 吉田頭痛トンプク.
        '''</summary>
        Friend ReadOnly Property 吉田頭痛トンプク() As String
            Get
                Return ResourceManager.GetString("吉田頭痛トンプク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 和光堂マルツエキススティック.
        '''</summary>
        Friend ReadOnly Property 和光堂マルツエキススティック() As String
            Get
                Return ResourceManager.GetString("和光堂マルツエキススティック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 和漢箋ユクリズム.
        '''</summary>
        Friend ReadOnly Property 和漢箋ユクリズム() As String
            Get
                Return ResourceManager.GetString("和漢箋ユクリズム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 喘妙散Ａ.
        '''</summary>
        Friend ReadOnly Property 喘妙散Ａ() As String
            Get
                Return ResourceManager.GetString("喘妙散Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 喘妙散α.
        '''</summary>
        Friend ReadOnly Property 喘妙散α() As String
            Get
                Return ResourceManager.GetString("喘妙散α", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 喘妙錠Ａ.
        '''</summary>
        Friend ReadOnly Property 喘妙錠Ａ() As String
            Get
                Return ResourceManager.GetString("喘妙錠Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 喘妙錠α.
        '''</summary>
        Friend ReadOnly Property 喘妙錠α() As String
            Get
                Return ResourceManager.GetString("喘妙錠α", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 喘妙鼻炎錠Ｓ.
        '''</summary>
        Friend ReadOnly Property 喘妙鼻炎錠Ｓ() As String
            Get
                Return ResourceManager.GetString("喘妙鼻炎錠Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 固形浅田飴.
        '''</summary>
        Friend ReadOnly Property 固形浅田飴() As String
            Get
                Return ResourceManager.GetString("固形浅田飴", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大人用トラベックα内服液.
        '''</summary>
        Friend ReadOnly Property 大人用トラベックα内服液() As String
            Get
                Return ResourceManager.GetString("大人用トラベックα内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大佛ビタン.
        '''</summary>
        Friend ReadOnly Property 大佛ビタン() As String
            Get
                Return ResourceManager.GetString("大佛ビタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大峰カルミン錠Ａ.
        '''</summary>
        Friend ReadOnly Property 大峰カルミン錠Ａ() As String
            Get
                Return ResourceManager.GetString("大峰カルミン錠Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大峰ハイカルミン錠Ａ.
        '''</summary>
        Friend ReadOnly Property 大峰ハイカルミン錠Ａ() As String
            Get
                Return ResourceManager.GetString("大峰ハイカルミン錠Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大柴胡湯エキス顆粒クラシエ.
        '''</summary>
        Friend ReadOnly Property 大柴胡湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("大柴胡湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正トンプク.
        '''</summary>
        Friend ReadOnly Property 大正トンプク() As String
            Get
                Return ResourceManager.GetString("大正トンプク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正ルゴールピゴン.
        '''</summary>
        Friend ReadOnly Property 大正ルゴールピゴン() As String
            Get
                Return ResourceManager.GetString("大正ルゴールピゴン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正下痢止め小児用.
        '''</summary>
        Friend ReadOnly Property 大正下痢止め小児用() As String
            Get
                Return ResourceManager.GetString("大正下痢止め小児用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正下痢止め錠剤.
        '''</summary>
        Friend ReadOnly Property 大正下痢止め錠剤() As String
            Get
                Return ResourceManager.GetString("大正下痢止め錠剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正口内軟膏.
        '''</summary>
        Friend ReadOnly Property 大正口内軟膏() As String
            Get
                Return ResourceManager.GetString("大正口内軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正漢方便秘薬.
        '''</summary>
        Friend ReadOnly Property 大正漢方便秘薬() As String
            Get
                Return ResourceManager.GetString("大正漢方便秘薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正漢方胃腸薬.
        '''</summary>
        Friend ReadOnly Property 大正漢方胃腸薬() As String
            Get
                Return ResourceManager.GetString("大正漢方胃腸薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正漢方胃腸薬内服液.
        '''</summary>
        Friend ReadOnly Property 大正漢方胃腸薬内服液() As String
            Get
                Return ResourceManager.GetString("大正漢方胃腸薬内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正漢方胃腸薬爽和微粒.
        '''</summary>
        Friend ReadOnly Property 大正漢方胃腸薬爽和微粒() As String
            Get
                Return ResourceManager.GetString("大正漢方胃腸薬爽和微粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正漢方胃腸薬爽和錠剤.
        '''</summary>
        Friend ReadOnly Property 大正漢方胃腸薬爽和錠剤() As String
            Get
                Return ResourceManager.GetString("大正漢方胃腸薬爽和錠剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大正胃腸薬Ｋ.
        '''</summary>
        Friend ReadOnly Property 大正胃腸薬Ｋ() As String
            Get
                Return ResourceManager.GetString("大正胃腸薬Ｋ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大毎ケロン散.
        '''</summary>
        Friend ReadOnly Property 大毎ケロン散() As String
            Get
                Return ResourceManager.GetString("大毎ケロン散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大毎ピタリン.
        '''</summary>
        Friend ReadOnly Property 大毎ピタリン() As String
            Get
                Return ResourceManager.GetString("大毎ピタリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大草丸.
        '''</summary>
        Friend ReadOnly Property 大草丸() As String
            Get
                Return ResourceManager.GetString("大草丸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大草六神丸金粒.
        '''</summary>
        Friend ReadOnly Property 大草六神丸金粒() As String
            Get
                Return ResourceManager.GetString("大草六神丸金粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 大草胃腸散.
        '''</summary>
        Friend ReadOnly Property 大草胃腸散() As String
            Get
                Return ResourceManager.GetString("大草胃腸散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 太田漢方胃腸薬Ⅱ.
        '''</summary>
        Friend ReadOnly Property 太田漢方胃腸薬Ⅱ() As String
            Get
                Return ResourceManager.GetString("太田漢方胃腸薬Ⅱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 太田胃散.
        '''</summary>
        Friend ReadOnly Property 太田胃散() As String
            Get
                Return ResourceManager.GetString("太田胃散", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
