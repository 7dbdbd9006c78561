Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property _デフェロキサミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_デフェロキサミンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デフォルダー() As String
            Get
                Return ResourceManager.GetString("_デフォルダー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テフシール三角() As String
            Get
                Return ResourceManager.GetString("_テフシール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テプミトコ三角() As String
            Get
                Return ResourceManager.GetString("_テプミトコ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テフメチン() As String
            Get
                Return ResourceManager.GetString("_テフメチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テプレノン() As String
            Get
                Return ResourceManager.GetString("_テプレノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テプロツムマブ() As String
            Get
                Return ResourceManager.GetString("_テプロツムマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デプロドンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_デプロドンプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デプロメール() As String
            Get
                Return ResourceManager.GetString("_デプロメール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デベルザ() As String
            Get
                Return ResourceManager.GetString("_デベルザ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デポスタット筋注() As String
            Get
                Return ResourceManager.GetString("_デポスタット筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テポチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_テポチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デポメドロール水懸注() As String
            Get
                Return ResourceManager.GetString("_デポメドロール水懸注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デムサー三角() As String
            Get
                Return ResourceManager.GetString("_デムサー三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テムシロリムス三角() As String
            Get
                Return ResourceManager.GetString("_テムシロリムス三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デムナット() As String
            Get
                Return ResourceManager.GetString("_デムナット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デムナロン() As String
            Get
                Return ResourceManager.GetString("_デムナロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デメチルクロルテトラサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_デメチルクロルテトラサイクリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テメラール配合三角() As String
            Get
                Return ResourceManager.GetString("_テメラール配合三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テモカプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_テモカプリル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テモゾロミド三角() As String
            Get
                Return ResourceManager.GetString("_テモゾロミド三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テモダール三角() As String
            Get
                Return ResourceManager.GetString("_テモダール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テモダール点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_テモダール点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュアック配合ゲル() As String
            Get
                Return ResourceManager.GetString("_デュアック配合ゲル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュークラバシチニブ() As String
            Get
                Return ResourceManager.GetString("_デュークラバシチニブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュオドーパ配合() As String
            Get
                Return ResourceManager.GetString("_デュオドーパ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュオトラバ配合点眼() As String
            Get
                Return ResourceManager.GetString("_デュオトラバ配合点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュタステリド() As String
            Get
                Return ResourceManager.GetString("_デュタステリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュピクセント皮下注() As String
            Get
                Return ResourceManager.GetString("_デュピクセント皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュピルマブ() As String
            Get
                Return ResourceManager.GetString("_デュピルマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュファストン() As String
            Get
                Return ResourceManager.GetString("_デュファストン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュラグルチド() As String
            Get
                Return ResourceManager.GetString("_デュラグルチド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュルバルマブ三角() As String
            Get
                Return ResourceManager.GetString("_デュルバルマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュロキセチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_デュロキセチン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デュロテップパッチ三角() As String
            Get
                Return ResourceManager.GetString("_デュロテップパッチ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デライブ() As String
            Get
                Return ResourceManager.GetString("_デライブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デラキシー配合() As String
            Get
                Return ResourceManager.GetString("_デラキシー配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラコートリル軟膏() As String
            Get
                Return ResourceManager.GetString("_テラコートリル軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラジアパスタ() As String
            Get
                Return ResourceManager.GetString("_テラジアパスタ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラセフロン() As String
            Get
                Return ResourceManager.GetString("_テラセフロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラゾシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_テラゾシン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラゾシン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_テラゾシン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラナス() As String
            Get
                Return ResourceManager.GetString("_テラナス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラビック() As String
            Get
                Return ResourceManager.GetString("_テラビック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラプチク注() As String
            Get
                Return ResourceManager.GetString("_テラプチク注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デラプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_デラプリル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラプレビル() As String
            Get
                Return ResourceManager.GetString("_テラプレビル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラマイシン() As String
            Get
                Return ResourceManager.GetString("_テラマイシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デラマニド() As String
            Get
                Return ResourceManager.GetString("_デラマニド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラミロン() As String
            Get
                Return ResourceManager.GetString("_テラミロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラムロ配合() As String
            Get
                Return ResourceManager.GetString("_テラムロ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テラルビシン注三角() As String
            Get
                Return ResourceManager.GetString("_テラルビシン注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テリパラチド皮下注() As String
            Get
                Return ResourceManager.GetString("_テリパラチド皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テリパラチド酢酸塩静注() As String
            Get
                Return ResourceManager.GetString("_テリパラチド酢酸塩静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テリボン皮下注() As String
            Get
                Return ResourceManager.GetString("_テリボン皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テリルジーエリプタ吸入() As String
            Get
                Return ResourceManager.GetString("_テリルジーエリプタ吸入", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テリルジーエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("_テリルジーエリプタ吸入用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルイソマルトース第二鉄() As String
            Get
                Return ResourceManager.GetString("_デルイソマルトース第二鉄", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルギンＧ() As String
            Get
                Return ResourceManager.GetString("_テルギンＧ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルグリド() As String
            Get
                Return ResourceManager.GetString("_テルグリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルゴシチニブ() As String
            Get
                Return ResourceManager.GetString("_デルゴシチニブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルゴット() As String
            Get
                Return ResourceManager.GetString("_デルゴット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルザニン() As String
            Get
                Return ResourceManager.GetString("_テルザニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルシガンエロゾル() As String
            Get
                Return ResourceManager.GetString("_テルシガンエロゾル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルスパートクリーム() As String
            Get
                Return ResourceManager.GetString("_デルスパートクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルスパート軟膏() As String
            Get
                Return ResourceManager.GetString("_デルスパート軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルゾン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_デルゾン口腔用軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルダン() As String
            Get
                Return ResourceManager.GetString("_テルダン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルチア配合() As String
            Get
                Return ResourceManager.GetString("_テルチア配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルティバ() As String
            Get
                Return ResourceManager.GetString("_デルティバ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルデランス() As String
            Get
                Return ResourceManager.GetString("_デルデランス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルトーマ() As String
            Get
                Return ResourceManager.GetString("_デルトーマ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルトピカローション() As String
            Get
                Return ResourceManager.GetString("_デルトピカローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルトピカ軟膏() As String
            Get
                Return ResourceManager.GetString("_デルトピカ軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルネリン() As String
            Get
                Return ResourceManager.GetString("_テルネリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルバンス() As String
            Get
                Return ResourceManager.GetString("_テルバンス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルパント配合() As String
            Get
                Return ResourceManager.GetString("_デルパント配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルビー() As String
            Get
                Return ResourceManager.GetString("_テルビー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルビナール() As String
            Get
                Return ResourceManager.GetString("_テルビナール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルビナフィン() As String
            Get
                Return ResourceManager.GetString("_テルビナフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルビナフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_テルビナフィン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルビナフィン塩酸塩クリーム() As String
            Get
                Return ResourceManager.GetString("_テルビナフィン塩酸塩クリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルビナフィン塩酸塩外用液() As String
            Get
                Return ResourceManager.GetString("_テルビナフィン塩酸塩外用液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルフィス点滴静注() As String
            Get
                Return ResourceManager.GetString("_テルフィス点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルフィナビン() As String
            Get
                Return ResourceManager.GetString("_テルフィナビン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルブタリン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_テルブタリン硫酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルペノン() As String
            Get
                Return ResourceManager.GetString("_テルペノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルペラン() As String
            Get
                Return ResourceManager.GetString("_テルペラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルマクリンＡ軟膏() As String
            Get
                Return ResourceManager.GetString("_デルマクリンＡ軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルマクリンクリーム() As String
            Get
                Return ResourceManager.GetString("_デルマクリンクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルマトール() As String
            Get
                Return ResourceManager.GetString("_デルマトール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルミサルタン() As String
            Get
                Return ResourceManager.GetString("_テルミサルタン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルミサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_テルミサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルミサルタンヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("_テルミサルタンヒドロクロロチアジド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルミシール() As String
            Get
                Return ResourceManager.GetString("_テルミシール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルムサットクリーム() As String
            Get
                Return ResourceManager.GetString("_デルムサットクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルムサット軟膏() As String
            Get
                Return ResourceManager.GetString("_デルムサット軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモゾール() As String
            Get
                Return ResourceManager.GetString("_デルモゾール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモゾールＤＰ() As String
            Get
                Return ResourceManager.GetString("_デルモゾールＤＰ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモゾールＧ() As String
            Get
                Return ResourceManager.GetString("_デルモゾールＧ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモベートクリーム() As String
            Get
                Return ResourceManager.GetString("_デルモベートクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモベートスカルプローション() As String
            Get
                Return ResourceManager.GetString("_デルモベートスカルプローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモベート軟膏() As String
            Get
                Return ResourceManager.GetString("_デルモベート軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモランＦ軟膏() As String
            Get
                Return ResourceManager.GetString("_デルモランＦ軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デルモリチン() As String
            Get
                Return ResourceManager.GetString("_デルモリチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルモ糖注() As String
            Get
                Return ResourceManager.GetString("_テルモ糖注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルリラーク() As String
            Get
                Return ResourceManager.GetString("_テルリラーク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テルロン() As String
            Get
                Return ResourceManager.GetString("_テルロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テレスミン() As String
            Get
                Return ResourceManager.GetString("_テレスミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テレミンソフト坐薬() As String
            Get
                Return ResourceManager.GetString("_テレミンソフト坐薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _デンターグル含嗽用() As String
            Get
                Return ResourceManager.GetString("_デンターグル含嗽用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テンナンショウ天南星() As String
            Get
                Return ResourceManager.GetString("_テンナンショウ天南星", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テンポラルパップ() As String
            Get
                Return ResourceManager.GetString("_テンポラルパップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テンマ天麻() As String
            Get
                Return ResourceManager.GetString("_テンマ天麻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _テンモンドウ天門冬() As String
            Get
                Return ResourceManager.GetString("_テンモンドウ天門冬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トアラセット配合() As String
            Get
                Return ResourceManager.GetString("_トアラセット配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トイ() As String
            Get
                Return ResourceManager.GetString("_トイ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウカクジョウキトウ桃核承気湯() As String
            Get
                Return ResourceManager.GetString("_トウカクジョウキトウ桃核承気湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウガシ冬瓜子() As String
            Get
                Return ResourceManager.GetString("_トウガシ冬瓜子", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキインシ当帰飲子() As String
            Get
                Return ResourceManager.GetString("_トウキインシ当帰飲子", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキケンチュウトウ当帰建中湯() As String
            Get
                Return ResourceManager.GetString("_トウキケンチュウトウ当帰建中湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキシギャクカゴシュユショウキョウトウ当帰四逆加呉茱萸生姜湯() As String
            Get
                Return ResourceManager.GetString("_トウキシギャクカゴシュユショウキョウトウ当帰四逆加呉茱萸生姜湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキシャクヤクサンカブシ当帰芍薬散加附子() As String
            Get
                Return ResourceManager.GetString("_トウキシャクヤクサンカブシ当帰芍薬散加附子", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキシャクヤクサン当帰芍薬散() As String
            Get
                Return ResourceManager.GetString("_トウキシャクヤクサン当帰芍薬散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキトウ当帰湯() As String
            Get
                Return ResourceManager.GetString("_トウキトウ当帰湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウキ当帰() As String
            Get
                Return ResourceManager.GetString("_トウキ当帰", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トウニン桃仁() As String
            Get
                Return ResourceManager.GetString("_トウニン桃仁", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドウベイト配合() As String
            Get
                Return ResourceManager.GetString("_ドウベイト配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トークロン() As String
            Get
                Return ResourceManager.GetString("_トークロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーク点鼻() As String
            Get
                Return ResourceManager.GetString("_トーク点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トービイ吸入() As String
            Get
                Return ResourceManager.GetString("_トービイ吸入", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーファルミン() As String
            Get
                Return ResourceManager.GetString("_トーファルミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドーフル() As String
            Get
                Return ResourceManager.GetString("_ドーフル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーラスタン() As String
            Get
                Return ResourceManager.GetString("_トーラスタン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーリセル点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_トーリセル点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワジール() As String
            Get
                Return ResourceManager.GetString("_トーワジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワズレン配合() As String
            Get
                Return ResourceManager.GetString("_トーワズレン配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワタール点眼() As String
            Get
                Return ResourceManager.GetString("_トーワタール点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワタール点鼻() As String
            Get
                Return ResourceManager.GetString("_トーワタール点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワチーム配合顆粒() As String
            Get
                Return ResourceManager.GetString("_トーワチーム配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワミン() As String
            Get
                Return ResourceManager.GetString("_トーワミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トーワラート() As String
            Get
                Return ResourceManager.GetString("_トーワラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドカルパミン() As String
            Get
                Return ResourceManager.GetString("_ドカルパミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トキクロル() As String
            Get
                Return ResourceManager.GetString("_トキクロル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキサゾシン() As String
            Get
                Return ResourceManager.GetString("_ドキサゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキサゾシンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ドキサゾシンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキサゾン() As String
            Get
                Return ResourceManager.GetString("_ドキサゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキサプラム塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ドキサプラム塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキシサイクリン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_ドキシサイクリン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキシフルリジン三角() As String
            Get
                Return ResourceManager.GetString("_ドキシフルリジン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキシル注三角() As String
            Get
                Return ResourceManager.GetString("_ドキシル注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドキソルビシン塩酸塩注三角() As String
            Get
                Return ResourceManager.GetString("_ドキソルビシン塩酸塩注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドクカツ独活() As String
            Get
                Return ResourceManager.GetString("_ドクカツ独活", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トクダーム() As String
            Get
                Return ResourceManager.GetString("_トクダーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドグマチール() As String
            Get
                Return ResourceManager.GetString("_ドグマチール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドグマチール筋注() As String
            Get
                Return ResourceManager.GetString("_ドグマチール筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トクレス() As String
            Get
                Return ResourceManager.GetString("_トクレス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トクレススパンスール() As String
            Get
                Return ResourceManager.GetString("_トクレススパンスール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコオール() As String
            Get
                Return ResourceManager.GetString("_トコオール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコニジャスト() As String
            Get
                Return ResourceManager.GetString("_トコニジャスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコフェロールニコチン酸エステル() As String
            Get
                Return ResourceManager.GetString("_トコフェロールニコチン酸エステル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコフェロール酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_トコフェロール酢酸エステル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコベラーゼ() As String
            Get
                Return ResourceManager.GetString("_トコベラーゼ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコン() As String
            Get
                Return ResourceManager.GetString("_トコン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコンシロップツムラ() As String
            Get
                Return ResourceManager.GetString("_トコンシロップツムラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トコン流エキス() As String
            Get
                Return ResourceManager.GetString("_トコン流エキス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トシラート() As String
            Get
                Return ResourceManager.GetString("_トシラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トシリズマブ() As String
            Get
                Return ResourceManager.GetString("_トシリズマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トシル酸スプラタスト() As String
            Get
                Return ResourceManager.GetString("_トシル酸スプラタスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トシル酸スルタミシリン() As String
            Get
                Return ResourceManager.GetString("_トシル酸スルタミシリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トシル酸トスフロキサシン() As String
            Get
                Return ResourceManager.GetString("_トシル酸トスフロキサシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トスキサシン() As String
            Get
                Return ResourceManager.GetString("_トスキサシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トスフロキサシントシル酸塩() As String
            Get
                Return ResourceManager.GetString("_トスフロキサシントシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トスフロキサシントシル酸水和物() As String
            Get
                Return ResourceManager.GetString("_トスフロキサシントシル酸水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トスフロ点眼() As String
            Get
                Return ResourceManager.GetString("_トスフロ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トスペラール() As String
            Get
                Return ResourceManager.GetString("_トスペラール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドスペロピン() As String
            Get
                Return ResourceManager.GetString("_ドスペロピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トスメリアン() As String
            Get
                Return ResourceManager.GetString("_トスメリアン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドスレピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ドスレピン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドセタキセル点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ドセタキセル点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドセル() As String
            Get
                Return ResourceManager.GetString("_ドセル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドチヌラド() As String
            Get
                Return ResourceManager.GetString("_ドチヌラド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トチプロベタゾン() As String
            Get
                Return ResourceManager.GetString("_トチプロベタゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トチュウ杜仲() As String
            Get
                Return ResourceManager.GetString("_トチュウ杜仲", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トッカータ() As String
            Get
                Return ResourceManager.GetString("_トッカータ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トップオーナン() As String
            Get
                Return ResourceManager.GetString("_トップオーナン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドナシン() As String
            Get
                Return ResourceManager.GetString("_ドナシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドナネマブ() As String
            Get
                Return ResourceManager.GetString("_ドナネマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トニール() As String
            Get
                Return ResourceManager.GetString("_トニール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドネペジル() As String
            Get
                Return ResourceManager.GetString("_ドネペジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドネペジル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ドネペジル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパール() As String
            Get
                Return ResourceManager.GetString("_ドパール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパコール() As String
            Get
                Return ResourceManager.GetString("_ドパコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパストン() As String
            Get
                Return ResourceManager.GetString("_ドパストン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパストン静注() As String
            Get
                Return ResourceManager.GetString("_ドパストン静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパゾール() As String
            Get
                Return ResourceManager.GetString("_ドパゾール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパミン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_ドパミン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドパリール() As String
            Get
                Return ResourceManager.GetString("_ドパリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トパルジッククリーム() As String
            Get
                Return ResourceManager.GetString("_トパルジッククリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トパルジック軟膏() As String
            Get
                Return ResourceManager.GetString("_トパルジック軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トピアス() As String
            Get
                Return ResourceManager.GetString("_トピアス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トビエース() As String
            Get
                Return ResourceManager.GetString("_トビエース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トピナ() As String
            Get
                Return ResourceManager.GetString("_トピナ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トピラマート() As String
            Get
                Return ResourceManager.GetString("_トピラマート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トピロキソスタット() As String
            Get
                Return ResourceManager.GetString("_トピロキソスタット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トピロリック() As String
            Get
                Return ResourceManager.GetString("_トピロリック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トファシチニブクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_トファシチニブクエン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トファルコン() As String
            Get
                Return ResourceManager.GetString("_トファルコン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トフィール() As String
            Get
                Return ResourceManager.GetString("_トフィール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トフィス() As String
            Get
                Return ResourceManager.GetString("_トフィス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トフィソパム() As String
            Get
                Return ResourceManager.GetString("_トフィソパム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トフィルシン() As String
            Get
                Return ResourceManager.GetString("_トフィルシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トプシムＥクリーム() As String
            Get
                Return ResourceManager.GetString("_トプシムＥクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トプシムクリーム() As String
            Get
                Return ResourceManager.GetString("_トプシムクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トプシムスプレー() As String
            Get
                Return ResourceManager.GetString("_トプシムスプレー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トプシムローション() As String
            Get
                Return ResourceManager.GetString("_トプシムローション", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トプシム軟膏() As String
            Get
                Return ResourceManager.GetString("_トプシム軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドプス() As String
            Get
                Return ResourceManager.GetString("_ドプス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドブタミン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_ドブタミン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドブタミン点滴静注() As String
            Get
                Return ResourceManager.GetString("_ドブタミン点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドプテレット() As String
            Get
                Return ResourceManager.GetString("_ドプテレット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ドブトレックス注() As String
            Get
                Return ResourceManager.GetString("_ドブトレックス注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _トブラシン注() As String
            Get
                Return ResourceManager.GetString("_トブラシン注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
