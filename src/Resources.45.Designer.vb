Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property チョコラＢＢこどもシロップ() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢこどもシロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢジュニア() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢジュニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢドリンクII() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢドリンクII", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢドリンクビット() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢドリンクビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢハイパー() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢハイパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢピュア() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢピュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢプラス() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢフレッシュ() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢフレッシュ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢフレッシュＩＩ() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢフレッシュＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢライト２() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢライト２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢルーセントＣ() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢルーセントＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢローヤル２() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢローヤル２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢローヤルＴ() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢローヤルＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＢＢ口内炎リペアショット() As String
            Get
                Return ResourceManager.GetString("チョコラＢＢ口内炎リペアショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＣＣホワイト() As String
            Get
                Return ResourceManager.GetString("チョコラＣＣホワイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チンツーサン() As String
            Get
                Return ResourceManager.GetString("チンツーサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チンツーミンＩＰコート() As String
            Get
                Return ResourceManager.GetString("チンツーミンＩＰコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チンツーミン錠() As String
            Get
                Return ResourceManager.GetString("チンツーミン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツーシン() As String
            Get
                Return ResourceManager.GetString("ツーシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツーシン錠() As String
            Get
                Return ResourceManager.GetString("ツーシン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヅーシ錠() As String
            Get
                Return ResourceManager.GetString("ヅーシ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツースサン() As String
            Get
                Return ResourceManager.GetString("ツースサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツートン() As String
            Get
                Return ResourceManager.GetString("ツートン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヅシチン錠Ｄ() As String
            Get
                Return ResourceManager.GetString("ヅシチン錠Ｄ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property づつうにノーキ() As String
            Get
                Return ResourceManager.GetString("づつうにノーキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property づつうノーヤク() As String
            Get
                Return ResourceManager.GetString("づつうノーヤク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヅツノーイチ() As String
            Get
                Return ResourceManager.GetString("ヅツノーイチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヅツプロマイ() As String
            Get
                Return ResourceManager.GetString("ヅツプロマイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツムラ胃腸内服液() As String
            Get
                Return ResourceManager.GetString("ツムラ胃腸内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディアハダ() As String
            Get
                Return ResourceManager.GetString("ディアハダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デイトナＳ() As String
            Get
                Return ResourceManager.GetString("デイトナＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディパシオＥＸ() As String
            Get
                Return ResourceManager.GetString("ディパシオＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディパシオＩＰａ() As String
            Get
                Return ResourceManager.GetString("ディパシオＩＰａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デンタルクリーム() As String
            Get
                Return ResourceManager.GetString("デンタルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デントヘルスＢ() As String
            Get
                Return ResourceManager.GetString("デントヘルスＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デントヘルスＲ() As String
            Get
                Return ResourceManager.GetString("デントヘルスＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トアノージＡ() As String
            Get
                Return ResourceManager.GetString("トアノージＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トーアねつトンプク() As String
            Get
                Return ResourceManager.GetString("トーアねつトンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トキワイブプロエースＡ() As String
            Get
                Return ResourceManager.GetString("トキワイブプロエースＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トキワレストン錠() As String
            Get
                Return ResourceManager.GetString("トキワレストン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トキワ南天喉飴() As String
            Get
                Return ResourceManager.GetString("トキワ南天喉飴", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トキワ新レストン錠() As String
            Get
                Return ResourceManager.GetString("トキワ新レストン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トチモトのボウイＰ() As String
            Get
                Return ResourceManager.GetString("トチモトのボウイＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トニン咳止め液Ｄ() As String
            Get
                Return ResourceManager.GetString("トニン咳止め液Ｄ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トメダインコーワフィルム() As String
            Get
                Return ResourceManager.GetString("トメダインコーワフィルム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トメダインコーワ錠() As String
            Get
                Return ResourceManager.GetString("トメダインコーワ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トメルミン() As String
            Get
                Return ResourceManager.GetString("トメルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラフルＢＢチャージ() As String
            Get
                Return ResourceManager.GetString("トラフルＢＢチャージ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラフルクイックショット() As String
            Get
                Return ResourceManager.GetString("トラフルクイックショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラフルダイレクト() As String
            Get
                Return ResourceManager.GetString("トラフルダイレクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラフル軟膏() As String
            Get
                Return ResourceManager.GetString("トラフル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラフル錠() As String
            Get
                Return ResourceManager.GetString("トラフル錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミン() As String
            Get
                Return ResourceManager.GetString("トラベルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミン１() As String
            Get
                Return ResourceManager.GetString("トラベルミン１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミンＲ() As String
            Get
                Return ResourceManager.GetString("トラベルミンＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミンジュニア() As String
            Get
                Return ResourceManager.GetString("トラベルミンジュニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミンチュアブル() As String
            Get
                Return ResourceManager.GetString("トラベルミンチュアブル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミンファミリー() As String
            Get
                Return ResourceManager.GetString("トラベルミンファミリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベルミン内服液() As String
            Get
                Return ResourceManager.GetString("トラベルミン内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベロップＱＱＧ() As String
            Get
                Return ResourceManager.GetString("トラベロップＱＱＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トラベロップＱＱＳ() As String
            Get
                Return ResourceManager.GetString("トラベロップＱＱＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トランシーノＩＩ() As String
            Get
                Return ResourceManager.GetString("トランシーノＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トランシーノホワイト() As String
            Get
                Return ResourceManager.GetString("トランシーノホワイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドリーネン() As String
            Get
                Return ResourceManager.GetString("ドリーネン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドリーミオ() As String
            Get
                Return ResourceManager.GetString("ドリーミオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドリーミンエイドａ() As String
            Get
                Return ResourceManager.GetString("ドリーミンエイドａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドリエル() As String
            Get
                Return ResourceManager.GetString("ドリエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドリエルＥＸ() As String
            Get
                Return ResourceManager.GetString("ドリエルＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドリムケアＥＸ() As String
            Get
                Return ResourceManager.GetString("ドリムケアＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドルセチン錠() As String
            Get
                Return ResourceManager.GetString("ドルセチン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドルチトール() As String
            Get
                Return ResourceManager.GetString("ドルチトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トルピタン() As String
            Get
                Return ResourceManager.GetString("トルピタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドルマインＨ軟膏() As String
            Get
                Return ResourceManager.GetString("ドルマインＨ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トレル細粒() As String
            Get
                Return ResourceManager.GetString("トレル細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トンプククロベ散() As String
            Get
                Return ResourceManager.GetString("トンプククロベ散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property トンプクペニン() As String
            Get
                Return ResourceManager.GetString("トンプクペニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ドン一発クチク細粒() As String
            Get
                Return ResourceManager.GetString("ドン一発クチク細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイシトール８５() As String
            Get
                Return ResourceManager.GetString("ナイシトール８５", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイシトールＧ() As String
            Get
                Return ResourceManager.GetString("ナイシトールＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイシトールＬ() As String
            Get
                Return ResourceManager.GetString("ナイシトールＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイシトールＺ() As String
            Get
                Return ResourceManager.GetString("ナイシトールＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイトテクト() As String
            Get
                Return ResourceManager.GetString("ナイトテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイトロンＳ() As String
            Get
                Return ResourceManager.GetString("ナイトロンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイフル() As String
            Get
                Return ResourceManager.GetString("ナイフル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナイヤガラピリン散Ａ() As String
            Get
                Return ResourceManager.GetString("ナイヤガラピリン散Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナチュラートコーワ() As String
            Get
                Return ResourceManager.GetString("ナチュラートコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナボリン() As String
            Get
                Return ResourceManager.GetString("ナボリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナボリンＥＢ錠() As String
            Get
                Return ResourceManager.GetString("ナボリンＥＢ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナボリンＳ() As String
            Get
                Return ResourceManager.GetString("ナボリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナリピタン() As String
            Get
                Return ResourceManager.GetString("ナリピタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロン() As String
            Get
                Return ResourceManager.GetString("ナロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロンＬｏｘｙ() As String
            Get
                Return ResourceManager.GetString("ナロンＬｏｘｙ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロンエース() As String
            Get
                Return ResourceManager.GetString("ナロンエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロンエースＲ() As String
            Get
                Return ResourceManager.GetString("ナロンエースＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロンエースＴ() As String
            Get
                Return ResourceManager.GetString("ナロンエースＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロンエースロイヤル頭痛薬() As String
            Get
                Return ResourceManager.GetString("ナロンエースロイヤル頭痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロンメディカル() As String
            Get
                Return ResourceManager.GetString("ナロンメディカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロン錠() As String
            Get
                Return ResourceManager.GetString("ナロン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロン顆粒() As String
            Get
                Return ResourceManager.GetString("ナロン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナンパオ() As String
            Get
                Return ResourceManager.GetString("ナンパオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルスペアミント() As String
            Get
                Return ResourceManager.GetString("ニコチネルスペアミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルパッチ１０() As String
            Get
                Return ResourceManager.GetString("ニコチネルパッチ１０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルパッチ２０() As String
            Get
                Return ResourceManager.GetString("ニコチネルパッチ２０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルフルーツ() As String
            Get
                Return ResourceManager.GetString("ニコチネルフルーツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルマンゴー() As String
            Get
                Return ResourceManager.GetString("ニコチネルマンゴー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルミント() As String
            Get
                Return ResourceManager.GetString("ニコチネルミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコヤカＡ() As String
            Get
                Return ResourceManager.GetString("ニコヤカＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレット() As String
            Get
                Return ResourceManager.GetString("ニコレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットアイスミント() As String
            Get
                Return ResourceManager.GetString("ニコレットアイスミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットクールミント() As String
            Get
                Return ResourceManager.GetString("ニコレットクールミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットパッチ１() As String
            Get
                Return ResourceManager.GetString("ニコレットパッチ１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットパッチ２() As String
            Get
                Return ResourceManager.GetString("ニコレットパッチ２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットパッチ３() As String
            Get
                Return ResourceManager.GetString("ニコレットパッチ３", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットフルーティーミント() As String
            Get
                Return ResourceManager.GetString("ニコレットフルーティーミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコレットミント() As String
            Get
                Return ResourceManager.GetString("ニコレットミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチブロック１０() As String
            Get
                Return ResourceManager.GetString("ニチブロック１０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニッコリ() As String
            Get
                Return ResourceManager.GetString("ニッコリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニッポー紫雲膏坐薬() As String
            Get
                Return ResourceManager.GetString("ニッポー紫雲膏坐薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューカイテキ錠Ｆ() As String
            Get
                Return ResourceManager.GetString("ニューカイテキ錠Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューゼナＦＩＩ() As String
            Get
                Return ResourceManager.GetString("ニューゼナＦＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューゼナＦＩＩＩ() As String
            Get
                Return ResourceManager.GetString("ニューゼナＦＩＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューニクロン錠Ｆ() As String
            Get
                Return ResourceManager.GetString("ニューニクロン錠Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオアスゲン顆粒() As String
            Get
                Return ResourceManager.GetString("ネオアスゲン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオヅツー() As String
            Get
                Return ResourceManager.GetString("ネオヅツー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオデイ() As String
            Get
                Return ResourceManager.GetString("ネオデイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオノース() As String
            Get
                Return ResourceManager.GetString("ネオノース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオノーラクＡ() As String
            Get
                Return ResourceManager.GetString("ネオノーラクＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオはれやか() As String
            Get
                Return ResourceManager.GetString("ネオはれやか", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオビタＣ錠クニヒロ() As String
            Get
                Return ResourceManager.GetString("ネオビタＣ錠クニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオ快速トンプク() As String
            Get
                Return ResourceManager.GetString("ネオ快速トンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネツトリトンプク() As String
            Get
                Return ResourceManager.GetString("ネツトリトンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ねつトンプクＡ() As String
            Get
                Return ResourceManager.GetString("ねつトンプクＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネハゼルＥＸ() As String
            Get
                Return ResourceManager.GetString("ネハゼルＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルベンエースＡ錠() As String
            Get
                Return ResourceManager.GetString("ネルベンエースＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイスルピー() As String
            Get
                Return ResourceManager.GetString("ノイスルピー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイビタＺＥ() As String
            Get
                Return ResourceManager.GetString("ノイビタＺＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイビタコンドロ錠() As String
            Get
                Return ResourceManager.GetString("ノイビタコンドロ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイホスロール() As String
            Get
                Return ResourceManager.GetString("ノイホスロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイロンムーンＳ() As String
            Get
                Return ResourceManager.GetString("ノイロンムーンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーアイＡ() As String
            Get
                Return ResourceManager.GetString("ノーアイＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーエチＳ() As String
            Get
                Return ResourceManager.GetString("ノーエチＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーエチＷ顆粒() As String
            Get
                Return ResourceManager.GetString("ノーエチＷ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーエチ錠ＩＰ() As String
            Get
                Return ResourceManager.GetString("ノーエチ錠ＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーカイＡ() As String
            Get
                Return ResourceManager.GetString("ノーカイＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーサンエーワン() As String
            Get
                Return ResourceManager.GetString("ノーサンエーワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシン() As String
            Get
                Return ResourceManager.GetString("ノーシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンＡｃ() As String
            Get
                Return ResourceManager.GetString("ノーシンＡｃ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンアイ頭痛薬() As String
            Get
                Return ResourceManager.GetString("ノーシンアイ頭痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンエフ２００() As String
            Get
                Return ResourceManager.GetString("ノーシンエフ２００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンピュア() As String
            Get
                Return ResourceManager.GetString("ノーシンピュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンホワイトジュニア() As String
            Get
                Return ResourceManager.GetString("ノーシンホワイトジュニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンホワイト細粒() As String
            Get
                Return ResourceManager.GetString("ノーシンホワイト細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシンホワイト錠() As String
            Get
                Return ResourceManager.GetString("ノーシンホワイト錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシン細粒() As String
            Get
                Return ResourceManager.GetString("ノーシン細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーシン錠() As String
            Get
                Return ResourceManager.GetString("ノーシン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーセイ() As String
            Get
                Return ResourceManager.GetString("ノーセイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーチカＡ() As String
            Get
                Return ResourceManager.GetString("ノーチカＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーチカ錠Ｓ() As String
            Get
                Return ResourceManager.GetString("ノーチカ錠Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーハワン() As String
            Get
                Return ResourceManager.GetString("ノーハワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーピタＳ() As String
            Get
                Return ResourceManager.GetString("ノーピタＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーピン() As String
            Get
                Return ResourceManager.GetString("ノーピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーピンＤＸ錠() As String
            Get
                Return ResourceManager.GetString("ノーピンＤＸ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーピン顆粒() As String
            Get
                Return ResourceManager.GetString("ノーピン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーポン() As String
            Get
                Return ResourceManager.GetString("ノーポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーポ脳保１() As String
            Get
                Return ResourceManager.GetString("ノーポ脳保１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーヤクＡ() As String
            Get
                Return ResourceManager.GetString("ノーヤクＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーラク() As String
            Get
                Return ResourceManager.GetString("ノーラク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノーワカＥ() As String
            Get
                Return ResourceManager.GetString("ノーワカＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノツーチンＡ() As String
            Get
                Return ResourceManager.GetString("ノツーチンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property のどぬーる() As String
            Get
                Return ResourceManager.GetString("のどぬーる", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property のどぬーるスプレーＢ() As String
            Get
                Return ResourceManager.GetString("のどぬーるスプレーＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property のどぬーるスプレーＥＸクール() As String
            Get
                Return ResourceManager.GetString("のどぬーるスプレーＥＸクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property のどぬーるスプレークリアミント() As String
            Get
                Return ResourceManager.GetString("のどぬーるスプレークリアミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property のどぬーる鎮痛カプセルａ() As String
            Get
                Return ResourceManager.GetString("のどぬーる鎮痛カプセルａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノノン錠() As String
            Get
                Return ResourceManager.GetString("ノノン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノハレゲン() As String
            Get
                Return ResourceManager.GetString("ノハレゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノンフィーブ() As String
            Get
                Return ResourceManager.GetString("ノンフィーブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハーブインタケダ() As String
            Get
                Return ResourceManager.GetString("ハーブインタケダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハーブプラス() As String
            Get
                Return ResourceManager.GetString("ハーブプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パープルショット() As String
            Get
                Return ResourceManager.GetString("パープルショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パープルショットＷ() As String
            Get
                Return ResourceManager.GetString("パープルショットＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パープルショットうがい薬Ｆ() As String
            Get
                Return ResourceManager.GetString("パープルショットうがい薬Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイウルソＵ() As String
            Get
                Return ResourceManager.GetString("ハイウルソＵ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイウルソグリーンＳ() As String
            Get
                Return ResourceManager.GetString("ハイウルソグリーンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バイエルアスピリン() As String
            Get
                Return ResourceManager.GetString("バイエルアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイクタンＤ() As String
            Get
                Return ResourceManager.GetString("ハイクタンＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイクタンＤプラス() As String
            Get
                Return ResourceManager.GetString("ハイクタンＤプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイシーＢメイト２() As String
            Get
                Return ResourceManager.GetString("ハイシーＢメイト２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイシーＬ() As String
            Get
                Return ResourceManager.GetString("ハイシーＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイシープラス() As String
            Get
                Return ResourceManager.GetString("ハイシープラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイシーホワイト２() As String
            Get
                Return ResourceManager.GetString("ハイシーホワイト２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイゼリー散() As String
            Get
                Return ResourceManager.GetString("ハイゼリー散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイタミン錠() As String
            Get
                Return ResourceManager.GetString("ハイタミン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイチオールＢ() As String
            Get
                Return ResourceManager.GetString("ハイチオールＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイチオールＢクリア() As String
            Get
                Return ResourceManager.GetString("ハイチオールＢクリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイチオールＣプラス() As String
            Get
                Return ResourceManager.GetString("ハイチオールＣプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイチオールＣプルミエール() As String
            Get
                Return ResourceManager.GetString("ハイチオールＣプルミエール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイチオールＣホワイティア() As String
            Get
                Return ResourceManager.GetString("ハイチオールＣホワイティア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイメーセ() As String
            Get
                Return ResourceManager.GetString("ハイメーセ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハイヤスミンＡ() As String
            Get
                Return ResourceManager.GetString("ハイヤスミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バイロンＭＫ錠() As String
            Get
                Return ResourceManager.GetString("バイロンＭＫ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パイロンＭＸ() As String
            Get
                Return ResourceManager.GetString("パイロンＭＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バイロンＳ錠() As String
            Get
                Return ResourceManager.GetString("バイロンＳ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パイロンα() As String
            Get
                Return ResourceManager.GetString("パイロンα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パイロンハイ() As String
            Get
                Return ResourceManager.GetString("パイロンハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パイロン溶かしてのむかぜ薬() As String
            Get
                Return ResourceManager.GetString("パイロン溶かしてのむかぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハクビホワイトＣ() As String
            Get
                Return ResourceManager.GetString("ハクビホワイトＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハダビナール() As String
            Get
                Return ResourceManager.GetString("ハダビナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハッキリエースａ() As String
            Get
                Return ResourceManager.GetString("ハッキリエースａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バッサミンAミニ() As String
            Get
                Return ResourceManager.GetString("バッサミンAミニ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バッサリンAｓ() As String
            Get
                Return ResourceManager.GetString("バッサリンAｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンＡ() As String
            Get
                Return ResourceManager.GetString("バファリンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンＥＸ() As String
            Get
                Return ResourceManager.GetString("バファリンＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンかぜＥＸ() As String
            Get
                Return ResourceManager.GetString("バファリンかぜＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンジュニアかぜ薬() As String
            Get
                Return ResourceManager.GetString("バファリンジュニアかぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンプレミアム() As String
            Get
                Return ResourceManager.GetString("バファリンプレミアム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンライト() As String
            Get
                Return ResourceManager.GetString("バファリンライト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンルナｉ() As String
            Get
                Return ResourceManager.GetString("バファリンルナｉ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バファリンルナＪ() As String
            Get
                Return ResourceManager.GetString("バファリンルナＪ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン５０() As String
            Get
                Return ResourceManager.GetString("パブロン５０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン５０錠() As String
            Get
                Return ResourceManager.GetString("パブロン５０錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン５０顆粒() As String
            Get
                Return ResourceManager.GetString("パブロン５０顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＡＧ錠() As String
            Get
                Return ResourceManager.GetString("パブロンＡＧ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＬ() As String
            Get
                Return ResourceManager.GetString("パブロンＬ", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
