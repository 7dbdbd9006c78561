Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コッコアポＥＸ錠() As String
            Get
                Return ResourceManager.GetString("コッコアポＥＸ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コッコアポＬ錠() As String
            Get
                Return ResourceManager.GetString("コッコアポＬ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コッテン錠() As String
            Get
                Return ResourceManager.GetString("コッテン錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コトブキ浣腸() As String
            Get
                Return ResourceManager.GetString("コトブキ浣腸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property こどもクールスカイ() As String
            Get
                Return ResourceManager.GetString("こどもクールスカイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property こどもセンパアＳ() As String
            Get
                Return ResourceManager.GetString("こどもセンパアＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property こどもセンパアＳ液() As String
            Get
                Return ResourceManager.GetString("こどもセンパアＳ液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property こどもパブロンせき止め液() As String
            Get
                Return ResourceManager.GetString("こどもパブロンせき止め液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property こどもパブロン坐薬() As String
            Get
                Return ResourceManager.GetString("こどもパブロン坐薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コナリスＩＰ() As String
            Get
                Return ResourceManager.GetString("コナリスＩＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コフト顆粒() As String
            Get
                Return ResourceManager.GetString("コフト顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コランチルＡ顆粒() As String
            Get
                Return ResourceManager.GetString("コランチルＡ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コリホグス() As String
            Get
                Return ResourceManager.GetString("コリホグス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワＩＢ２() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワＩＢ２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワＩＢカプセル() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワＩＢカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワＩＢ透明カプセルα() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワＩＢ透明カプセルα", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワＩＢ錠() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワＩＢ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワＩＢ錠ＴＸ() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワＩＢ錠ＴＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワせき止め液ＰＬＵＳ() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワせき止め液ＰＬＵＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ内服液() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ液体かぜ薬() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ液体かぜ薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鎮痛解熱ＬＸα() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鎮痛解熱ＬＸα", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鼻炎ジェルカプセル() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鼻炎ジェルカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鼻炎ソフトミニカプセル() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鼻炎ソフトミニカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鼻炎ソフトミニカプセル子ども用() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鼻炎ソフトミニカプセル子ども用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鼻炎フィルム() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鼻炎フィルム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鼻炎フィルムクール() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鼻炎フィルムクール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コルゲンコーワ鼻炎持続カプセル() As String
            Get
                Return ResourceManager.GetString("コルゲンコーワ鼻炎持続カプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コレスチトールａ() As String
            Get
                Return ResourceManager.GetString("コレスチトールａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コレステガード() As String
            Get
                Return ResourceManager.GetString("コレステガード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コレストン() As String
            Get
                Return ResourceManager.GetString("コレストン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンコン咳止め液() As String
            Get
                Return ResourceManager.GetString("コンコン咳止め液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンジスイＱ() As String
            Get
                Return ResourceManager.GetString("コンジスイＱ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンタック６００ファースト() As String
            Get
                Return ResourceManager.GetString("コンタック６００ファースト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンタック総合かぜ薬昼夜タイプ() As String
            Get
                Return ResourceManager.GetString("コンタック総合かぜ薬昼夜タイプ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンタック総合感冒薬ＥＸ() As String
            Get
                Return ResourceManager.GetString("コンタック総合感冒薬ＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンタック鼻炎Ｚ() As String
            Get
                Return ResourceManager.GetString("コンタック鼻炎Ｚ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンドロイチンＺＳ錠() As String
            Get
                Return ResourceManager.GetString("コンドロイチンＺＳ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コンドロハイ９００ゼリー() As String
            Get
                Return ResourceManager.GetString("コンドロハイ９００ゼリー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ザガードコーワ整腸錠ＰＣ() As String
            Get
                Return ResourceManager.GetString("ザガードコーワ整腸錠ＰＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サクロフィール錠() As String
            Get
                Return ResourceManager.GetString("サクロフィール錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サクロン() As String
            Get
                Return ResourceManager.GetString("サクロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サクロンＱ() As String
            Get
                Return ResourceManager.GetString("サクロンＱ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サクロンＳ() As String
            Get
                Return ResourceManager.GetString("サクロンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ササキノーカイ散剤() As String
            Get
                Return ResourceManager.GetString("ササキノーカイ散剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ササラック() As String
            Get
                Return ResourceManager.GetString("ササラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ザジテンＡＬ鼻炎カプセル() As String
            Get
                Return ResourceManager.GetString("ザジテンＡＬ鼻炎カプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ザッツ() As String
            Get
                Return ResourceManager.GetString("ザッツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ザッツ２１() As String
            Get
                Return ResourceManager.GetString("ザッツ２１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property さとういたみ止め() As String
            Get
                Return ResourceManager.GetString("さとういたみ止め", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サトウ口内軟膏() As String
            Get
                Return ResourceManager.GetString("サトウ口内軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property さとう鎮痛錠() As String
            Get
                Return ResourceManager.GetString("さとう鎮痛錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サトラックス() As String
            Get
                Return ResourceManager.GetString("サトラックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サトラックスビオファイブ() As String
            Get
                Return ResourceManager.GetString("サトラックスビオファイブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サプス軟膏() As String
            Get
                Return ResourceManager.GetString("サプス軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サブロン顆粒() As String
            Get
                Return ResourceManager.GetString("サブロン顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サリゲンＳ() As String
            Get
                Return ResourceManager.GetString("サリゲンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サリドンA() As String
            Get
                Return ResourceManager.GetString("サリドンA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サリドンＷｉ() As String
            Get
                Return ResourceManager.GetString("サリドンＷｉ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サリドンエース() As String
            Get
                Return ResourceManager.GetString("サリドンエース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サリドン顆粒() As String
            Get
                Return ResourceManager.GetString("サリドン顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サワヤカゲン() As String
            Get
                Return ResourceManager.GetString("サワヤカゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サワリン() As String
            Get
                Return ResourceManager.GetString("サワリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property サンコーミョウ() As String
            Get
                Return ResourceManager.GetString("サンコーミョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シーイツ() As String
            Get
                Return ResourceManager.GetString("シーイツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シーイツシズメチールＴ() As String
            Get
                Return ResourceManager.GetString("シーイツシズメチールＴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジーフォーＬ注入軟膏() As String
            Get
                Return ResourceManager.GetString("ジーフォーＬ注入軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジーフォーＬ軟膏() As String
            Get
                Return ResourceManager.GetString("ジーフォーＬ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジェントスルーコーワ細粒() As String
            Get
                Return ResourceManager.GetString("ジェントスルーコーワ細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シオノギ胃腸薬Ｋ細粒() As String
            Get
                Return ResourceManager.GetString("シオノギ胃腸薬Ｋ細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シオノギ解熱鎮痛薬ＡＣＥ() As String
            Get
                Return ResourceManager.GetString("シオノギ解熱鎮痛薬ＡＣＥ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シガノンＣＱ１透明パッチ() As String
            Get
                Return ResourceManager.GetString("シガノンＣＱ１透明パッチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シガノンＣＱ２透明パッチ() As String
            Get
                Return ResourceManager.GetString("シガノンＣＱ２透明パッチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニンＣ() As String
            Get
                Return ResourceManager.GetString("ジキニンＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニン液Ｄ() As String
            Get
                Return ResourceManager.GetString("ジキニン液Ｄ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニン錠エースＩＰ() As String
            Get
                Return ResourceManager.GetString("ジキニン錠エースＩＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニン顆粒Ａ() As String
            Get
                Return ResourceManager.GetString("ジキニン顆粒Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニン顆粒ＩＰ() As String
            Get
                Return ResourceManager.GetString("ジキニン顆粒ＩＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニン顆粒エース() As String
            Get
                Return ResourceManager.GetString("ジキニン顆粒エース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジキニン鼻炎ＡＧ顆粒() As String
            Get
                Return ResourceManager.GetString("ジキニン鼻炎ＡＧ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property システィナＣ() As String
            Get
                Return ResourceManager.GetString("システィナＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シナールＥＸ() As String
            Get
                Return ResourceManager.GetString("シナールＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ジョイントアルファＺ鼻炎カプセル() As String
            Get
                Return ResourceManager.GetString("ジョイントアルファＺ鼻炎カプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シロンＳ() As String
            Get
                Return ResourceManager.GetString("シロンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シンケロＡ() As String
            Get
                Return ResourceManager.GetString("シンケロＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シンコー() As String
            Get
                Return ResourceManager.GetString("シンコー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property シンプトップ() As String
            Get
                Return ResourceManager.GetString("シンプトップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スート顆粒甘草瀉心湯() As String
            Get
                Return ResourceManager.GetString("スート顆粒甘草瀉心湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スカイナーＡＬ錠() As String
            Get
                Return ResourceManager.GetString("スカイナーＡＬ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スカイナー鼻炎Ｎ() As String
            Get
                Return ResourceManager.GetString("スカイナー鼻炎Ｎ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スカイブブロンＥＸ() As String
            Get
                Return ResourceManager.GetString("スカイブブロンＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スカイブブロンファースト() As String
            Get
                Return ResourceManager.GetString("スカイブブロンファースト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スカッタリン() As String
            Get
                Return ResourceManager.GetString("スカッタリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スグナＩＢ() As String
            Get
                Return ResourceManager.GetString("スグナＩＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スグナＩＰ錠ＤＸ() As String
            Get
                Return ResourceManager.GetString("スグナＩＰ錠ＤＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スグナ錠() As String
            Get
                Return ResourceManager.GetString("スグナ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スグナ顆粒() As String
            Get
                Return ResourceManager.GetString("スグナ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スクラート胃腸薬Ｓ() As String
            Get
                Return ResourceManager.GetString("スクラート胃腸薬Ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スクラート胃腸薬錠剤() As String
            Get
                Return ResourceManager.GetString("スクラート胃腸薬錠剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スクラート胃腸薬顆粒() As String
            Get
                Return ResourceManager.GetString("スクラート胃腸薬顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ずつうはいた神経痛廣貫堂() As String
            Get
                Return ResourceManager.GetString("ずつうはいた神経痛廣貫堂", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ズッキノン() As String
            Get
                Return ResourceManager.GetString("ズッキノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スッキリ細粒() As String
            Get
                Return ResourceManager.GetString("スッキリ細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストッパエル下痢止めＥＸ() As String
            Get
                Return ResourceManager.GetString("ストッパエル下痢止めＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストッパ下痢止めＥＸ() As String
            Get
                Return ResourceManager.GetString("ストッパ下痢止めＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストッパ胃腸薬() As String
            Get
                Return ResourceManager.GetString("ストッパ胃腸薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストップ() As String
            Get
                Return ResourceManager.GetString("ストップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナアイビージェル() As String
            Get
                Return ResourceManager.GetString("ストナアイビージェル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナジェルサイナス() As String
            Get
                Return ResourceManager.GetString("ストナジェルサイナス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナデイタイム() As String
            Get
                Return ResourceManager.GetString("ストナデイタイム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナのどスプレー() As String
            Get
                Return ResourceManager.GetString("ストナのどスプレー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナプラス２() As String
            Get
                Return ResourceManager.GetString("ストナプラス２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナプラスジェル２() As String
            Get
                Return ResourceManager.GetString("ストナプラスジェル２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナリニＳ() As String
            Get
                Return ResourceManager.GetString("ストナリニＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナリニＺ() As String
            Get
                Return ResourceManager.GetString("ストナリニＺ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナリニガード() As String
            Get
                Return ResourceManager.GetString("ストナリニガード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストナ去たんカプセル() As String
            Get
                Return ResourceManager.GetString("ストナ去たんカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストバン() As String
            Get
                Return ResourceManager.GetString("ストバン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストマーゼ顆粒() As String
            Get
                Return ResourceManager.GetString("ストマーゼ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストマオフ糖衣錠() As String
            Get
                Return ResourceManager.GetString("ストマオフ糖衣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストマクールＡ細粒() As String
            Get
                Return ResourceManager.GetString("ストマクールＡ細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストレージタイプＧ() As String
            Get
                Return ResourceManager.GetString("ストレージタイプＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストレージタイプＨ() As String
            Get
                Return ResourceManager.GetString("ストレージタイプＨ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストレージタイプＩ() As String
            Get
                Return ResourceManager.GetString("ストレージタイプＩ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ストレージタイプＺＫ() As String
            Get
                Return ResourceManager.GetString("ストレージタイプＺＫ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スパークユンケル() As String
            Get
                Return ResourceManager.GetString("スパークユンケル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ズバリタイムＩＩ() As String
            Get
                Return ResourceManager.GetString("ズバリタイムＩＩ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ズバリ錠Ｑ() As String
            Get
                Return ResourceManager.GetString("ズバリ錠Ｑ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ズバリ錠Ｘ() As String
            Get
                Return ResourceManager.GetString("ズバリ錠Ｘ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ズバリ頭歯利() As String
            Get
                Return ResourceManager.GetString("ズバリ頭歯利", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スパロミンエース() As String
            Get
                Return ResourceManager.GetString("スパロミンエース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スピードストップ錠Ｖ() As String
            Get
                Return ResourceManager.GetString("スピードストップ錠Ｖ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スペジオンＩＰ() As String
            Get
                Return ResourceManager.GetString("スペジオンＩＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スメクタテスミン() As String
            Get
                Return ResourceManager.GetString("スメクタテスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スヤットミン() As String
            Get
                Return ResourceManager.GetString("スヤットミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スラーリア便秘内服液() As String
            Get
                Return ResourceManager.GetString("スラーリア便秘内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スリーピン() As String
            Get
                Return ResourceManager.GetString("スリーピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スリーペイド() As String
            Get
                Return ResourceManager.GetString("スリーペイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スリーミンカプセル() As String
            Get
                Return ResourceManager.GetString("スリーミンカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スリムノール() As String
            Get
                Return ResourceManager.GetString("スリムノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スルーラックＳ() As String
            Get
                Return ResourceManager.GetString("スルーラックＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スルーラックデトファイバー() As String
            Get
                Return ResourceManager.GetString("スルーラックデトファイバー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スルーラックデトファイバーＭ() As String
            Get
                Return ResourceManager.GetString("スルーラックデトファイバーＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スルーラックデルジェンヌ() As String
            Get
                Return ResourceManager.GetString("スルーラックデルジェンヌ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スルーラックプラス() As String
            Get
                Return ResourceManager.GetString("スルーラックプラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property スルピタールＳ() As String
            Get
                Return ResourceManager.GetString("スルピタールＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セイロガン糖衣Ａ() As String
            Get
                Return ResourceManager.GetString("セイロガン糖衣Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セキセチン咳止め() As String
            Get
                Return ResourceManager.GetString("セキセチン咳止め", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セダックス錠() As String
            Get
                Return ResourceManager.GetString("セダックス錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデスＶ() As String
            Get
                Return ResourceManager.GetString("セデスＶ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデスキュア() As String
            Get
                Return ResourceManager.GetString("セデスキュア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデスハイ() As String
            Get
                Return ResourceManager.GetString("セデスハイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデスハイＧ() As String
            Get
                Return ResourceManager.GetString("セデスハイＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデスファースト() As String
            Get
                Return ResourceManager.GetString("セデスファースト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデトンクール() As String
            Get
                Return ResourceManager.GetString("セデトンクール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セデリンＫ() As String
            Get
                Return ResourceManager.GetString("セデリンＫ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナ７() As String
            Get
                Return ResourceManager.GetString("ゼナ７", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナＦＩ() As String
            Get
                Return ResourceManager.GetString("ゼナＦＩ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナＦＩＩ() As String
            Get
                Return ResourceManager.GetString("ゼナＦＩＩ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナＦＯＩ() As String
            Get
                Return ResourceManager.GetString("ゼナＦＯＩ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナＦＯＩＩＩ() As String
            Get
                Return ResourceManager.GetString("ゼナＦＯＩＩＩ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナＦＯジンジャー() As String
            Get
                Return ResourceManager.GetString("ゼナＦＯジンジャー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナＦＯファースト() As String
            Get
                Return ResourceManager.GetString("ゼナＦＯファースト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナキング() As String
            Get
                Return ResourceManager.GetString("ゼナキング", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナジンジャー() As String
            Get
                Return ResourceManager.GetString("ゼナジンジャー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼナノンカフェ() As String
            Get
                Return ResourceManager.GetString("ゼナノンカフェ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セピーせき止めカプセル() As String
            Get
                Return ResourceManager.GetString("セピーせき止めカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セピーせき止め顆粒() As String
            Get
                Return ResourceManager.GetString("セピーせき止め顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セピー鼻炎ソフトＮ() As String
            Get
                Return ResourceManager.GetString("セピー鼻炎ソフトＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セミドン顆粒() As String
            Get
                Return ResourceManager.GetString("セミドン顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼリアカルシウム液() As String
            Get
                Return ResourceManager.GetString("ゼリアカルシウム液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼリアスＶ５() As String
            Get
                Return ResourceManager.GetString("ゼリアスＶ５", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゼリア地竜エキス顆粒() As String
            Get
                Return ResourceManager.GetString("ゼリア地竜エキス顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セルベール() As String
            Get
                Return ResourceManager.GetString("セルベール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セルベール胃腸錠() As String
            Get
                Return ResourceManager.GetString("セルベール胃腸錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property セレキノンＳ() As String
            Get
                Return ResourceManager.GetString("セレキノンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センナ錠() As String
            Get
                Return ResourceManager.GetString("センナ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパア() As String
            Get
                Return ResourceManager.GetString("センパア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアＫｉｄｓドリンク() As String
            Get
                Return ResourceManager.GetString("センパアＫｉｄｓドリンク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアＱＴ() As String
            Get
                Return ResourceManager.GetString("センパアＱＴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアＱＴジュニア() As String
            Get
                Return ResourceManager.GetString("センパアＱＴジュニア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアＳ() As String
            Get
                Return ResourceManager.GetString("センパアＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアトラベル１() As String
            Get
                Return ResourceManager.GetString("センパアトラベル１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアドリンク() As String
            Get
                Return ResourceManager.GetString("センパアドリンク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパアプチベリー() As String
            Get
                Return ResourceManager.GetString("センパアプチベリー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property センパア液() As String
            Get
                Return ResourceManager.GetString("センパア液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ソルマックＥＸ() As String
            Get
                Return ResourceManager.GetString("ソルマックＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ソルマックゴールド胃腸液() As String
            Get
                Return ResourceManager.GetString("ソルマックゴールド胃腸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ソルマックプラス() As String
            Get
                Return ResourceManager.GetString("ソルマックプラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ソルマック胃腸液プラス() As String
            Get
                Return ResourceManager.GetString("ソルマック胃腸液プラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダイマイノーセイ() As String
            Get
                Return ResourceManager.GetString("ダイマイノーセイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タイレノールＡ() As String
            Get
                Return ResourceManager.GetString("タイレノールＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タウロミン() As String
            Get
                Return ResourceManager.GetString("タウロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケダ乗り物酔い止め() As String
            Get
                Return ResourceManager.GetString("タケダ乗り物酔い止め", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケダ漢方便秘薬() As String
            Get
                Return ResourceManager.GetString("タケダ漢方便秘薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケダ漢方胃腸薬Ａ() As String
            Get
                Return ResourceManager.GetString("タケダ漢方胃腸薬Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケダ漢方胃腸薬Ｋ() As String
            Get
                Return ResourceManager.GetString("タケダ漢方胃腸薬Ｋ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダスモックａ() As String
            Get
                Return ResourceManager.GetString("ダスモックａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダスモックＳＰ() As String
            Get
                Return ResourceManager.GetString("ダスモックＳＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タナベ胃腸薬ウルソ() As String
            Get
                Return ResourceManager.GetString("タナベ胃腸薬ウルソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タナベ胃腸薬調律() As String
            Get
                Return ResourceManager.GetString("タナベ胃腸薬調律", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオタミン() As String
            Get
                Return ResourceManager.GetString("チオタミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオタミンゴールド内服液() As String
            Get
                Return ResourceManager.GetString("チオタミンゴールド内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタゴールド() As String
            Get
                Return ResourceManager.GetString("チオビタゴールド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタゴールド２０００() As String
            Get
                Return ResourceManager.GetString("チオビタゴールド２０００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタゴールドα() As String
            Get
                Return ResourceManager.GetString("チオビタゴールドα", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタドリンク() As String
            Get
                Return ResourceManager.GetString("チオビタドリンク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタドリンク１０００() As String
            Get
                Return ResourceManager.GetString("チオビタドリンク１０００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタドリンク２０００() As String
            Get
                Return ResourceManager.GetString("チオビタドリンク２０００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオビタドリンクアイビタス() As String
            Get
                Return ResourceManager.GetString("チオビタドリンクアイビタス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チクナイン() As String
            Get
                Return ResourceManager.GetString("チクナイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヂナンコーソフト() As String
            Get
                Return ResourceManager.GetString("ヂナンコーソフト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヂナンコーハイＡＸ() As String
            Get
                Return ResourceManager.GetString("ヂナンコーハイＡＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チミコデシロップＮ() As String
            Get
                Return ResourceManager.GetString("チミコデシロップＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チョイスＢＢドリンクライト() As String
            Get
                Return ResourceManager.GetString("チョイスＢＢドリンクライト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チョコラＡＤ() As String
            Get
                Return ResourceManager.GetString("チョコラＡＤ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
