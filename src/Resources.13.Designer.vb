Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property _サイコケイシカンキョウトウ柴胡桂枝乾姜湯() As String
            Get
                Return ResourceManager.GetString("_サイコケイシカンキョウトウ柴胡桂枝乾姜湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイコケイシトウ柴胡桂枝湯() As String
            Get
                Return ResourceManager.GetString("_サイコケイシトウ柴胡桂枝湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイコセイカントウ柴胡清肝湯() As String
            Get
                Return ResourceManager.GetString("_サイコセイカントウ柴胡清肝湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイコ柴胡() As String
            Get
                Return ResourceManager.GetString("_サイコ柴胡", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザイザル() As String
            Get
                Return ResourceManager.GetString("_ザイザル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイシン細辛() As String
            Get
                Return ResourceManager.GetString("_サイシン細辛", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイスタダン() As String
            Get
                Return ResourceManager.GetString("_サイスタダン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイゼン() As String
            Get
                Return ResourceManager.GetString("_サイゼン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザイティガ三角() As String
            Get
                Return ResourceManager.GetString("_ザイティガ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイトテック() As String
            Get
                Return ResourceManager.GetString("_サイトテック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイバインコ() As String
            Get
                Return ResourceManager.GetString("_サイバインコ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイバネール() As String
            Get
                Return ResourceManager.GetString("_サイバネール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイビスクディスポ関節注() As String
            Get
                Return ResourceManager.GetString("_サイビスクディスポ関節注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイプレジン点眼() As String
            Get
                Return ResourceManager.GetString("_サイプレジン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイプロール() As String
            Get
                Return ResourceManager.GetString("_サイプロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイプロミン() As String
            Get
                Return ResourceManager.GetString("_サイプロミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイベース() As String
            Get
                Return ResourceManager.GetString("_サイベース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイボクトウ柴朴湯() As String
            Get
                Return ResourceManager.GetString("_サイボクトウ柴朴湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザイボックス() As String
            Get
                Return ResourceManager.GetString("_ザイボックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザイボックス注() As String
            Get
                Return ResourceManager.GetString("_ザイボックス注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイポリン() As String
            Get
                Return ResourceManager.GetString("_サイポリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイモグロブリン点滴静注() As String
            Get
                Return ResourceManager.GetString("_サイモグロブリン点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイモチンＳ() As String
            Get
                Return ResourceManager.GetString("_サイモチンＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイラムザ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_サイラムザ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイレイトウ柴苓湯() As String
            Get
                Return ResourceManager.GetString("_サイレイトウ柴苓湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイレース() As String
            Get
                Return ResourceManager.GetString("_サイレース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイレース静注() As String
            Get
                Return ResourceManager.GetString("_サイレース静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サイロフト() As String
            Get
                Return ResourceManager.GetString("_サイロフト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザイロリック() As String
            Get
                Return ResourceManager.GetString("_ザイロリック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サインバルタ() As String
            Get
                Return ResourceManager.GetString("_サインバルタ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザガーロ() As String
            Get
                Return ResourceManager.GetString("_ザガーロ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サキオジール() As String
            Get
                Return ResourceManager.GetString("_サキオジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サキオジール三角() As String
            Get
                Return ResourceManager.GetString("_サキオジール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サキオン() As String
            Get
                Return ResourceManager.GetString("_サキオン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サキサグリプチン水和物() As String
            Get
                Return ResourceManager.GetString("_サキサグリプチン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サキナビルメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_サキナビルメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザクール() As String
            Get
                Return ResourceManager.GetString("_ザクール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サクコルチン配合() As String
            Get
                Return ResourceManager.GetString("_サクコルチン配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サクビトリルバルサルタンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_サクビトリルバルサルタンナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サクベルコート() As String
            Get
                Return ResourceManager.GetString("_サクベルコート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザクラス配合() As String
            Get
                Return ResourceManager.GetString("_ザクラス配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サクロフト配合内用() As String
            Get
                Return ResourceManager.GetString("_サクロフト配合内用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サケカルシトニン() As String
            Get
                Return ResourceManager.GetString("_サケカルシトニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サコール() As String
            Get
                Return ResourceManager.GetString("_サコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サシツズマブゴビテカン三角() As String
            Get
                Return ResourceManager.GetString("_サシツズマブゴビテカン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジテン() As String
            Get
                Return ResourceManager.GetString("_ザジテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジテン点眼() As String
            Get
                Return ResourceManager.GetString("_ザジテン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジテン点鼻() As String
            Get
                Return ResourceManager.GetString("_ザジテン点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジトマ() As String
            Get
                Return ResourceManager.GetString("_ザジトマ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジトマ点眼() As String
            Get
                Return ResourceManager.GetString("_ザジトマ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジトマ点鼻() As String
            Get
                Return ResourceManager.GetString("_ザジトマ点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジフェン() As String
            Get
                Return ResourceManager.GetString("_ザジフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザジフェン点眼() As String
            Get
                Return ResourceManager.GetString("_ザジフェン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サタノロン() As String
            Get
                Return ResourceManager.GetString("_サタノロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サチュロ() As String
            Get
                Return ResourceManager.GetString("_サチュロ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サテリット注入吸入用() As String
            Get
                Return ResourceManager.GetString("_サテリット注入吸入用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サデルガ() As String
            Get
                Return ResourceManager.GetString("_サデルガ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザトチテン() As String
            Get
                Return ResourceManager.GetString("_ザトチテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザトフェロン() As String
            Get
                Return ResourceManager.GetString("_ザトフェロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サトラリズマブ() As String
            Get
                Return ResourceManager.GetString("_サトラリズマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザナミビル水和物() As String
            Get
                Return ResourceManager.GetString("_ザナミビル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サニアーゼ() As String
            Get
                Return ResourceManager.GetString("_サニアーゼ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サニアーゼ配合錠() As String
            Get
                Return ResourceManager.GetString("_サニアーゼ配合錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サニルブジン() As String
            Get
                Return ResourceManager.GetString("_サニルブジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザノサー点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ザノサー点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サノテン() As String
            Get
                Return ResourceManager.GetString("_サノテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サノレックス() As String
            Get
                Return ResourceManager.GetString("_サノレックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザバクサ配合点滴静注() As String
            Get
                Return ResourceManager.GetString("_ザバクサ配合点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サビーン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_サビーン点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サビスミンＳＲ() As String
            Get
                Return ResourceManager.GetString("_サビスミンＳＲ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザビセフタ配合点滴静注() As String
            Get
                Return ResourceManager.GetString("_ザビセフタ配合点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザファテック() As String
            Get
                Return ResourceManager.GetString("_ザファテック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サフィナミドメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_サフィナミドメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サフィルジンＥＮ() As String
            Get
                Return ResourceManager.GetString("_サフィルジンＥＮ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザフィルルカスト() As String
            Get
                Return ResourceManager.GetString("_ザフィルルカスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サフネロー点滴静注() As String
            Get
                Return ResourceManager.GetString("_サフネロー点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サブラッド() As String
            Get
                Return ResourceManager.GetString("_サブラッド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サブリル() As String
            Get
                Return ResourceManager.GetString("_サブリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サプレスタ() As String
            Get
                Return ResourceManager.GetString("_サプレスタ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サプロプテリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_サプロプテリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サペスロン() As String
            Get
                Return ResourceManager.GetString("_サペスロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザポメラン() As String
            Get
                Return ResourceManager.GetString("_ザポメラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サムスカ() As String
            Get
                Return ResourceManager.GetString("_サムスカ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サムタス点滴静注() As String
            Get
                Return ResourceManager.GetString("_サムタス点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サムチレール() As String
            Get
                Return ResourceManager.GetString("_サムチレール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サムナント() As String
            Get
                Return ResourceManager.GetString("_サムナント", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザメック() As String
            Get
                Return ResourceManager.GetString("_ザメック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サモール() As String
            Get
                Return ResourceManager.GetString("_サモール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザラカム配合点眼() As String
            Get
                Return ResourceManager.GetString("_ザラカム配合点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラザック配合顆粒() As String
            Get
                Return ResourceManager.GetString("_サラザック配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラジェン() As String
            Get
                Return ResourceManager.GetString("_サラジェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラシルト() As String
            Get
                Return ResourceManager.GetString("_サラシルト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラゾスルファピリジン() As String
            Get
                Return ResourceManager.GetString("_サラゾスルファピリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラゾピリン() As String
            Get
                Return ResourceManager.GetString("_サラゾピリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラゾピリン坐剤() As String
            Get
                Return ResourceManager.GetString("_サラゾピリン坐剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラチン() As String
            Get
                Return ResourceManager.GetString("_サラチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラファピノン() As String
            Get
                Return ResourceManager.GetString("_サラファピノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サラヤ塩化ベンザルコニウム() As String
            Get
                Return ResourceManager.GetString("_サラヤ塩化ベンザルコニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリグレン() As String
            Get
                Return ResourceManager.GetString("_サリグレン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリチゾン() As String
            Get
                Return ResourceManager.GetString("_サリチゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリチル酸Na静注() As String
            Get
                Return ResourceManager.GetString("_サリチル酸Na静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリチル酸ナトリウムジブカイン注() As String
            Get
                Return ResourceManager.GetString("_サリチル酸ナトリウムジブカイン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリチル酸ナトリウム静注() As String
            Get
                Return ResourceManager.GetString("_サリチル酸ナトリウム静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリチル酸ワセリン() As String
            Get
                Return ResourceManager.GetString("_サリチル酸ワセリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリチル酸絆創膏() As String
            Get
                Return ResourceManager.GetString("_サリチル酸絆創膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリドマイド三角() As String
            Get
                Return ResourceManager.GetString("_サリドマイド三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリパラコデイン() As String
            Get
                Return ResourceManager.GetString("_サリパラコデイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリパラ液() As String
            Get
                Return ResourceManager.GetString("_サリパラ液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリベート() As String
            Get
                Return ResourceManager.GetString("_サリベート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリペックス() As String
            Get
                Return ResourceManager.GetString("_サリペックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリメチックＳ() As String
            Get
                Return ResourceManager.GetString("_サリメチックＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サリルマブ() As String
            Get
                Return ResourceManager.GetString("_サリルマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルグマリン吸入() As String
            Get
                Return ResourceManager.GetString("_サルグマリン吸入", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルグラモスチム() As String
            Get
                Return ResourceManager.GetString("_サルグラモスチム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルコート() As String
            Get
                Return ResourceManager.GetString("_サルコート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルコニン() As String
            Get
                Return ResourceManager.GetString("_ザルコニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルジメン() As String
            Get
                Return ResourceManager.GetString("_サルジメン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルソロイチン静注() As String
            Get
                Return ResourceManager.GetString("_ザルソロイチン静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルタノールインヘラー() As String
            Get
                Return ResourceManager.GetString("_サルタノールインヘラー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルチフェン点眼() As String
            Get
                Return ResourceManager.GetString("_ザルチフェン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルチフェン点鼻() As String
            Get
                Return ResourceManager.GetString("_ザルチフェン点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルチロン注() As String
            Get
                Return ResourceManager.GetString("_ザルチロン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルックスクリーム() As String
            Get
                Return ResourceManager.GetString("_ザルックスクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルックス軟膏() As String
            Get
                Return ResourceManager.GetString("_ザルックス軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルツクラール() As String
            Get
                Return ResourceManager.GetString("_ザルツクラール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルティア() As String
            Get
                Return ResourceManager.GetString("_ザルティア", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルトフェン() As String
            Get
                Return ResourceManager.GetString("_ザルトフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルトプロフェン() As String
            Get
                Return ResourceManager.GetString("_ザルトプロフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザルトラップ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ザルトラップ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルナチン() As String
            Get
                Return ResourceManager.GetString("_サルナチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルブタモール() As String
            Get
                Return ResourceManager.GetString("_サルブタモール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルブタモール硫酸塩() As String
            Get
                Return ResourceManager.GetString("_サルブタモール硫酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルプレップ配合内用() As String
            Get
                Return ResourceManager.GetString("_サルプレップ配合内用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルポグレラート塩酸塩() As String
            Get
                Return ResourceManager.GetString("_サルポグレラート塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルメテロールキシナホ酸塩() As String
            Get
                Return ResourceManager.GetString("_サルメテロールキシナホ酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルメテロールキシナホ酸塩フルチカゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_サルメテロールキシナホ酸塩フルチカゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サルモシン() As String
            Get
                Return ResourceManager.GetString("_サルモシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サレックス() As String
            Get
                Return ResourceManager.GetString("_サレックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サレド三角() As String
            Get
                Return ResourceManager.GetString("_サレド三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サロベール() As String
            Get
                Return ResourceManager.GetString("_サロベール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザロンチン() As String
            Get
                Return ResourceManager.GetString("_ザロンチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワシリン() As String
            Get
                Return ResourceManager.GetString("_サワシリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワタールＬＡ() As String
            Get
                Return ResourceManager.GetString("_サワタールＬＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワダロン() As String
            Get
                Return ResourceManager.GetString("_サワダロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワチーム() As String
            Get
                Return ResourceManager.GetString("_サワチーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワチオン() As String
            Get
                Return ResourceManager.GetString("_サワチオン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワテン() As String
            Get
                Return ResourceManager.GetString("_サワテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サワドール() As String
            Get
                Return ResourceManager.GetString("_サワドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンオウシャシントウ三黄瀉心湯() As String
            Get
                Return ResourceManager.GetString("_サンオウシャシントウ三黄瀉心湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンキノン() As String
            Get
                Return ResourceManager.GetString("_サンキノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンコバ点眼() As String
            Get
                Return ResourceManager.GetString("_サンコバ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンザシ山査子() As String
            Get
                Return ResourceManager.GetString("_サンザシ山査子", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンシシ山梔子() As String
            Get
                Return ResourceManager.GetString("_サンシシ山梔子", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンシュユ山茱萸() As String
            Get
                Return ResourceManager.GetString("_サンシュユ山茱萸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンショウ山椒() As String
            Get
                Return ResourceManager.GetString("_サンショウ山椒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンソウニントウ酸棗仁湯() As String
            Get
                Return ResourceManager.GetString("_サンソウニントウ酸棗仁湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンソウニン酸棗仁() As String
            Get
                Return ResourceManager.GetString("_サンソウニン酸棗仁", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザンタック() As String
            Get
                Return ResourceManager.GetString("_ザンタック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンチンク点眼() As String
            Get
                Return ResourceManager.GetString("_サンチンク点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンディミュン() As String
            Get
                Return ResourceManager.GetString("_サンディミュン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンディミュン点滴静注() As String
            Get
                Return ResourceManager.GetString("_サンディミュン点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンテゾーン点眼() As String
            Get
                Return ResourceManager.GetString("_サンテゾーン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンテゾーン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_サンテゾーン眼軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンドールＭＹ点眼() As String
            Get
                Return ResourceManager.GetString("_サンドールＭＹ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンドールＰ点眼() As String
            Get
                Return ResourceManager.GetString("_サンドールＰ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンドスタチン皮下注三角() As String
            Get
                Return ResourceManager.GetString("_サンドスタチン皮下注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サントニン() As String
            Get
                Return ResourceManager.GetString("_サントニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンナックス() As String
            Get
                Return ResourceManager.GetString("_サンナックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンバゾン() As String
            Get
                Return ResourceManager.GetString("_サンバゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ザンピーク() As String
            Get
                Return ResourceManager.GetString("_ザンピーク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンピロ点眼() As String
            Get
                Return ResourceManager.GetString("_サンピロ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンブロール() As String
            Get
                Return ResourceManager.GetString("_サンブロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンベタゾン眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_サンベタゾン眼耳鼻科用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンペル() As String
            Get
                Return ResourceManager.GetString("_サンペル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンメール内用() As String
            Get
                Return ResourceManager.GetString("_サンメール内用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンモツオウゴントウ三物黄芩湯() As String
            Get
                Return ResourceManager.GetString("_サンモツオウゴントウ三物黄芩湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンヤク山薬() As String
            Get
                Return ResourceManager.GetString("_サンヤク山薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンラビン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_サンラビン点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンリズム() As String
            Get
                Return ResourceManager.GetString("_サンリズム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンリズム注() As String
            Get
                Return ResourceManager.GetString("_サンリズム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _サンロキソ() As String
            Get
                Return ResourceManager.GetString("_サンロキソ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアイナミックス() As String
            Get
                Return ResourceManager.GetString("_ジアイナミックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアイナ配合() As String
            Get
                Return ResourceManager.GetString("_ジアイナ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアスターゼ() As String
            Get
                Return ResourceManager.GetString("_ジアスターゼ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアゼパム() As String
            Get
                Return ResourceManager.GetString("_ジアゼパム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアゼパム注射液() As String
            Get
                Return ResourceManager.GetString("_ジアゼパム注射液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアセラＬ() As String
            Get
                Return ResourceManager.GetString("_ジアセラＬ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアゾキシド() As String
            Get
                Return ResourceManager.GetString("_ジアゾキシド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シアナマイド内用() As String
            Get
                Return ResourceManager.GetString("_シアナマイド内用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シアナミド() As String
            Get
                Return ResourceManager.GetString("_シアナミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアノイナミン() As String
            Get
                Return ResourceManager.GetString("_ジアノイナミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シアノキット注() As String
            Get
                Return ResourceManager.GetString("_シアノキット注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シアノコバラミン() As String
            Get
                Return ResourceManager.GetString("_シアノコバラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シアノコバラミン点眼() As String
            Get
                Return ResourceManager.GetString("_シアノコバラミン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアパックス() As String
            Get
                Return ResourceManager.GetString("_ジアパックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジアフェニルスルホン() As String
            Get
                Return ResourceManager.GetString("_ジアフェニルスルホン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シアリス() As String
            Get
                Return ResourceManager.GetString("_シアリス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーエルセントリ() As String
            Get
                Return ResourceManager.GetString("_シーエルセントリ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シークナロン() As String
            Get
                Return ResourceManager.GetString("_シークナロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーサール() As String
            Get
                Return ResourceManager.GetString("_シーサール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーシーエル() As String
            Get
                Return ResourceManager.GetString("_シーシーエル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーヌン() As String
            Get
                Return ResourceManager.GetString("_シーヌン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーパラ注() As String
            Get
                Return ResourceManager.GetString("_シーパラ注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーピー配合() As String
            Get
                Return ResourceManager.GetString("_シーピー配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シーブリ吸入用() As String
            Get
                Return ResourceManager.GetString("_シーブリ吸入用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジーラスタ皮下注() As String
            Get
                Return ResourceManager.GetString("_ジーラスタ皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジインコウカトウ滋陰降火湯() As String
            Get
                Return ResourceManager.GetString("_ジインコウカトウ滋陰降火湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジインシホウトウ滋陰至宝湯() As String
            Get
                Return ResourceManager.GetString("_ジインシホウトウ滋陰至宝湯", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジウテレン() As String
            Get
                Return ResourceManager.GetString("_ジウテレン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シウンコウ紫雲膏() As String
            Get
                Return ResourceManager.GetString("_シウンコウ紫雲膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェイゾロフト() As String
            Get
                Return ResourceManager.GetString("_ジェイゾロフト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェービックV() As String
            Get
                Return ResourceManager.GetString("_ジェービックV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェセリ三角() As String
            Get
                Return ResourceManager.GetString("_ジェセリ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジエチルカルバマジンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_ジエチルカルバマジンクエン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _シェトラゾーナ() As String
            Get
                Return ResourceManager.GetString("_シェトラゾーナ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェニナック() As String
            Get
                Return ResourceManager.GetString("_ジェニナック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジエノゲスト() As String
            Get
                Return ResourceManager.GetString("_ジエノゲスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェノトロピン注() As String
            Get
                Return ResourceManager.GetString("_ジェノトロピン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェブタナ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ジェブタナ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェミーナ配合() As String
            Get
                Return ResourceManager.GetString("_ジェミーナ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジェムザール注三角() As String
            Get
                Return ResourceManager.GetString("_ジェムザール注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジオウ地黄() As String
            Get
                Return ResourceManager.GetString("_ジオウ地黄", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジオール() As String
            Get
                Return ResourceManager.GetString("_ジオール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _ジオクチルソジウムスルホサクシネートカサンスラノール() As String
            Get
                Return ResourceManager.GetString("_ジオクチルソジウムスルホサクシネートカサンスラノール", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
