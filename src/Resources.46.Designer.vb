Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property パブロンＳ() As String
            Get
                Return ResourceManager.GetString("パブロンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＳα() As String
            Get
                Return ResourceManager.GetString("パブロンＳα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＳゴールド() As String
            Get
                Return ResourceManager.GetString("パブロンＳゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＳゴールドＷ() As String
            Get
                Return ResourceManager.GetString("パブロンＳゴールドＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＳせき止め() As String
            Get
                Return ResourceManager.GetString("パブロンＳせき止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンＳ小児液() As String
            Get
                Return ResourceManager.GetString("パブロンＳ小児液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンうがい３６５() As String
            Get
                Return ResourceManager.GetString("パブロンうがい３６５", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンうがい薬ＡＺ() As String
            Get
                Return ResourceManager.GetString("パブロンうがい薬ＡＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンエース() As String
            Get
                Return ResourceManager.GetString("パブロンエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンエースＡＸ() As String
            Get
                Return ResourceManager.GetString("パブロンエースＡＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンキッズかぜ薬() As String
            Get
                Return ResourceManager.GetString("パブロンキッズかぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンキッズかぜ顆粒() As String
            Get
                Return ResourceManager.GetString("パブロンキッズかぜ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンクオリティ() As String
            Get
                Return ResourceManager.GetString("パブロンクオリティ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンゴールドＡ() As String
            Get
                Return ResourceManager.GetString("パブロンゴールドＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンゴールドＡ錠() As String
            Get
                Return ResourceManager.GetString("パブロンゴールドＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンゴールドＡ顆粒() As String
            Get
                Return ResourceManager.GetString("パブロンゴールドＡ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンせき止め() As String
            Get
                Return ResourceManager.GetString("パブロンせき止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロンせき止め液() As String
            Get
                Return ResourceManager.GetString("パブロンせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロントローチＡＺ() As String
            Get
                Return ResourceManager.GetString("パブロントローチＡＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン鼻炎カプセルＳα() As String
            Get
                Return ResourceManager.GetString("パブロン鼻炎カプセルＳα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン鼻炎カプセルＳα小児用() As String
            Get
                Return ResourceManager.GetString("パブロン鼻炎カプセルＳα小児用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン鼻炎カプセルＺ() As String
            Get
                Return ResourceManager.GetString("パブロン鼻炎カプセルＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン鼻炎速溶錠() As String
            Get
                Return ResourceManager.GetString("パブロン鼻炎速溶錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パブロン鼻炎錠Ｓ() As String
            Get
                Return ResourceManager.GetString("パブロン鼻炎錠Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バリアペイン() As String
            Get
                Return ResourceManager.GetString("バリアペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バリファックス() As String
            Get
                Return ResourceManager.GetString("バリファックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハルンケア内服液() As String
            Get
                Return ResourceManager.GetString("ハルンケア内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハルンケア顆粒() As String
            Get
                Return ResourceManager.GetString("ハルンケア顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハレナース() As String
            Get
                Return ResourceManager.GetString("ハレナース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property はれやかＳ() As String
            Get
                Return ResourceManager.GetString("はれやかＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ハレルミンＡ() As String
            Get
                Return ResourceManager.GetString("ハレルミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property バレンサンＡ小粒() As String
            Get
                Return ResourceManager.GetString("バレンサンＡ小粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロン() As String
            Get
                Return ResourceManager.GetString("パンシロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロン０１プラス() As String
            Get
                Return ResourceManager.GetString("パンシロン０１プラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロン０１錠() As String
            Get
                Return ResourceManager.GetString("パンシロン０１錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンＡＺ() As String
            Get
                Return ResourceManager.GetString("パンシロンＡＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンＧ() As String
            Get
                Return ResourceManager.GetString("パンシロンＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンＮ０１() As String
            Get
                Return ResourceManager.GetString("パンシロンＮ０１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンキュアＳＰ() As String
            Get
                Return ResourceManager.GetString("パンシロンキュアＳＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンキュアＳ錠() As String
            Get
                Return ResourceManager.GetString("パンシロンキュアＳ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンキュアα() As String
            Get
                Return ResourceManager.GetString("パンシロンキュアα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンクールＮＯＷ() As String
            Get
                Return ResourceManager.GetString("パンシロンクールＮＯＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロントラベルＳＰ() As String
            Get
                Return ResourceManager.GetString("パンシロントラベルＳＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロンビオリズム健胃消化整腸薬() As String
            Get
                Return ResourceManager.GetString("パンシロンビオリズム健胃消化整腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンシロン胃腸内服液() As String
            Get
                Return ResourceManager.GetString("パンシロン胃腸内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンセダン() As String
            Get
                Return ResourceManager.GetString("パンセダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンビタンハイ() As String
            Get
                Return ResourceManager.GetString("パンビタンハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property パンラクミンプラス() As String
            Get
                Return ResourceManager.GetString("パンラクミンプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビオヂアスＡ錠() As String
            Get
                Return ResourceManager.GetString("ビオヂアスＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビオフェルミンＶＣ() As String
            Get
                Return ResourceManager.GetString("ビオフェルミンＶＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビオフェルミン下痢止め() As String
            Get
                Return ResourceManager.GetString("ビオフェルミン下痢止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビオフェルミン便秘薬() As String
            Get
                Return ResourceManager.GetString("ビオフェルミン便秘薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビオフェルミン健胃消化薬錠() As String
            Get
                Return ResourceManager.GetString("ビオフェルミン健胃消化薬錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビオフェルミン止瀉薬() As String
            Get
                Return ResourceManager.GetString("ビオフェルミン止瀉薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピシャット() As String
            Get
                Return ResourceManager.GetString("ピシャット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンＶ() As String
            Get
                Return ResourceManager.GetString("ヒストミンＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンエース錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("ヒストミンエース錠ＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンエース錠ハイ() As String
            Get
                Return ResourceManager.GetString("ヒストミンエース錠ハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンせき止め() As String
            Get
                Return ResourceManager.GetString("ヒストミンせき止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンせき止め液() As String
            Get
                Return ResourceManager.GetString("ヒストミンせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンせき止め液ＣＸ() As String
            Get
                Return ResourceManager.GetString("ヒストミンせき止め液ＣＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミンプラス液Ｓ() As String
            Get
                Return ResourceManager.GetString("ヒストミンプラス液Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミン内服液() As String
            Get
                Return ResourceManager.GetString("ヒストミン内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒストミン解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("ヒストミン解熱鎮痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビスラットゴールドＥＸ() As String
            Get
                Return ResourceManager.GetString("ビスラットゴールドＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタシー１０００() As String
            Get
                Return ResourceManager.GetString("ビタシー１０００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタトレールクイックＡ錠() As String
            Get
                Return ResourceManager.GetString("ビタトレールクイックＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタトレールロキソプロフェンＳ() As String
            Get
                Return ResourceManager.GetString("ビタトレールロキソプロフェンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタトレール睡眠改善薬() As String
            Get
                Return ResourceManager.GetString("ビタトレール睡眠改善薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタミンＣケンエー() As String
            Get
                Return ResourceManager.GetString("ビタミンＣケンエー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタミンＣタケダ() As String
            Get
                Return ResourceManager.GetString("ビタミンＣタケダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタミンＣ末クニヒロ() As String
            Get
                Return ResourceManager.GetString("ビタミンＣ末クニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタミンＥタケダ() As String
            Get
                Return ResourceManager.GetString("ビタミンＥタケダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビタラガα１５００() As String
            Get
                Return ResourceManager.GetString("ビタラガα１５００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピタリＬプラス() As String
            Get
                Return ResourceManager.GetString("ピタリＬプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピタリット() As String
            Get
                Return ResourceManager.GetString("ピタリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピタリノールＬＸ() As String
            Get
                Return ResourceManager.GetString("ピタリノールＬＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピタリノール錠() As String
            Get
                Return ResourceManager.GetString("ピタリノール錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピタリワキ細粒() As String
            Get
                Return ResourceManager.GetString("ピタリワキ細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピタリンＡ() As String
            Get
                Return ResourceManager.GetString("ピタリンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピップ内服液() As String
            Get
                Return ResourceManager.GetString("ピップ内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビトンハイＥＣＢ２() As String
            Get
                Return ResourceManager.GetString("ビトンハイＥＣＢ２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビトンハイリッチ() As String
            Get
                Return ResourceManager.GetString("ビトンハイリッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピューラ() As String
            Get
                Return ResourceManager.GetString("ピューラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピューラック() As String
            Get
                Return ResourceManager.GetString("ピューラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピューラックＡ() As String
            Get
                Return ResourceManager.GetString("ピューラックＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピューラックソフト() As String
            Get
                Return ResourceManager.GetString("ピューラックソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピラミーン() As String
            Get
                Return ResourceManager.GetString("ピラミーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒラミン() As String
            Get
                Return ResourceManager.GetString("ヒラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレトＫ() As String
            Get
                Return ResourceManager.GetString("ピレトＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピンヘット() As String
            Get
                Return ResourceManager.GetString("ピンヘット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファイチ() As String
            Get
                Return ResourceManager.GetString("ファイチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモガスＯＤ錠１０() As String
            Get
                Return ResourceManager.GetString("ファモガスＯＤ錠１０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンテユンケル() As String
            Get
                Return ResourceManager.GetString("ファンテユンケル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンテユンケル３Ｂドリンク() As String
            Get
                Return ResourceManager.GetString("ファンテユンケル３Ｂドリンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンテユンケルゴールド() As String
            Get
                Return ResourceManager.GetString("ファンテユンケルゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンテユンケルロイヤル() As String
            Get
                Return ResourceManager.GetString("ファンテユンケルロイヤル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィニッシュコーワ() As String
            Get
                Return ResourceManager.GetString("フィニッシュコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェリア() As String
            Get
                Return ResourceManager.GetString("フェリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロテナスＩＰ() As String
            Get
                Return ResourceManager.GetString("フェロテナスＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フクヤノーカツＡ() As String
            Get
                Return ResourceManager.GetString("フクヤノーカツＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フジイ陀羅尼助() As String
            Get
                Return ResourceManager.GetString("フジイ陀羅尼助", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスコパンＡ錠() As String
            Get
                Return ResourceManager.GetString("ブスコパンＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスコパンＭカプセル() As String
            Get
                Return ResourceManager.GetString("ブスコパンＭカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フスコンＺ液() As String
            Get
                Return ResourceManager.GetString("フスコンＺ液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フストールＳ() As String
            Get
                Return ResourceManager.GetString("フストールＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フストールシロップ() As String
            Get
                Return ResourceManager.GetString("フストールシロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フストールシロップＡ() As String
            Get
                Return ResourceManager.GetString("フストールシロップＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブチレニンＳ() As String
            Get
                Return ResourceManager.GetString("ブチレニンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フツナロンＥＶ錠() As String
            Get
                Return ResourceManager.GetString("フツナロンＥＶ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラセントップ液() As String
            Get
                Return ResourceManager.GetString("プラセントップ液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラセントップ錠() As String
            Get
                Return ResourceManager.GetString("プラセントップ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザＳハイ() As String
            Get
                Return ResourceManager.GetString("プリザＳハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザＳハイ軟膏() As String
            Get
                Return ResourceManager.GetString("プリザＳハイ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザＳ坐剤() As String
            Get
                Return ResourceManager.GetString("プリザＳ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザＳ軟膏() As String
            Get
                Return ResourceManager.GetString("プリザＳ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザエース坐剤() As String
            Get
                Return ResourceManager.GetString("プリザエース坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザエース坐剤Ｔ() As String
            Get
                Return ResourceManager.GetString("プリザエース坐剤Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザエース注入軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("プリザエース注入軟膏Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザエース軟膏() As String
            Get
                Return ResourceManager.GetString("プリザエース軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリザクールジェル() As String
            Get
                Return ResourceManager.GetString("プリザクールジェル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリルＣａＤ３() As String
            Get
                Return ResourceManager.GetString("ブリルＣａＤ３", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリンタＢ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("プリンタＢ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ブレーエン() As String
            Get
                Return ResourceManager.GetString("ブレーエン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコールエース顆粒() As String
            Get
                Return ResourceManager.GetString("プレコールエース顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコールせき止め錠() As String
            Get
                Return ResourceManager.GetString("プレコールせき止め錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコール持続カプセル() As String
            Get
                Return ResourceManager.GetString("プレコール持続カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコール持続性せき止めカプセル() As String
            Get
                Return ResourceManager.GetString("プレコール持続性せき止めカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコール持続性ファミリー錠() As String
            Get
                Return ResourceManager.GetString("プレコール持続性ファミリー錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコール持続性鼻炎カプセルＬ() As String
            Get
                Return ResourceManager.GetString("プレコール持続性鼻炎カプセルＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレコール持続性鼻炎カプセルＬＸ() As String
            Get
                Return ResourceManager.GetString("プレコール持続性鼻炎カプセルＬＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フレックスパワーＥＸ錠() As String
            Get
                Return ResourceManager.GetString("フレックスパワーＥＸ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレミナスＥＸ() As String
            Get
                Return ResourceManager.GetString("プレミナスＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プレミナスＩＰ() As String
            Get
                Return ResourceManager.GetString("プレミナスＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プロアスゲン細粒() As String
            Get
                Return ResourceManager.GetString("プロアスゲン細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フローミンエース() As String
            Get
                Return ResourceManager.GetString("フローミンエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フロール() As String
            Get
                Return ResourceManager.GetString("フロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プロコデせき止め液() As String
            Get
                Return ResourceManager.GetString("プロコデせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プロノーシソフトＡ() As String
            Get
                Return ResourceManager.GetString("プロノーシソフトＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フロリン() As String
            Get
                Return ResourceManager.GetString("フロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペアＡ錠() As String
            Get
                Return ResourceManager.GetString("ペアＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベアベリックス() As String
            Get
                Return ResourceManager.GetString("ベアベリックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペインサール顆粒() As String
            Get
                Return ResourceManager.GetString("ペインサール顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベクニスドラッジェ() As String
            Get
                Return ResourceManager.GetString("ベクニスドラッジェ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘデクカプセル() As String
            Get
                Return ResourceManager.GetString("ヘデクカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘデクパウダー() As String
            Get
                Return ResourceManager.GetString("ヘデクパウダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベネスロン() As String
            Get
                Return ResourceManager.GetString("ベネスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘパリーゼＨｉ() As String
            Get
                Return ResourceManager.GetString("ヘパリーゼＨｉ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘパリーゼキング() As String
            Get
                Return ResourceManager.GetString("ヘパリーゼキング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘパリーゼゴールド() As String
            Get
                Return ResourceManager.GetString("ヘパリーゼゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘパリーゼプラスＩＩ() As String
            Get
                Return ResourceManager.GetString("ヘパリーゼプラスＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペラックＴ錠() As String
            Get
                Return ResourceManager.GetString("ペラックＴ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベラックコールドＴＤ錠() As String
            Get
                Return ResourceManager.GetString("ベラックコールドＴＤ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベラックコールドＴＭ顆粒() As String
            Get
                Return ResourceManager.GetString("ベラックコールドＴＭ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペラックスイート() As String
            Get
                Return ResourceManager.GetString("ペラックスイート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペラック総合かぜ薬() As String
            Get
                Return ResourceManager.GetString("ペラック総合かぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベリーＡ錠() As String
            Get
                Return ResourceManager.GetString("ベリーＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベリックスネオ() As String
            Get
                Return ResourceManager.GetString("ベリックスネオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘルスオイル() As String
            Get
                Return ResourceManager.GetString("ヘルスオイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベルダサポートＩＰａ() As String
            Get
                Return ResourceManager.GetString("ベルダサポートＩＰａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヘルペシアクリーム() As String
            Get
                Return ResourceManager.GetString("ヘルペシアクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペルムエピＬ錠() As String
            Get
                Return ResourceManager.GetString("ペルムエピＬ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ペロット下痢止め() As String
            Get
                Return ResourceManager.GetString("ペロット下痢止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザエースＡ() As String
            Get
                Return ResourceManager.GetString("ベンザエースＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックＩＰ() As String
            Get
                Return ResourceManager.GetString("ベンザブロックＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックＩＰプラス() As String
            Get
                Return ResourceManager.GetString("ベンザブロックＩＰプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックＬ() As String
            Get
                Return ResourceManager.GetString("ベンザブロックＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックＬプラス() As String
            Get
                Return ResourceManager.GetString("ベンザブロックＬプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックＳ() As String
            Get
                Return ResourceManager.GetString("ベンザブロックＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックＳプラス() As String
            Get
                Return ResourceManager.GetString("ベンザブロックＳプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックせき止め液() As String
            Get
                Return ResourceManager.GetString("ベンザブロックせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックせき止め錠() As String
            Get
                Return ResourceManager.GetString("ベンザブロックせき止め錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザブロックトローチ() As String
            Get
                Return ResourceManager.GetString("ベンザブロックトローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザ調薬Ａ末() As String
            Get
                Return ResourceManager.GetString("ベンザ調薬Ａ末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ベンザ鼻炎薬α() As String
            Get
                Return ResourceManager.GetString("ベンザ鼻炎薬α", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ボーコレン() As String
            Get
                Return ResourceManager.GetString("ボーコレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポード() As String
            Get
                Return ResourceManager.GetString("ポード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ホームラン() As String
            Get
                Return ResourceManager.GetString("ホームラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ホスロールＳ() As String
            Get
                Return ResourceManager.GetString("ホスロールＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポパドンＡ() As String
            Get
                Return ResourceManager.GetString("ポパドンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポパドンＩＰ() As String
            Get
                Return ResourceManager.GetString("ポパドンＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポポンＢフレッシュ() As String
            Get
                Return ResourceManager.GetString("ポポンＢフレッシュ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポポンＣホワイト() As String
            Get
                Return ResourceManager.GetString("ポポンＣホワイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポポンＳ() As String
            Get
                Return ResourceManager.GetString("ポポンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポポンＳプラス() As String
            Get
                Return ResourceManager.GetString("ポポンＳプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポポンＳローヤル() As String
            Get
                Return ResourceManager.GetString("ポポンＳローヤル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポポンＶＬ整腸薬() As String
            Get
                Return ResourceManager.GetString("ポポンＶＬ整腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポラギノールＡ坐剤() As String
            Get
                Return ResourceManager.GetString("ポラギノールＡ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポラギノールＡ注入軟膏() As String
            Get
                Return ResourceManager.GetString("ポラギノールＡ注入軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ボラギノールＡ軟膏() As String
            Get
                Return ResourceManager.GetString("ボラギノールＡ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポラギノールＭ坐剤() As String
            Get
                Return ResourceManager.GetString("ポラギノールＭ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ボラギノールＭ軟膏() As String
            Get
                Return ResourceManager.GetString("ボラギノールＭ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ホワイシスＬＣ錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("ホワイシスＬＣ錠ＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ホワイトピュア() As String
            Get
                Return ResourceManager.GetString("ホワイトピュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ポンツシン内服液() As String
            Get
                Return ResourceManager.GetString("ポンツシン内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マーシナリーＩＰａ() As String
            Get
                Return ResourceManager.GetString("マーシナリーＩＰａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マージョンＤＸ３０００α() As String
            Get
                Return ResourceManager.GetString("マージョンＤＸ３０００α", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マージョンＤＸ３０００αゼロ() As String
            Get
                Return ResourceManager.GetString("マージョンＤＸ３０００αゼロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マードレトローチ() As String
            Get
                Return ResourceManager.GetString("マードレトローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マイノーゼン錠Ａ() As String
            Get
                Return ResourceManager.GetString("マイノーゼン錠Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マスチゲンＢＢゼリー錠() As String
            Get
                Return ResourceManager.GetString("マスチゲンＢＢゼリー錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マスチゲンＳ内服液() As String
            Get
                Return ResourceManager.GetString("マスチゲンＳ内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マスチゲンＳ錠() As String
            Get
                Return ResourceManager.GetString("マスチゲンＳ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マスチゲンローヤル() As String
            Get
                Return ResourceManager.GetString("マスチゲンローヤル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マスチゲン錠() As String
            Get
                Return ResourceManager.GetString("マスチゲン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マルコサラリン() As String
            Get
                Return ResourceManager.GetString("マルコサラリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マルコミンＥＶ() As String
            Get
                Return ResourceManager.GetString("マルコミンＥＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マルコミンマイルドＡ() As String
            Get
                Return ResourceManager.GetString("マルコミンマイルドＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property マルセケロリＭ() As String
            Get
                Return ResourceManager.GetString("マルセケロリＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ミオＤコーワ１００α() As String
            Get
                Return ResourceManager.GetString("ミオＤコーワ１００α", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ミオＤコーワ２００() As String
            Get
                Return ResourceManager.GetString("ミオＤコーワ２００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ミオＤコーワ５０α() As String
            Get
                Return ResourceManager.GetString("ミオＤコーワ５０α", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ミオＤコーワ７０α() As String
            Get
                Return ResourceManager.GetString("ミオＤコーワ７０α", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ミヅノーエン() As String
            Get
                Return ResourceManager.GetString("ミヅノーエン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ミヤリサンＵ錠() As String
            Get
                Return ResourceManager.GetString("ミヤリサンＵ錠", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
