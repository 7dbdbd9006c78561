Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  ケトプロフェン坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケトプロフェン坐剤() As String
            Get
                Return ResourceManager.GetString("_ケトプロフェン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケトプロフェン筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケトプロフェン筋注() As String
            Get
                Return ResourceManager.GetString("_ケトプロフェン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケトブン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケトブン() As String
            Get
                Return ResourceManager.GetString("_ケトブン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケナコルトＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケナコルトＡ() As String
            Get
                Return ResourceManager.GetString("_ケナコルトＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケナコルトＡＧ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケナコルトＡＧ() As String
            Get
                Return ResourceManager.GetString("_ケナコルトＡＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケナログ口腔用軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケナログ口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_ケナログ口腔用軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケノデオキシコール酸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケノデオキシコール酸() As String
            Get
                Return ResourceManager.GetString("_ケノデオキシコール酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケパクルＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケパクルＬ() As String
            Get
                Return ResourceManager.GetString("_ケパクルＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲファニール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲファニール() As String
            Get
                Return ResourceManager.GetString("_ゲファニール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲファルト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲファルト() As String
            Get
                Return ResourceManager.GetString("_ゲファルト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲファルナート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲファルナート() As String
            Get
                Return ResourceManager.GetString("_ゲファルナート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲフィチニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲフィチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ゲフィチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケブザラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケブザラ() As String
            Get
                Return ResourceManager.GetString("_ケブザラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケフナン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケフナン() As String
            Get
                Return ResourceManager.GetString("_ケフナン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケフポリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケフポリン() As String
            Get
                Return ResourceManager.GetString("_ケフポリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケフラール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケフラール() As String
            Get
                Return ResourceManager.GetString("_ケフラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケフレックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケフレックス() As String
            Get
                Return ResourceManager.GetString("_ケフレックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲムシタビン点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲムシタビン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ゲムシタビン点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲムツズマブオゾガマイシン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲムツズマブオゾガマイシン三角() As String
            Get
                Return ResourceManager.GetString("_ゲムツズマブオゾガマイシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲメプロスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲメプロスト() As String
            Get
                Return ResourceManager.GetString("_ゲメプロスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケラチナミンコーワクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケラチナミンコーワクリーム() As String
            Get
                Return ResourceManager.GetString("_ケラチナミンコーワクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケラチナミンコーワ軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケラチナミンコーワ軟膏() As String
            Get
                Return ResourceManager.GetString("_ケラチナミンコーワ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケラベンス軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケラベンス軟膏() As String
            Get
                Return ResourceManager.GetString("_ケラベンス軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケリグロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケリグロール() As String
            Get
                Return ResourceManager.GetString("_ケリグロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケルガー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケルガー() As String
            Get
                Return ResourceManager.GetString("_ケルガー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲルナート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲルナート() As String
            Get
                Return ResourceManager.GetString("_ゲルナート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケルナック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケルナック() As String
            Get
                Return ResourceManager.GetString("_ケルナック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケルロング に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケルロング() As String
            Get
                Return ResourceManager.GetString("_ケルロング", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケレンディア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケレンディア() As String
            Get
                Return ResourceManager.GetString("_ケレンディア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタシン注() As String
            Get
                Return ResourceManager.GetString("_ゲンタシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタシン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタシン軟膏() As String
            Get
                Return ResourceManager.GetString("_ゲンタシン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタマイシン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタマイシン点眼() As String
            Get
                Return ResourceManager.GetString("_ゲンタマイシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ゲンタマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタマイシン硫酸塩注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_ゲンタマイシン硫酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタマイシン硫酸塩点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタマイシン硫酸塩点眼() As String
            Get
                Return ResourceManager.GetString("_ゲンタマイシン硫酸塩点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタマイシン硫酸塩軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタマイシン硫酸塩軟膏() As String
            Get
                Return ResourceManager.GetString("_ゲンタマイシン硫酸塩軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンタロール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンタロール点眼() As String
            Get
                Return ResourceManager.GetString("_ゲンタロール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケンタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケンタン() As String
            Get
                Return ResourceManager.GetString("_ケンタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ケントン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ケントン() As String
            Get
                Return ResourceManager.GetString("_ケントン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゲンボイヤ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゲンボイヤ配合() As String
            Get
                Return ResourceManager.GetString("_ゲンボイヤ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コアキシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コアキシン注() As String
            Get
                Return ResourceManager.GetString("_コアキシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コアテック注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コアテック注() As String
            Get
                Return ResourceManager.GetString("_コアテック注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コアベータ静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コアベータ静注() As String
            Get
                Return ResourceManager.GetString("_コアベータ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウイ膠飴 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウイ膠飴() As String
            Get
                Return ResourceManager.GetString("_コウイ膠飴", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウカ紅花 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウカ紅花() As String
            Get
                Return ResourceManager.GetString("_コウカ紅花", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウジン紅参 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウジン紅参() As String
            Get
                Return ResourceManager.GetString("_コウジン紅参", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウソサン香蘇散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウソサン香蘇散() As String
            Get
                Return ResourceManager.GetString("_コウソサン香蘇散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウブシ香附子 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウブシ香附子() As String
            Get
                Return ResourceManager.GetString("_コウブシ香附子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウベイ粳米 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウベイ粳米() As String
            Get
                Return ResourceManager.GetString("_コウベイ粳米", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウボク厚朴 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウボク厚朴() As String
            Get
                Return ResourceManager.GetString("_コウボク厚朴", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コウラセシール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コウラセシール() As String
            Get
                Return ResourceManager.GetString("_コウラセシール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コートリズム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コートリズム() As String
            Get
                Return ResourceManager.GetString("_コートリズム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コートリル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コートリル() As String
            Get
                Return ResourceManager.GetString("_コートリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コートロシンZ筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コートロシンZ筋注() As String
            Get
                Return ResourceManager.GetString("_コートロシンZ筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コートロシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コートロシン注() As String
            Get
                Return ResourceManager.GetString("_コートロシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コートン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コートン() As String
            Get
                Return ResourceManager.GetString("_コートン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コーパデル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コーパデル() As String
            Get
                Return ResourceManager.GetString("_コーパデル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴービック水性懸濁注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴービック水性懸濁注() As String
            Get
                Return ResourceManager.GetString("_ゴービック水性懸濁注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コールタイジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コールタイジン() As String
            Get
                Return ResourceManager.GetString("_コールタイジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コールタイジン点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コールタイジン点鼻() As String
            Get
                Return ResourceManager.GetString("_コールタイジン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コール酸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コール酸() As String
            Get
                Return ResourceManager.GetString("_コール酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コカール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コカール() As String
            Get
                Return ResourceManager.GetString("_コカール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴクミシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴクミシン() As String
            Get
                Return ResourceManager.GetString("_ゴクミシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴコトウ五虎湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴコトウ五虎湯() As String
            Get
                Return ResourceManager.GetString("_ゴコトウ五虎湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ココナリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ココナリン() As String
            Get
                Return ResourceManager.GetString("_ココナリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コサイチル配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コサイチル配合() As String
            Get
                Return ResourceManager.GetString("_コサイチル配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴシツ牛膝 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴシツ牛膝() As String
            Get
                Return ResourceManager.GetString("_ゴシツ牛膝", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴシャクサン五積散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴシャクサン五積散() As String
            Get
                Return ResourceManager.GetString("_ゴシャクサン五積散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴシャジンキガン牛車腎気丸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴシャジンキガン牛車腎気丸() As String
            Get
                Return ResourceManager.GetString("_ゴシャジンキガン牛車腎気丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴシュユトウ呉茱萸湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴシュユトウ呉茱萸湯() As String
            Get
                Return ResourceManager.GetString("_ゴシュユトウ呉茱萸湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴシュユ呉茱萸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴシュユ呉茱萸() As String
            Get
                Return ResourceManager.GetString("_ゴシュユ呉茱萸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コスタイベ筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コスタイベ筋注() As String
            Get
                Return ResourceManager.GetString("_コスタイベ筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コスパノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コスパノン() As String
            Get
                Return ResourceManager.GetString("_コスパノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴスペールレバー腸溶 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴスペールレバー腸溶() As String
            Get
                Return ResourceManager.GetString("_ゴスペールレバー腸溶", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コスメゲン静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コスメゲン静注三角() As String
            Get
                Return ResourceManager.GetString("_コスメゲン静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コセルゴ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コセルゴ() As String
            Get
                Return ResourceManager.GetString("_コセルゴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴセレリン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴセレリン三角() As String
            Get
                Return ResourceManager.GetString("_ゴセレリン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コセンティクス皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コセンティクス皮下注() As String
            Get
                Return ResourceManager.GetString("_コセンティクス皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コソプトミニ配合点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コソプトミニ配合点眼() As String
            Get
                Return ResourceManager.GetString("_コソプトミニ配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コソプト配合点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コソプト配合点眼() As String
            Get
                Return ResourceManager.GetString("_コソプト配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コディオ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コディオ配合() As String
            Get
                Return ResourceManager.GetString("_コディオ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コデイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コデイン() As String
            Get
                Return ResourceManager.GetString("_コデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コデインリン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コデインリン酸塩() As String
            Get
                Return ResourceManager.GetString("_コデインリン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コデインリン酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コデインリン酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_コデインリン酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コトゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コトゾール() As String
            Get
                Return ResourceManager.GetString("_コトゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コトブロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コトブロール() As String
            Get
                Return ResourceManager.GetString("_コトブロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コトモール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コトモール() As String
            Get
                Return ResourceManager.GetString("_コトモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴナールエフ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴナールエフ皮下注() As String
            Get
                Return ResourceManager.GetString("_ゴナールエフ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴナックス皮下注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴナックス皮下注三角() As String
            Get
                Return ResourceManager.GetString("_ゴナックス皮下注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴナドレリン酢酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴナドレリン酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ゴナドレリン酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴナトロピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴナトロピン() As String
            Get
                Return ResourceManager.GetString("_ゴナトロピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴナトロピン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴナトロピン注() As String
            Get
                Return ResourceManager.GetString("_ゴナトロピン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴナピュール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴナピュール() As String
            Get
                Return ResourceManager.GetString("_ゴナピュール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コナン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コナン() As String
            Get
                Return ResourceManager.GetString("_コナン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コニール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コニール() As String
            Get
                Return ResourceManager.GetString("_コニール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コニプロス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コニプロス() As String
            Get
                Return ResourceManager.GetString("_コニプロス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバールトリイ静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバールトリイ静注() As String
            Get
                Return ResourceManager.GetString("_コバールトリイ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コパキソン皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コパキソン皮下注() As String
            Get
                Return ResourceManager.GetString("_コパキソン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバクス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバクス() As String
            Get
                Return ResourceManager.GetString("_コバクス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コハク酸シベンゾリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コハク酸シベンゾリン() As String
            Get
                Return ResourceManager.GetString("_コハク酸シベンゾリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コハク酸スマトリプタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コハク酸スマトリプタン() As String
            Get
                Return ResourceManager.GetString("_コハク酸スマトリプタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コハク酸ソリフェナシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コハク酸ソリフェナシン() As String
            Get
                Return ResourceManager.GetString("_コハク酸ソリフェナシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバシル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバシル() As String
            Get
                Return ResourceManager.GetString("_コバシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コパスター に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コパスター() As String
            Get
                Return ResourceManager.GetString("_コパスター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバステン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバステン() As String
            Get
                Return ResourceManager.GetString("_コバステン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバスロー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバスロー() As String
            Get
                Return ResourceManager.GetString("_コバスロー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバテンシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバテンシン() As String
            Get
                Return ResourceManager.GetString("_コバテンシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバニフェートＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバニフェートＬ() As String
            Get
                Return ResourceManager.GetString("_コバニフェートＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバプリル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバプリル() As String
            Get
                Return ResourceManager.GetString("_コバプリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバマイド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバマイド() As String
            Get
                Return ResourceManager.GetString("_コバマイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバマミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバマミド() As String
            Get
                Return ResourceManager.GetString("_コバマミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバメタシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバメタシン() As String
            Get
                Return ResourceManager.GetString("_コバメタシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバメチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバメチン() As String
            Get
                Return ResourceManager.GetString("_コバメチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバラートＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバラートＬ() As String
            Get
                Return ResourceManager.GetString("_コバラートＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバラム点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバラム点眼() As String
            Get
                Return ResourceManager.GetString("_コバラム点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバルタミンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバルタミンＳ() As String
            Get
                Return ResourceManager.GetString("_コバルタミンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバルノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバルノン() As String
            Get
                Return ResourceManager.GetString("_コバルノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバルファ() As String
            Get
                Return ResourceManager.GetString("_コバルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバレノール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバレノール() As String
            Get
                Return ResourceManager.GetString("_コバレノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバロキニン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバロキニン() As String
            Get
                Return ResourceManager.GetString("_コバロキニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コバンダキシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コバンダキシン() As String
            Get
                Return ResourceManager.GetString("_コバンダキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コフチミ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コフチミ() As String
            Get
                Return ResourceManager.GetString("_コフチミ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コフデニンＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コフデニンＡ() As String
            Get
                Return ResourceManager.GetString("_コフデニンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コフノール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コフノール() As String
            Get
                Return ResourceManager.GetString("_コフノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コフメジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コフメジン() As String
            Get
                Return ResourceManager.GetString("_コフメジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コペガス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コペガス() As String
            Get
                Return ResourceManager.GetString("_コペガス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コベニール配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コベニール配合() As String
            Get
                Return ResourceManager.GetString("_コベニール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴボウシ牛蒡子 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴボウシ牛蒡子() As String
            Get
                Return ResourceManager.GetString("_ゴボウシ牛蒡子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コポネント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コポネント() As String
            Get
                Return ResourceManager.GetString("_コポネント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴマ胡麻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴマ胡麻() As String
            Get
                Return ResourceManager.GetString("_ゴマ胡麻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴミシ五味子 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴミシ五味子() As String
            Get
                Return ResourceManager.GetString("_ゴミシ五味子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コミナティRTU筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コミナティRTU筋注() As String
            Get
                Return ResourceManager.GetString("_コミナティRTU筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コムクロシャンプー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コムクロシャンプー() As String
            Get
                Return ResourceManager.GetString("_コムクロシャンプー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コムタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コムタン() As String
            Get
                Return ResourceManager.GetString("_コムタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コムプレラ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コムプレラ配合() As String
            Get
                Return ResourceManager.GetString("_コムプレラ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コムレクス耳科用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コムレクス耳科用() As String
            Get
                Return ResourceManager.GetString("_コムレクス耳科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コメスゲン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コメスゲン() As String
            Get
                Return ResourceManager.GetString("_コメスゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コメリアンコーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コメリアンコーワ() As String
            Get
                Return ResourceManager.GetString("_コメリアンコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コララン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コララン() As String
            Get
                Return ResourceManager.GetString("_コララン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コランチル配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コランチル配合() As String
            Get
                Return ResourceManager.GetString("_コランチル配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリオゴナドトロピンアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリオゴナドトロピンアルファ() As String
            Get
                Return ResourceManager.GetString("_コリオゴナドトロピンアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリオパン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリオパン() As String
            Get
                Return ResourceManager.GetString("_コリオパン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリクール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリクール() As String
            Get
                Return ResourceManager.GetString("_コリクール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリスチンメタンスルホン酸ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_コリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリスパー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリスパー() As String
            Get
                Return ResourceManager.GetString("_コリスパー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリナコール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリナコール点眼() As String
            Get
                Return ResourceManager.GetString("_コリナコール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリネール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリネール() As String
            Get
                Return ResourceManager.GetString("_コリネール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリフメシンパップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリフメシンパップ() As String
            Get
                Return ResourceManager.GetString("_コリフメシンパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリマイＣ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリマイＣ点眼() As String
            Get
                Return ResourceManager.GetString("_コリマイＣ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリマイシン() As String
            Get
                Return ResourceManager.GetString("_コリマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴリムマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴリムマブ() As String
            Get
                Return ResourceManager.GetString("_ゴリムマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリリック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリリック() As String
            Get
                Return ResourceManager.GetString("_コリリック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴリンサン五淋散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴリンサン五淋散() As String
            Get
                Return ResourceManager.GetString("_ゴリンサン五淋散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コリンホール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コリンホール() As String
            Get
                Return ResourceManager.GetString("_コリンホール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルスバ静注透析用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルスバ静注透析用() As String
            Get
                Return ResourceManager.GetString("_コルスバ静注透析用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルタゴン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルタゴン() As String
            Get
                Return ResourceManager.GetString("_コルタゴン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルチコ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルチコ() As String
            Get
                Return ResourceManager.GetString("_コルチコ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルチコレリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルチコレリン() As String
            Get
                Return ResourceManager.GetString("_コルチコレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルチゾン酢酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルチゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_コルチゾン酢酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルドリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルドリン() As String
            Get
                Return ResourceManager.GetString("_コルドリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルヒチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルヒチン() As String
            Get
                Return ResourceManager.GetString("_コルヒチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルベット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルベット() As String
            Get
                Return ResourceManager.GetString("_コルベット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コルホルシンダロパート塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コルホルシンダロパート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_コルホルシンダロパート塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレアジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレアジン() As String
            Get
                Return ResourceManager.GetString("_コレアジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ゴレイサン五苓散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ゴレイサン五苓散() As String
            Get
                Return ResourceManager.GetString("_ゴレイサン五苓散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレキサミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレキサミン() As String
            Get
                Return ResourceManager.GetString("_コレキサミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレクチム軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレクチム軟膏() As String
            Get
                Return ResourceManager.GetString("_コレクチム軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレスチミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレスチミド() As String
            Get
                Return ResourceManager.GetString("_コレスチミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレスチラミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレスチラミン() As String
            Get
                Return ResourceManager.GetString("_コレスチラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレチメント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレチメント() As String
            Get
                Return ResourceManager.GetString("_コレチメント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレバイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレバイン() As String
            Get
                Return ResourceManager.GetString("_コレバイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレポリＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレポリＲ() As String
            Get
                Return ResourceManager.GetString("_コレポリＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレミナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレミナール() As String
            Get
                Return ResourceManager.GetString("_コレミナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレリット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレリット() As String
            Get
                Return ResourceManager.GetString("_コレリット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コレンソール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コレンソール() As String
            Get
                Return ResourceManager.GetString("_コレンソール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロキノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロキノン() As String
            Get
                Return ResourceManager.GetString("_コロキノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロジレート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロジレート() As String
            Get
                Return ResourceManager.GetString("_コロジレート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロナウイルスワクチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロナウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("_コロナウイルスワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロナモール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロナモール() As String
            Get
                Return ResourceManager.GetString("_コロナモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロネル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロネル() As String
            Get
                Return ResourceManager.GetString("_コロネル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロヒポナリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロヒポナリン() As String
            Get
                Return ResourceManager.GetString("_コロヒポナリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロヘルサー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロヘルサー() As String
            Get
                Return ResourceManager.GetString("_コロヘルサー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コロンメン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コロンメン() As String
            Get
                Return ResourceManager.GetString("_コロンメン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンクチームＮ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンクチームＮ配合() As String
            Get
                Return ResourceManager.GetString("_コンクチームＮ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンコエイトHT に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンコエイトHT() As String
            Get
                Return ResourceManager.GetString("_コンコエイトHT", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンサータ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンサータ() As String
            Get
                Return ResourceManager.GetString("_コンサータ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンシズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンシズマブ() As String
            Get
                Return ResourceManager.GetString("_コンシズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンスーベン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンスーベン() As String
            Get
                Return ResourceManager.GetString("_コンスーベン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンズール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンズール() As String
            Get
                Return ResourceManager.GetString("_コンズール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンスーン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンスーン() As String
            Get
                Return ResourceManager.GetString("_コンスーン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンスタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンスタン() As String
            Get
                Return ResourceManager.GetString("_コンスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コントール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コントール() As String
            Get
                Return ResourceManager.GetString("_コントール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コントミン筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コントミン筋注() As String
            Get
                Return ResourceManager.GetString("_コントミン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コントミン糖衣 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コントミン糖衣() As String
            Get
                Return ResourceManager.GetString("_コントミン糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドリアーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドリアーゼ() As String
            Get
                Return ResourceManager.GetString("_コンドリアーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドロイチンZ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドロイチンZ() As String
            Get
                Return ResourceManager.GetString("_コンドロイチンZ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドロイチン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドロイチン点眼() As String
            Get
                Return ResourceManager.GetString("_コンドロイチン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドロイチン硫酸エステルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドロイチン硫酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_コンドロイチン硫酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドロイチン硫酸エステルナトリウム_サリチル酸ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドロイチン硫酸エステルナトリウム_サリチル酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_コンドロイチン硫酸エステルナトリウム_サリチル酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドロンデキサ点眼点耳点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドロンデキサ点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("_コンドロンデキサ点眼点耳点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンドロン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンドロン点眼() As String
            Get
                Return ResourceManager.GetString("_コンドロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンバントリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンバントリン() As String
            Get
                Return ResourceManager.GetString("_コンバントリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンビビル配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンビビル配合() As String
            Get
                Return ResourceManager.GetString("_コンビビル配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンファクトF静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンファクトF静注() As String
            Get
                Return ResourceManager.GetString("_コンファクトF静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンプラビン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンプラビン配合() As String
            Get
                Return ResourceManager.GetString("_コンプラビン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンベッククリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンベッククリーム() As String
            Get
                Return ResourceManager.GetString("_コンベッククリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンベック軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンベック軟膏() As String
            Get
                Return ResourceManager.GetString("_コンベック軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンベルミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンベルミン() As String
            Get
                Return ResourceManager.GetString("_コンベルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  コンボン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _コンボン() As String
            Get
                Return ResourceManager.GetString("_コンボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サーカネッテン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サーカネッテン() As String
            Get
                Return ResourceManager.GetString("_サーカネッテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サーカネッテン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サーカネッテン配合() As String
            Get
                Return ResourceManager.GetString("_サーカネッテン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サークリサ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サークリサ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_サークリサ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サークリンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サークリンＳ() As String
            Get
                Return ResourceManager.GetString("_サークリンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サークレチンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サークレチンＳ() As String
            Get
                Return ResourceManager.GetString("_サークレチンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ザーコリ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ザーコリ三角() As String
            Get
                Return ResourceManager.GetString("_ザーコリ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サーティカン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サーティカン() As String
            Get
                Return ResourceManager.GetString("_サーティカン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サーティカン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サーティカン三角() As String
            Get
                Return ResourceManager.GetString("_サーティカン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ザーネ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ザーネ() As String
            Get
                Return ResourceManager.GetString("_ザーネ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サーバリックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サーバリックス() As String
            Get
                Return ResourceManager.GetString("_サーバリックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サーファクテン気管注入用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サーファクテン気管注入用() As String
            Get
                Return ResourceManager.GetString("_サーファクテン気管注入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サアミオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サアミオン() As String
            Get
                Return ResourceManager.GetString("_サアミオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サールツー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サールツー() As String
            Get
                Return ResourceManager.GetString("_サールツー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ザイアジェン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ザイアジェン() As String
            Get
                Return ResourceManager.GetString("_ザイアジェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サイカントウ柴陥湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サイカントウ柴陥湯() As String
            Get
                Return ResourceManager.GetString("_サイカントウ柴陥湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サイクロジル点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サイクロジル点眼() As String
            Get
                Return ResourceManager.GetString("_サイクロジル点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サイクロセリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サイクロセリン() As String
            Get
                Return ResourceManager.GetString("_サイクロセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  サイコカリュウコツボレイトウ柴胡加竜骨牡蛎湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _サイコカリュウコツボレイトウ柴胡加竜骨牡蛎湯() As String
            Get
                Return ResourceManager.GetString("_サイコカリュウコツボレイトウ柴胡加竜骨牡蛎湯", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
