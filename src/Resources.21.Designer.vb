Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  _トブラシン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トブラシン点眼() As String
            Get
                Return ResourceManager.GetString("_トブラシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トフラニール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トフラニール() As String
            Get
                Return ResourceManager.GetString("_トフラニール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トブラマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トブラマイシン() As String
            Get
                Return ResourceManager.GetString("_トブラマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドプラム注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドプラム注() As String
            Get
                Return ResourceManager.GetString("_ドプラム注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トホグリフロジン水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トホグリフロジン水和物() As String
            Get
                Return ResourceManager.GetString("_トホグリフロジン水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドボネックス軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドボネックス軟膏() As String
            Get
                Return ResourceManager.GetString("_ドボネックス軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドボベットゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドボベットゲル() As String
            Get
                Return ResourceManager.GetString("_ドボベットゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドボベットフォーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドボベットフォーム() As String
            Get
                Return ResourceManager.GetString("_ドボベットフォーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドボベット軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドボベット軟膏() As String
            Get
                Return ResourceManager.GetString("_ドボベット軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドミフェン臭化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドミフェン臭化物() As String
            Get
                Return ResourceManager.GetString("_ドミフェン臭化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トミロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トミロン() As String
            Get
                Return ResourceManager.GetString("_トミロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドミン() As String
            Get
                Return ResourceManager.GetString("_ドミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドメナン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドメナン() As String
            Get
                Return ResourceManager.GetString("_ドメナン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トヨファロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トヨファロール() As String
            Get
                Return ResourceManager.GetString("_トヨファロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドラール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドラール() As String
            Get
                Return ResourceManager.GetString("_ドラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドライゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドライゲル() As String
            Get
                Return ResourceManager.GetString("_ドライゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トライコア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トライコア() As String
            Get
                Return ResourceManager.GetString("_トライコア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トライシー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トライシー() As String
            Get
                Return ResourceManager.GetString("_トライシー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラクリア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラクリア() As String
            Get
                Return ResourceManager.GetString("_トラクリア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラコナ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラコナ() As String
            Get
                Return ResourceManager.GetString("_トラコナ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラサコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラサコール() As String
            Get
                Return ResourceManager.GetString("_トラサコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラスツズマブBS点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラスツズマブBS点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_トラスツズマブBS点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラスツズマブエムタンシン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラスツズマブエムタンシン三角() As String
            Get
                Return ResourceManager.GetString("_トラスツズマブエムタンシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラスツズマブデルクステカン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラスツズマブデルクステカン三角() As String
            Get
                Return ResourceManager.GetString("_トラスツズマブデルクステカン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラセミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラセミド() As String
            Get
                Return ResourceManager.GetString("_トラセミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラゼンタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラゼンタ() As String
            Get
                Return ResourceManager.GetString("_トラゼンタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラゾドン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラゾドン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トラゾドン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラチモ配合点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラチモ配合点眼() As String
            Get
                Return ResourceManager.GetString("_トラチモ配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラップオンパップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラップオンパップ() As String
            Get
                Return ResourceManager.GetString("_トラップオンパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラディアンス配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラディアンス配合() As String
            Get
                Return ResourceManager.GetString("_トラディアンス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラニラスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラニラスト() As String
            Get
                Return ResourceManager.GetString("_トラニラスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラニラスト点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラニラスト点眼() As String
            Get
                Return ResourceManager.GetString("_トラニラスト点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラネキサム酸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラネキサム酸() As String
            Get
                Return ResourceManager.GetString("_トラネキサム酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラネキサム酸注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラネキサム酸注() As String
            Get
                Return ResourceManager.GetString("_トラネキサム酸注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラバタンズ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラバタンズ点眼() As String
            Get
                Return ResourceManager.GetString("_トラバタンズ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラピジル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラピジル() As String
            Get
                Return ResourceManager.GetString("_トラピジル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドラビリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドラビリン() As String
            Get
                Return ResourceManager.GetString("_ドラビリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラピロイド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラピロイド() As String
            Get
                Return ResourceManager.GetString("_トラピロイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラフェルミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラフェルミン() As String
            Get
                Return ResourceManager.GetString("_トラフェルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドラフトン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドラフトン() As String
            Get
                Return ResourceManager.GetString("_ドラフトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラベクテジン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラベクテジン三角() As String
            Get
                Return ResourceManager.GetString("_トラベクテジン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラベルミン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラベルミン注() As String
            Get
                Return ResourceManager.GetString("_トラベルミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラベルミン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラベルミン配合() As String
            Get
                Return ResourceManager.GetString("_トラベルミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラボプロスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラボプロスト() As String
            Get
                Return ResourceManager.GetString("_トラボプロスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラボプロストチモロールマレイン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラボプロストチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_トラボプロストチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラボプロスト点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラボプロスト点眼() As String
            Get
                Return ResourceManager.GetString("_トラボプロスト点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマール() As String
            Get
                Return ResourceManager.GetString("_トラマール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマール三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマール三角() As String
            Get
                Return ResourceManager.GetString("_トラマール三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマゾリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマゾリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トラマゾリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマゾリン点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマゾリン点鼻() As String
            Get
                Return ResourceManager.GetString("_トラマゾリン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマドール塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマドール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トラマドール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマドール塩酸塩アセトアミノフェン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマドール塩酸塩アセトアミノフェン() As String
            Get
                Return ResourceManager.GetString("_トラマドール塩酸塩アセトアミノフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラマドール塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラマドール塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_トラマドール塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドラマミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドラマミン() As String
            Get
                Return ResourceManager.GetString("_ドラマミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラムセット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラムセット配合() As String
            Get
                Return ResourceManager.GetString("_トラムセット配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラメチニブジメチルスルホキシド付加物三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラメチニブジメチルスルホキシド付加物三角() As String
            Get
                Return ResourceManager.GetString("_トラメチニブジメチルスルホキシド付加物三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラメラス点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラメラス点眼() As String
            Get
                Return ResourceManager.GetString("_トラメラス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラロキヌマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラロキヌマブ() As String
            Get
                Return ResourceManager.GetString("_トラロキヌマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トランコロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トランコロン() As String
            Get
                Return ResourceManager.GetString("_トランコロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トランコロンＰ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トランコロンＰ配合() As String
            Get
                Return ResourceManager.GetString("_トランコロンＰ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トランサミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トランサミン() As String
            Get
                Return ResourceManager.GetString("_トランサミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トランサミン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トランサミン注() As String
            Get
                Return ResourceManager.GetString("_トランサミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドランジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドランジン() As String
            Get
                Return ResourceManager.GetString("_ドランジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トランデート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トランデート() As String
            Get
                Return ResourceManager.GetString("_トランデート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トラントーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トラントーワ() As String
            Get
                Return ResourceManager.GetString("_トラントーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トランドラプリル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トランドラプリル() As String
            Get
                Return ResourceManager.GetString("_トランドラプリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリアゾラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリアゾラム() As String
            Get
                Return ResourceManager.GetString("_トリアゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリアムシノロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリアムシノロン() As String
            Get
                Return ResourceManager.GetString("_トリアムシノロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリアムシノロンアセトニド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリアムシノロンアセトニド() As String
            Get
                Return ResourceManager.GetString("_トリアムシノロンアセトニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリアムテレン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリアムテレン() As String
            Get
                Return ResourceManager.GetString("_トリアムテレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリアラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリアラム() As String
            Get
                Return ResourceManager.GetString("_トリアラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリーメク配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリーメク配合() As String
            Get
                Return ResourceManager.GetString("_トリーメク配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリエンチン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリエンチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トリエンチン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリキノシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリキノシン() As String
            Get
                Return ResourceManager.GetString("_トリキノシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリキュラー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリキュラー() As String
            Get
                Return ResourceManager.GetString("_トリキュラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリクロホスナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリクロホスナトリウム() As String
            Get
                Return ResourceManager.GetString("_トリクロホスナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリクロリール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリクロリール() As String
            Get
                Return ResourceManager.GetString("_トリクロリール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリクロルメチアジド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリクロルメチアジド() As String
            Get
                Return ResourceManager.GetString("_トリクロルメチアジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリシノロンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリシノロンクリーム() As String
            Get
                Return ResourceManager.GetString("_トリシノロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリシノロンゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリシノロンゲル() As String
            Get
                Return ResourceManager.GetString("_トリシノロンゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリスメン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリスメン() As String
            Get
                Return ResourceManager.GetString("_トリスメン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリセダイド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリセダイド() As String
            Get
                Return ResourceManager.GetString("_トリセダイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリセノックス点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリセノックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_トリセノックス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリゾン消毒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリゾン消毒() As String
            Get
                Return ResourceManager.GetString("_トリゾン消毒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリデミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリデミン() As String
            Get
                Return ResourceManager.GetString("_トリデミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリテレン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリテレン() As String
            Get
                Return ResourceManager.GetString("_トリテレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリドセラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリドセラン() As String
            Get
                Return ResourceManager.GetString("_トリドセラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリドセラン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリドセラン配合() As String
            Get
                Return ResourceManager.GetString("_トリドセラン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリノシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリノシン() As String
            Get
                Return ResourceManager.GetString("_トリノシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリノシンS注射液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリノシンS注射液() As String
            Get
                Return ResourceManager.GetString("_トリノシンS注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリパミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリパミド() As String
            Get
                Return ResourceManager.GetString("_トリパミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリビック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリビック() As String
            Get
                Return ResourceManager.GetString("_トリビック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリフェジノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリフェジノン() As String
            Get
                Return ResourceManager.GetString("_トリフェジノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリプタノール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリプタノール() As String
            Get
                Return ResourceManager.GetString("_トリプタノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリフルリジンチピラシル塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリフルリジンチピラシル塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_トリフルリジンチピラシル塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリフロペラジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリフロペラジン() As String
            Get
                Return ResourceManager.GetString("_トリフロペラジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリフロペラジン糖衣 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリフロペラジン糖衣() As String
            Get
                Return ResourceManager.GetString("_トリフロペラジン糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリプロリジン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリプロリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トリプロリジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリプロリジン塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリプロリジン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_トリプロリジン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリヘキシフェニジル塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリヘキシフェニジル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トリヘキシフェニジル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリヘキシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリヘキシン() As String
            Get
                Return ResourceManager.GetString("_トリヘキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドリペネム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドリペネム水和物() As String
            Get
                Return ResourceManager.GetString("_ドリペネム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリベノシド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリベノシド() As String
            Get
                Return ResourceManager.GetString("_トリベノシド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリベノシドリドカイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリベノシドリドカイン() As String
            Get
                Return ResourceManager.GetString("_トリベノシドリドカイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリホモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリホモン() As String
            Get
                Return ResourceManager.GetString("_トリホモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリミプラミンマレイン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリミプラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_トリミプラミンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリメタジオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリメタジオン() As String
            Get
                Return ResourceManager.GetString("_トリメタジオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリメタジジン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリメタジジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トリメタジジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリメトキノール塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリメトキノール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トリメトキノール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリメトキノール塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリメトキノール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_トリメトキノール塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリメブチンマレイン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリメブチンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_トリメブチンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリモール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリモール() As String
            Get
                Return ResourceManager.GetString("_トリモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリラホン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリラホン() As String
            Get
                Return ResourceManager.GetString("_トリラホン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリロスタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリロスタン() As String
            Get
                Return ResourceManager.GetString("_トリロスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トリンテリックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トリンテリックス() As String
            Get
                Return ResourceManager.GetString("_トリンテリックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルーミン点眼点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルーミン点眼点鼻() As String
            Get
                Return ResourceManager.GetString("_ドルーミン点眼点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルカプ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルカプ三角() As String
            Get
                Return ResourceManager.GetString("_トルカプ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルクシール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルクシール() As String
            Get
                Return ResourceManager.GetString("_トルクシール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルコール() As String
            Get
                Return ResourceManager.GetString("_ドルコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルシトリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルシトリン() As String
            Get
                Return ResourceManager.GetString("_トルシトリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルセン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルセン() As String
            Get
                Return ResourceManager.GetString("_ドルセン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルソプト点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルソプト点眼() As String
            Get
                Return ResourceManager.GetString("_トルソプト点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルゾラミド塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルゾラミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ドルゾラミド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルゾラミド塩酸塩チモロールマレイン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルゾラミド塩酸塩チモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_ドルゾラミド塩酸塩チモロールマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルツ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルツ皮下注() As String
            Get
                Return ResourceManager.GetString("_トルツ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルテグラビルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルテグラビルナトリウム() As String
            Get
                Return ResourceManager.GetString("_ドルテグラビルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルテロジン酒石酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルテロジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_トルテロジン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルナー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルナー() As String
            Get
                Return ResourceManager.GetString("_ドルナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルナーゼアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルナーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_ドルナーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルナフタート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルナフタート() As String
            Get
                Return ResourceManager.GetString("_トルナフタート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルナリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルナリン() As String
            Get
                Return ResourceManager.GetString("_ドルナリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルバナシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルバナシン() As String
            Get
                Return ResourceManager.GetString("_トルバナシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルバプタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルバプタン() As String
            Get
                Return ResourceManager.GetString("_トルバプタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルバプタンリン酸エステルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルバプタンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_トルバプタンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルブタミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルブタミド() As String
            Get
                Return ResourceManager.GetString("_トルブタミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルペリゾン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルペリゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_トルペリゾン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルミカム注射液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルミカム注射液() As String
            Get
                Return ResourceManager.GetString("_ドルミカム注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルミジンパスタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルミジンパスタ() As String
            Get
                Return ResourceManager.GetString("_ドルミジンパスタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルミナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルミナール() As String
            Get
                Return ResourceManager.GetString("_トルミナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドルモロール配合点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドルモロール配合点眼() As String
            Get
                Return ResourceManager.GetString("_ドルモロール配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トルリシティ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トルリシティ皮下注() As String
            Get
                Return ResourceManager.GetString("_トルリシティ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレアキシン点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレアキシン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_トレアキシン点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレキサメット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレキサメット() As String
            Get
                Return ResourceManager.GetString("_トレキサメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレキサメット三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレキサメット三角() As String
            Get
                Return ResourceManager.GetString("_トレキサメット三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレシーバ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレシーバ注() As String
            Get
                Return ResourceManager.GetString("_トレシーバ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレチノイントコフェリル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレチノイントコフェリル() As String
            Get
                Return ResourceManager.GetString("_トレチノイントコフェリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレチノイン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレチノイン三角() As String
            Get
                Return ResourceManager.GetString("_トレチノイン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレドミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレドミン() As String
            Get
                Return ResourceManager.GetString("_トレドミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドレニゾンテープ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドレニゾンテープ() As String
            Get
                Return ResourceManager.GetString("_ドレニゾンテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレビアノーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレビアノーム() As String
            Get
                Return ResourceManager.GetString("_トレビアノーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレピブトン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレピブトン() As String
            Get
                Return ResourceManager.GetString("_トレピブトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレプロスチニル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレプロスチニル() As String
            Get
                Return ResourceManager.GetString("_トレプロスチニル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレプロスト吸入 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレプロスト吸入() As String
            Get
                Return ResourceManager.GetString("_トレプロスト吸入", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレプロスト注射液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレプロスト注射液() As String
            Get
                Return ResourceManager.GetString("_トレプロスト注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレミフェンクエン酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレミフェンクエン酸塩三角() As String
            Get
                Return ResourceManager.GetString("_トレミフェンクエン酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレミフェン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレミフェン三角() As String
            Get
                Return ResourceManager.GetString("_トレミフェン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレミン() As String
            Get
                Return ResourceManager.GetString("_トレミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレムフィア皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレムフィア皮下注() As String
            Get
                Return ResourceManager.GetString("_トレムフィア皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレメリムマブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレメリムマブ三角() As String
            Get
                Return ResourceManager.GetString("_トレメリムマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレラグリプチンコハク酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレラグリプチンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("_トレラグリプチンコハク酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トレリーフ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トレリーフ() As String
            Get
                Return ResourceManager.GetString("_トレリーフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドロエチ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドロエチ配合() As String
            Get
                Return ResourceManager.GetString("_ドロエチ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドロキシドパ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドロキシドパ() As String
            Get
                Return ResourceManager.GetString("_ドロキシドパ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロキシピド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロキシピド() As String
            Get
                Return ResourceManager.GetString("_トロキシピド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロキシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロキシン() As String
            Get
                Return ResourceManager.GetString("_トロキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロデルビ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロデルビ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_トロデルビ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロノーム配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロノーム配合() As String
            Get
                Return ResourceManager.GetString("_トロノーム配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロピカミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロピカミド() As String
            Get
                Return ResourceManager.GetString("_トロピカミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロピカミド点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロピカミド点眼() As String
            Get
                Return ResourceManager.GetString("_トロピカミド点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロビシン筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロビシン筋注() As String
            Get
                Return ResourceManager.GetString("_トロビシン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロピセトロン塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロピセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_トロピセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドロペリドール注射液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドロペリドール注射液() As String
            Get
                Return ResourceManager.GetString("_ドロペリドール注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロペロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロペロン() As String
            Get
                Return ResourceManager.GetString("_トロペロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロペロン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロペロン注() As String
            Get
                Return ResourceManager.GetString("_トロペロン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドロレプタン注射液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドロレプタン注射液() As String
            Get
                Return ResourceManager.GetString("_ドロレプタン注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロンビン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロンビン() As String
            Get
                Return ResourceManager.GetString("_トロンビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロンヘイム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロンヘイム() As String
            Get
                Return ResourceManager.GetString("_トロンヘイム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _トロンボモデュリンアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _トロンボモデュリンアルファ() As String
            Get
                Return ResourceManager.GetString("_トロンボモデュリンアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドンペリドン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドンペリドン() As String
            Get
                Return ResourceManager.GetString("_ドンペリドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドンペリドン坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドンペリドン坐剤() As String
            Get
                Return ResourceManager.GetString("_ドンペリドン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ドンペリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ドンペリン() As String
            Get
                Return ResourceManager.GetString("_ドンペリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナーカリシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナーカリシン() As String
            Get
                Return ResourceManager.GetString("_ナーカリシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナーセット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナーセット配合() As String
            Get
                Return ResourceManager.GetString("_ナーセット配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナーブロック筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナーブロック筋注() As String
            Get
                Return ResourceManager.GetString("_ナーブロック筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナーベル点鼻点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナーベル点鼻点眼() As String
            Get
                Return ResourceManager.GetString("_ナーベル点鼻点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナイキサン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナイキサン() As String
            Get
                Return ResourceManager.GetString("_ナイキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナイクリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナイクリン() As String
            Get
                Return ResourceManager.GetString("_ナイクリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナイスタール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナイスタール() As String
            Get
                Return ResourceManager.GetString("_ナイスタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナイスタチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナイスタチン() As String
            Get
                Return ResourceManager.GetString("_ナイスタチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナイスピー点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナイスピー点鼻() As String
            Get
                Return ResourceManager.GetString("_ナイスピー点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナウザート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナウザート() As String
            Get
                Return ResourceManager.GetString("_ナウザート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナウゼリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナウゼリン() As String
            Get
                Return ResourceManager.GetString("_ナウゼリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナウゼリン坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナウゼリン坐剤() As String
            Get
                Return ResourceManager.GetString("_ナウゼリン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナオリーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナオリーゼ() As String
            Get
                Return ResourceManager.GetString("_ナオリーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナグラザイム点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナグラザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ナグラザイム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナコグベータペゴル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナコグベータペゴル() As String
            Get
                Return ResourceManager.GetString("_ナコグベータペゴル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナサチーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナサチーム() As String
            Get
                Return ResourceManager.GetString("_ナサチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナサニール点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナサニール点鼻() As String
            Get
                Return ResourceManager.GetString("_ナサニール点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナシビン点鼻点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナシビン点鼻点眼() As String
            Get
                Return ResourceManager.GetString("_ナシビン点鼻点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナジフロキサシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナジフロキサシン() As String
            Get
                Return ResourceManager.GetString("_ナジフロキサシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナジフロキサシンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナジフロキサシンクリーム() As String
            Get
                Return ResourceManager.GetString("_ナジフロキサシンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナジフロキサシンローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナジフロキサシンローション() As String
            Get
                Return ResourceManager.GetString("_ナジフロキサシンローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナジフロクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナジフロクリーム() As String
            Get
                Return ResourceManager.GetString("_ナジフロクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナジフロローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナジフロローション() As String
            Get
                Return ResourceManager.GetString("_ナジフロローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナジロキサン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナジロキサン() As String
            Get
                Return ResourceManager.GetString("_ナジロキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナシロビン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナシロビン() As String
            Get
                Return ResourceManager.GetString("_ナシロビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナゼア三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナゼア三角() As String
            Get
                Return ResourceManager.GetString("_ナゼア三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナゼア注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナゼア注三角() As String
            Get
                Return ResourceManager.GetString("_ナゼア注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナゾネックス点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナゾネックス点鼻() As String
            Get
                Return ResourceManager.GetString("_ナゾネックス点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナタリズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナタリズマブ() As String
            Get
                Return ResourceManager.GetString("_ナタリズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナチルジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナチルジン() As String
            Get
                Return ResourceManager.GetString("_ナチルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナックレス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナックレス() As String
            Get
                Return ResourceManager.GetString("_ナックレス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナディック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナディック() As String
            Get
                Return ResourceManager.GetString("_ナディック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナテグリニド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナテグリニド() As String
            Get
                Return ResourceManager.GetString("_ナテグリニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナトリックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナトリックス() As String
            Get
                Return ResourceManager.GetString("_ナトリックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナドロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナドロール() As String
            Get
                Return ResourceManager.GetString("_ナドロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナナドラＡＱネーザル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナナドラＡＱネーザル() As String
            Get
                Return ResourceManager.GetString("_ナナドラＡＱネーザル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナノゾラ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナノゾラ皮下注() As String
            Get
                Return ResourceManager.GetString("_ナノゾラ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナパ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナパ() As String
            Get
                Return ResourceManager.GetString("_ナパ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナパゲルンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナパゲルンクリーム() As String
            Get
                Return ResourceManager.GetString("_ナパゲルンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナパゲルンローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナパゲルンローション() As String
            Get
                Return ResourceManager.GetString("_ナパゲルンローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナパゲルン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナパゲルン軟膏() As String
            Get
                Return ResourceManager.GetString("_ナパゲルン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ナパジシル酸アクラトニウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ナパジシル酸アクラトニウム() As String
            Get
                Return ResourceManager.GetString("_ナパジシル酸アクラトニウム", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
