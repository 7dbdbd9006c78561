Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  _リッコウサン立効散 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リッコウサン立効散() As String
            Get
                Return ResourceManager.GetString("_リッコウサン立効散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リットフーロ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リットフーロ() As String
            Get
                Return ResourceManager.GetString("_リットフーロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リティンパ耳科用 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リティンパ耳科用() As String
            Get
                Return ResourceManager.GetString("_リティンパ耳科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドーラ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドーラ() As String
            Get
                Return ResourceManager.GetString("_リドーラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドカイン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドカイン() As String
            Get
                Return ResourceManager.GetString("_リドカイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドカインプロピトカイン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドカインプロピトカイン() As String
            Get
                Return ResourceManager.GetString("_リドカインプロピトカイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドカイン塩酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドカイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_リドカイン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドカイン塩酸塩注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_リドカイン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドカイン注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドカイン注() As String
            Get
                Return ResourceManager.GetString("_リドカイン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトゴビ三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトゴビ三角() As String
            Get
                Return ResourceManager.GetString("_リトゴビ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトドリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトドリン() As String
            Get
                Return ResourceManager.GetString("_リトドリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトドリン塩酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_リトドリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトドリン塩酸塩点滴静注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトドリン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_リトドリン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトナビル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトナビル() As String
            Get
                Return ResourceManager.GetString("_リトナビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドベノン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドベノン() As String
            Get
                Return ResourceManager.GetString("_リドベノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドメックスコーワクリーム に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドメックスコーワクリーム() As String
            Get
                Return ResourceManager.GetString("_リドメックスコーワクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドメックスコーワローション に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドメックスコーワローション() As String
            Get
                Return ResourceManager.GetString("_リドメックスコーワローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リドメックスコーワ軟膏 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リドメックスコーワ軟膏() As String
            Get
                Return ResourceManager.GetString("_リドメックスコーワ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトメリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトメリン() As String
            Get
                Return ResourceManager.GetString("_リトメリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リトレシチニブトシル酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リトレシチニブトシル酸塩() As String
            Get
                Return ResourceManager.GetString("_リトレシチニブトシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リナグリプチン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リナグリプチン() As String
            Get
                Return ResourceManager.GetString("_リナグリプチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リナクロチド に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リナクロチド() As String
            Get
                Return ResourceManager.GetString("_リナクロチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リネイルゲル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リネイルゲル() As String
            Get
                Return ResourceManager.GetString("_リネイルゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リネステロン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リネステロン() As String
            Get
                Return ResourceManager.GetString("_リネステロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リネゾリド に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リネゾリド() As String
            Get
                Return ResourceManager.GetString("_リネゾリド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リネゾリド注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リネゾリド注() As String
            Get
                Return ResourceManager.GetString("_リネゾリド注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リノコートパウダー に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リノコートパウダー() As String
            Get
                Return ResourceManager.GetString("_リノコートパウダー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リノコート鼻用 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リノコート鼻用() As String
            Get
                Return ResourceManager.GetString("_リノコート鼻用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リノジェット吸入液 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リノジェット吸入液() As String
            Get
                Return ResourceManager.GetString("_リノジェット吸入液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リノロサール注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リノロサール注() As String
            Get
                Return ResourceManager.GetString("_リノロサール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リノロサール眼科耳鼻科用 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リノロサール眼科耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_リノロサール眼科耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバーロキサバン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバーロキサバン() As String
            Get
                Return ResourceManager.GetString("_リバーロキサバン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバオール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバオール() As String
            Get
                Return ResourceManager.GetString("_リバオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リパクレオン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リパクレオン() As String
            Get
                Return ResourceManager.GetString("_リパクレオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リパスジル塩酸塩水和物 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リパスジル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_リパスジル塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リパスジル塩酸塩水和物ブリモニジン酒石酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リパスジル塩酸塩水和物ブリモニジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_リパスジル塩酸塩水和物ブリモニジン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバスタッチパッチ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバスタッチパッチ() As String
            Get
                Return ResourceManager.GetString("_リバスタッチパッチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバスチグミン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバスチグミン() As String
            Get
                Return ResourceManager.GetString("_リバスチグミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバゼブ配合 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバゼブ配合() As String
            Get
                Return ResourceManager.GetString("_リバゼブ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リハビックス輸液 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リハビックス輸液() As String
            Get
                Return ResourceManager.GetString("_リハビックス輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバビリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバビリン() As String
            Get
                Return ResourceManager.GetString("_リバビリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバレバン配合 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバレバン配合() As String
            Get
                Return ResourceManager.GetString("_リバレバン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リバロ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リバロ() As String
            Get
                Return ResourceManager.GetString("_リバロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リビゲット点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リビゲット点眼() As String
            Get
                Return ResourceManager.GetString("_リビゲット点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リピディル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リピディル() As String
            Get
                Return ResourceManager.GetString("_リピディル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リピトール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リピトール() As String
            Get
                Return ResourceManager.GetString("_リピトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リビリスター に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リビリスター() As String
            Get
                Return ResourceManager.GetString("_リビリスター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リファキシミン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リファキシミン() As String
            Get
                Return ResourceManager.GetString("_リファキシミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リファジン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リファジン() As String
            Get
                Return ResourceManager.GetString("_リファジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リファタック に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リファタック() As String
            Get
                Return ResourceManager.GetString("_リファタック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リファブチン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リファブチン() As String
            Get
                Return ResourceManager.GetString("_リファブチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リファンピシン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リファンピシン() As String
            Get
                Return ResourceManager.GetString("_リファンピシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフェロン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフェロン() As String
            Get
                Return ResourceManager.GetString("_リフェロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフォロース に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフォロース() As String
            Get
                Return ResourceManager.GetString("_リフォロース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフキシマ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフキシマ() As String
            Get
                Return ResourceManager.GetString("_リフキシマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフタマイシン点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフタマイシン点眼() As String
            Get
                Return ResourceManager.GetString("_リフタマイシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リブタヨ点滴静注三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リブタヨ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_リブタヨ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リブテンシティ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リブテンシティ() As String
            Get
                Return ResourceManager.GetString("_リブテンシティ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフヌア に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフヌア() As String
            Get
                Return ResourceManager.GetString("_リフヌア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リプノール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リプノール() As String
            Get
                Return ResourceManager.GetString("_リプノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフラップシート に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフラップシート() As String
            Get
                Return ResourceManager.GetString("_リフラップシート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフラップ軟膏 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフラップ軟膏() As String
            Get
                Return ResourceManager.GetString("_リフラップ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リプレガル点滴静注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リプレガル点滴静注() As String
            Get
                Return ResourceManager.GetString("_リプレガル点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リフレックス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リフレックス() As String
            Get
                Return ResourceManager.GetString("_リフレックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リベルサス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リベルサス() As String
            Get
                Return ResourceManager.GetString("_リベルサス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポアウト に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポアウト() As String
            Get
                Return ResourceManager.GetString("_リポアウト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポオフ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポオフ() As String
            Get
                Return ResourceManager.GetString("_リポオフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボール() As String
            Get
                Return ResourceManager.GetString("_リボール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポクリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポクリン() As String
            Get
                Return ResourceManager.GetString("_リポクリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポコバン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポコバン() As String
            Get
                Return ResourceManager.GetString("_リポコバン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポザート に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポザート() As String
            Get
                Return ResourceManager.GetString("_リポザート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボスチン点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボスチン点眼() As String
            Get
                Return ResourceManager.GetString("_リボスチン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボスチン点鼻 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボスチン点鼻() As String
            Get
                Return ResourceManager.GetString("_リボスチン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポダウン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポダウン() As String
            Get
                Return ResourceManager.GetString("_リポダウン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボトリール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボトリール() As String
            Get
                Return ResourceManager.GetString("_リボトリール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポバス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポバス() As String
            Get
                Return ResourceManager.GetString("_リポバス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポバトール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポバトール() As String
            Get
                Return ResourceManager.GetString("_リポバトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボビス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボビス() As String
            Get
                Return ResourceManager.GetString("_リボビス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボビックス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボビックス() As String
            Get
                Return ResourceManager.GetString("_リボビックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポブコール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポブコール() As String
            Get
                Return ResourceManager.GetString("_リポブコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボフラビン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボフラビン() As String
            Get
                Return ResourceManager.GetString("_リボフラビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボフラビン酪酸エステル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボフラビン酪酸エステル() As String
            Get
                Return ResourceManager.GetString("_リボフラビン酪酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リボフラビン酪酸エステルナトリウム に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リボフラビン酪酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_リボフラビン酪酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポブロック に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポブロック() As String
            Get
                Return ResourceManager.GetString("_リポブロック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リポラＭ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リポラＭ() As String
            Get
                Return ResourceManager.GetString("_リポラＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リマーク に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リマーク() As String
            Get
                Return ResourceManager.GetString("_リマーク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リマクタン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リマクタン() As String
            Get
                Return ResourceManager.GetString("_リマクタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リマチル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リマチル() As String
            Get
                Return ResourceManager.GetString("_リマチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リマプロストアルファデクス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リマプロストアルファデクス() As String
            Get
                Return ResourceManager.GetString("_リマプロストアルファデクス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リマルモン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リマルモン() As String
            Get
                Return ResourceManager.GetString("_リマルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リムパーザ三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リムパーザ三角() As String
            Get
                Return ResourceManager.GetString("_リムパーザ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リメタゾン静注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リメタゾン静注() As String
            Get
                Return ResourceManager.GetString("_リメタゾン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リメトラーク に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リメトラーク() As String
            Get
                Return ResourceManager.GetString("_リメトラーク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リモデリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リモデリン() As String
            Get
                Return ResourceManager.GetString("_リモデリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リモベロン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リモベロン() As String
            Get
                Return ResourceManager.GetString("_リモベロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュウアト眼軟膏 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュウアト眼軟膏() As String
            Get
                Return ResourceManager.GetString("_リュウアト眼軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュウガンニク竜眼肉 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュウガンニク竜眼肉() As String
            Get
                Return ResourceManager.GetString("_リュウガンニク竜眼肉", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュウコツ竜骨 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュウコツ竜骨() As String
            Get
                Return ResourceManager.GetString("_リュウコツ竜骨", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュウタンシャカントウ竜胆瀉肝湯 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュウタンシャカントウ竜胆瀉肝湯() As String
            Get
                Return ResourceManager.GetString("_リュウタンシャカントウ竜胆瀉肝湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュウタン竜胆 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュウタン竜胆() As String
            Get
                Return ResourceManager.GetString("_リュウタン竜胆", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュープリン注三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュープリン注三角() As String
            Get
                Return ResourceManager.GetString("_リュープリン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リュープロレリン酢酸塩注三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リュープロレリン酢酸塩注三角() As String
            Get
                Return ResourceManager.GetString("_リュープロレリン酢酸塩注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リョウカンキョウミシンゲニントウ苓甘姜味辛夏仁湯 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リョウカンキョウミシンゲニントウ苓甘姜味辛夏仁湯() As String
            Get
                Return ResourceManager.GetString("_リョウカンキョウミシンゲニントウ苓甘姜味辛夏仁湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リョウキョウジュツカントウ苓姜朮甘湯 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リョウキョウジュツカントウ苓姜朮甘湯() As String
            Get
                Return ResourceManager.GetString("_リョウキョウジュツカントウ苓姜朮甘湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リョウキョウ良姜 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リョウキョウ良姜() As String
            Get
                Return ResourceManager.GetString("_リョウキョウ良姜", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リョウケイジュツカントウ苓桂朮甘湯 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リョウケイジュツカントウ苓桂朮甘湯() As String
            Get
                Return ResourceManager.GetString("_リョウケイジュツカントウ苓桂朮甘湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リラグルチド に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リラグルチド() As String
            Get
                Return ResourceManager.GetString("_リラグルチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リラダン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リラダン() As String
            Get
                Return ResourceManager.GetString("_リラダン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リラナフタート に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リラナフタート() As String
            Get
                Return ResourceManager.GetString("_リラナフタート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リリーゼン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リリーゼン() As String
            Get
                Return ResourceManager.GetString("_リリーゼン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リリカ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リリカ() As String
            Get
                Return ResourceManager.GetString("_リリカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リリバー に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リリバー() As String
            Get
                Return ResourceManager.GetString("_リリバー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リリフター に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リリフター() As String
            Get
                Return ResourceManager.GetString("_リリフター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルゾール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルゾール() As String
            Get
                Return ResourceManager.GetString("_リルゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルテック に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルテック() As String
            Get
                Return ResourceManager.GetString("_リルテック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルピビリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルピビリン() As String
            Get
                Return ResourceManager.GetString("_リルピビリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルピビリン塩酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルピビリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_リルピビリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルマザホン塩酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルマザホン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_リルマザホン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルマザホン塩酸塩水和物 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルマザホン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_リルマザホン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リルミン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リルミン() As String
            Get
                Return ResourceManager.GetString("_リルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リレンザ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リレンザ() As String
            Get
                Return ResourceManager.GetString("_リレンザ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンヴォック に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンヴォック() As String
            Get
                Return ResourceManager.GetString("_リンヴォック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンゲリーズ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンゲリーズ() As String
            Get
                Return ResourceManager.GetString("_リンゲリーズ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンコシン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンコシン() As String
            Get
                Return ResourceManager.GetString("_リンコシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンコシン注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンコシン注() As String
            Get
                Return ResourceManager.GetString("_リンコシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンコマイシン塩酸塩水和物 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンコマイシン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_リンコマイシン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンスパッド点滴静注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンスパッド点滴静注() As String
            Get
                Return ResourceManager.GetString("_リンスパッド点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンゼス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンゼス() As String
            Get
                Return ResourceManager.GetString("_リンゼス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロン() As String
            Get
                Return ResourceManager.GetString("_リンデロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロンＤＰ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロンＤＰ() As String
            Get
                Return ResourceManager.GetString("_リンデロンＤＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロンＶ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロンＶ() As String
            Get
                Return ResourceManager.GetString("_リンデロンＶ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロンＶＧ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロンＶＧ() As String
            Get
                Return ResourceManager.GetString("_リンデロンＶＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロン坐剤 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロン坐剤() As String
            Get
                Return ResourceManager.GetString("_リンデロン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロン懸濁注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロン懸濁注() As String
            Get
                Return ResourceManager.GetString("_リンデロン懸濁注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロン注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロン注() As String
            Get
                Return ResourceManager.GetString("_リンデロン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロン点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロン点眼() As String
            Get
                Return ResourceManager.GetString("_リンデロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンデロン点眼点耳点鼻 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンデロン点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("_リンデロン点眼点耳点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンドルフ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンドルフ() As String
            Get
                Return ResourceManager.GetString("_リンドルフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リントン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リントン() As String
            Get
                Return ResourceManager.GetString("_リントン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンパック透析剤 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンパック透析剤() As String
            Get
                Return ResourceManager.GetString("_リンパック透析剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンプラール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンプラール() As String
            Get
                Return ResourceManager.GetString("_リンプラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンブレーン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンブレーン() As String
            Get
                Return ResourceManager.GetString("_リンブレーン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンベタＰＦ眼耳鼻科用 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンベタＰＦ眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_リンベタＰＦ眼耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リンラキサー に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リンラキサー() As String
            Get
                Return ResourceManager.GetString("_リンラキサー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸エストラムスチンナトリウム三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸エストラムスチンナトリウム三角() As String
            Get
                Return ResourceManager.GetString("_リン酸エストラムスチンナトリウム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸オセルタミビル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸オセルタミビル() As String
            Get
                Return ResourceManager.GetString("_リン酸オセルタミビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸コデイン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸コデイン() As String
            Get
                Return ResourceManager.GetString("_リン酸コデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸シタグリプチン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸シタグリプチン() As String
            Get
                Return ResourceManager.GetString("_リン酸シタグリプチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸ジヒドロコデイン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸ジヒドロコデイン() As String
            Get
                Return ResourceManager.GetString("_リン酸ジヒドロコデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸ジメモルファン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸ジメモルファン() As String
            Get
                Return ResourceManager.GetString("_リン酸ジメモルファン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸デキサメタゾンナトリウム に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸デキサメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("_リン酸デキサメタゾンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸ピリドキサール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸ピリドキサール() As String
            Get
                Return ResourceManager.GetString("_リン酸ピリドキサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸フルダラビン三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸フルダラビン三角() As String
            Get
                Return ResourceManager.GetString("_リン酸フルダラビン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸ベタメタゾンナトリウム に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸ベタメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("_リン酸ベタメタゾンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸ベンプロペリン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸ベンプロペリン() As String
            Get
                Return ResourceManager.GetString("_リン酸ベンプロペリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸二水素ナトリウム一水和物無水リン酸水素二ナトリウム に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸二水素ナトリウム一水和物無水リン酸水素二ナトリウム() As String
            Get
                Return ResourceManager.GetString("_リン酸二水素ナトリウム一水和物無水リン酸水素二ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _リン酸水素カルシウム に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _リン酸水素カルシウム() As String
            Get
                Return ResourceManager.GetString("_リン酸水素カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルアダン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルアダン() As String
            Get
                Return ResourceManager.GetString("_ルアダン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルイメニア に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルイメニア() As String
            Get
                Return ResourceManager.GetString("_ルイメニア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルーカス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルーカス() As String
            Get
                Return ResourceManager.GetString("_ルーカス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルーク に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルーク() As String
            Get
                Return ResourceManager.GetString("_ルーク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルーフル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルーフル() As String
            Get
                Return ResourceManager.GetString("_ルーフル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルーラン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルーラン() As String
            Get
                Return ResourceManager.GetString("_ルーラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルエストロジェル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルエストロジェル() As String
            Get
                Return ResourceManager.GetString("_ルエストロジェル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルキソリチニブリン酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルキソリチニブリン酸塩() As String
            Get
                Return ResourceManager.GetString("_ルキソリチニブリン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルキソリチニブリン酸塩三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルキソリチニブリン酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ルキソリチニブリン酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルゲオン点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルゲオン点眼() As String
            Get
                Return ResourceManager.GetString("_ルゲオン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルゲオン点鼻 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルゲオン点鼻() As String
            Get
                Return ResourceManager.GetString("_ルゲオン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルゴール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルゴール() As String
            Get
                Return ResourceManager.GetString("_ルゴール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルコナック爪外用液 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルコナック爪外用液() As String
            Get
                Return ResourceManager.GetString("_ルコナック爪外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルジオミール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルジオミール() As String
            Get
                Return ResourceManager.GetString("_ルジオミール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルシドリール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルシドリール() As String
            Get
                Return ResourceManager.GetString("_ルシドリール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルシトン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルシトン() As String
            Get
                Return ResourceManager.GetString("_ルシトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルストロンボパグ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルストロンボパグ() As String
            Get
                Return ResourceManager.GetString("_ルストロンボパグ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルスパテルセプト に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルスパテルセプト() As String
            Get
                Return ResourceManager.GetString("_ルスパテルセプト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルセオグリフロジン水和物 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルセオグリフロジン水和物() As String
            Get
                Return ResourceManager.GetString("_ルセオグリフロジン水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルセフィ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルセフィ() As String
            Get
                Return ResourceManager.GetString("_ルセフィ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルセンティス硝子体内注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルセンティス硝子体内注() As String
            Get
                Return ResourceManager.GetString("_ルセンティス硝子体内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルタテラ静注三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルタテラ静注三角() As String
            Get
                Return ResourceManager.GetString("_ルタテラ静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルチアノンＲ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルチアノンＲ() As String
            Get
                Return ResourceManager.GetString("_ルチアノンＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルティナス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルティナス() As String
            Get
                Return ResourceManager.GetString("_ルティナス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルテウム膣用 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルテウム膣用() As String
            Get
                Return ResourceManager.GetString("_ルテウム膣用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルテオニン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルテオニン() As String
            Get
                Return ResourceManager.GetString("_ルテオニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルテジオン配合 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルテジオン配合() As String
            Get
                Return ResourceManager.GetString("_ルテジオン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルテスデポー注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルテスデポー注() As String
            Get
                Return ResourceManager.GetString("_ルテスデポー注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルテチウムオキソドトレオチド三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルテチウムオキソドトレオチド三角() As String
            Get
                Return ResourceManager.GetString("_ルテチウムオキソドトレオチド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルトラール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルトラール() As String
            Get
                Return ResourceManager.GetString("_ルトラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルナコール三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルナコール三角() As String
            Get
                Return ResourceManager.GetString("_ルナコール三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルナシン三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルナシン三角() As String
            Get
                Return ResourceManager.GetString("_ルナシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルナプロン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルナプロン() As String
            Get
                Return ResourceManager.GetString("_ルナプロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルナベル配合 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルナベル配合() As String
            Get
                Return ResourceManager.GetString("_ルナベル配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルナポン三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルナポン三角() As String
            Get
                Return ResourceManager.GetString("_ルナポン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルネスタ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルネスタ() As String
            Get
                Return ResourceManager.GetString("_ルネスタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルネトロン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルネトロン() As String
            Get
                Return ResourceManager.GetString("_ルネトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルパタジンフマル酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルパタジンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_ルパタジンフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルパフィン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルパフィン() As String
            Get
                Return ResourceManager.GetString("_ルパフィン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルピアール坐剤 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルピアール坐剤() As String
            Get
                Return ResourceManager.GetString("_ルピアール坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルビプロストン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルビプロストン() As String
            Get
                Return ResourceManager.GetString("_ルビプロストン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルフィナミド に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルフィナミド() As String
            Get
                Return ResourceManager.GetString("_ルフィナミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルプキネス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルプキネス() As String
            Get
                Return ResourceManager.GetString("_ルプキネス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルプラック に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルプラック() As String
            Get
                Return ResourceManager.GetString("_ルプラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルフレン配合 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルフレン配合() As String
            Get
                Return ResourceManager.GetString("_ルフレン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルポック に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルポック() As String
            Get
                Return ResourceManager.GetString("_ルポック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルボックス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルボックス() As String
            Get
                Return ResourceManager.GetString("_ルボックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルポック点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルポック点眼() As String
            Get
                Return ResourceManager.GetString("_ルポック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルボラボン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルボラボン() As String
            Get
                Return ResourceManager.GetString("_ルボラボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルマケラス三角 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルマケラス三角() As String
            Get
                Return ResourceManager.GetString("_ルマケラス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルミオス に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルミオス() As String
            Get
                Return ResourceManager.GetString("_ルミオス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルミガン点眼 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルミガン点眼() As String
            Get
                Return ResourceManager.GetString("_ルミガン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルミセフ皮下注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルミセフ皮下注() As String
            Get
                Return ResourceManager.GetString("_ルミセフ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルムジェブ注 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルムジェブ注() As String
            Get
                Return ResourceManager.GetString("_ルムジェブ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルメンタール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルメンタール() As String
            Get
                Return ResourceManager.GetString("_ルメンタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルラシドン塩酸塩 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルラシドン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ルラシドン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリオクトコグアルファ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリオクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_ルリオクトコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリオクトコグアルファペゴル に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリオクトコグアルファペゴル() As String
            Get
                Return ResourceManager.GetString("_ルリオクトコグアルファペゴル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリクールＶＧ軟膏 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリクールＶＧ軟膏() As String
            Get
                Return ResourceManager.GetString("_ルリクールＶＧ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリコナゾール に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリコナゾール() As String
            Get
                Return ResourceManager.GetString("_ルリコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリコン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリコン() As String
            Get
                Return ResourceManager.GetString("_ルリコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリシン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリシン() As String
            Get
                Return ResourceManager.GetString("_ルリシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルリッド に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルリッド() As String
            Get
                Return ResourceManager.GetString("_ルリッド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ルンボン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ルンボン() As String
            Get
                Return ResourceManager.GetString("_ルンボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _レイアタッツ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _レイアタッツ() As String
            Get
                Return ResourceManager.GetString("_レイアタッツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _レイナノン に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _レイナノン() As String
            Get
                Return ResourceManager.GetString("_レイナノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _レイボー に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _レイボー() As String
            Get
                Return ResourceManager.GetString("_レイボー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _レオバクトン配合 に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _レオバクトン配合() As String
            Get
                Return ResourceManager.GetString("_レオバクトン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _レカネマブ に類似した ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _レカネマブ() As String
            Get
                Return ResourceManager.GetString("_レカネマブ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
