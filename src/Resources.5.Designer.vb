Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  ローカライズされた文字列 _イソゾール注射用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソゾール注射用() As String
            Get
                Return ResourceManager.GetString("_イソゾール注射用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソソルビド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソソルビド() As String
            Get
                Return ResourceManager.GetString("_イソソルビド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソニアジド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソニアジド() As String
            Get
                Return ResourceManager.GetString("_イソニアジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソニアジドメタンスルホン酸ナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソニアジドメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_イソニアジドメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソニトール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソニトール() As String
            Get
                Return ResourceManager.GetString("_イソニトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソパールＰ配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソパールＰ配合() As String
            Get
                Return ResourceManager.GetString("_イソパールＰ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソバイド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソバイド() As String
            Get
                Return ResourceManager.GetString("_イソバイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソピットテープ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソピットテープ() As String
            Get
                Return ResourceManager.GetString("_イソピットテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソプリノシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソプリノシン() As String
            Get
                Return ResourceManager.GetString("_イソプリノシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソフルラン吸入麻酔液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソフルラン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("_イソフルラン吸入麻酔液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソプレナリン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソプレナリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イソプレナリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソプロピルアンチピリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソプロピルアンチピリン() As String
            Get
                Return ResourceManager.GetString("_イソプロピルアンチピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソプロピルウノプロストン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソプロピルウノプロストン() As String
            Get
                Return ResourceManager.GetString("_イソプロピルウノプロストン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソプロピルウノプロストン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソプロピルウノプロストン点眼() As String
            Get
                Return ResourceManager.GetString("_イソプロピルウノプロストン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソミタール原末 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソミタール原末() As String
            Get
                Return ResourceManager.GetString("_イソミタール原末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イソメニール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イソメニール() As String
            Get
                Return ResourceManager.GetString("_イソメニール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イダマイシン静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イダマイシン静注三角() As String
            Get
                Return ResourceManager.GetString("_イダマイシン静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イダルシズマブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イダルシズマブ() As String
            Get
                Return ResourceManager.GetString("_イダルシズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イダルビシン塩酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イダルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_イダルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イテオパン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イテオパン() As String
            Get
                Return ResourceManager.GetString("_イテオパン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イデュルスルファーゼ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イデュルスルファーゼ() As String
            Get
                Return ResourceManager.GetString("_イデュルスルファーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イデュルスルファーゼベータ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イデュルスルファーゼベータ() As String
            Get
                Return ResourceManager.GetString("_イデュルスルファーゼベータ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イデルビオン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イデルビオン静注() As String
            Get
                Return ResourceManager.GetString("_イデルビオン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトプリド塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトプリド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イトプリド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イドメシンコーワクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イドメシンコーワクリーム() As String
            Get
                Return ResourceManager.GetString("_イドメシンコーワクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イドメシンコーワゲル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イドメシンコーワゲル() As String
            Get
                Return ResourceManager.GetString("_イドメシンコーワゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イドメシンコーワゾル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イドメシンコーワゾル() As String
            Get
                Return ResourceManager.GetString("_イドメシンコーワゾル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イドメシンコーワパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イドメシンコーワパップ() As String
            Get
                Return ResourceManager.GetString("_イドメシンコーワパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトメット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトメット() As String
            Get
                Return ResourceManager.GetString("_イトメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトラート に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトラート() As String
            Get
                Return ResourceManager.GetString("_イトラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトラコナゾール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトラコナゾール() As String
            Get
                Return ResourceManager.GetString("_イトラコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトリゾール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトリゾール() As String
            Get
                Return ResourceManager.GetString("_イトリゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトレリン点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトレリン点鼻() As String
            Get
                Return ResourceManager.GetString("_イトレリン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イトロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イトロン() As String
            Get
                Return ResourceManager.GetString("_イトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イナビル吸入 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イナビル吸入() As String
            Get
                Return ResourceManager.GetString("_イナビル吸入", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イニシンク配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イニシンク配合() As String
            Get
                Return ResourceManager.GetString("_イニシンク配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イヌリード注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イヌリード注() As String
            Get
                Return ResourceManager.GetString("_イヌリード注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イヌリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イヌリン() As String
            Get
                Return ResourceManager.GetString("_イヌリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イネビリズマブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イネビリズマブ() As String
            Get
                Return ResourceManager.GetString("_イネビリズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノオター に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノオター() As String
            Get
                Return ResourceManager.GetString("_イノオター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノキテン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノキテン() As String
            Get
                Return ResourceManager.GetString("_イノキテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノシトールヘキサニコチネート に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノシトールヘキサニコチネート() As String
            Get
                Return ResourceManager.GetString("_イノシトールヘキサニコチネート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノシンプラノベクス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノシンプラノベクス() As String
            Get
                Return ResourceManager.GetString("_イノシンプラノベクス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノソリッド配合経腸用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノソリッド配合経腸用() As String
            Get
                Return ResourceManager.GetString("_イノソリッド配合経腸用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノツズマブオゾガマイシン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノツズマブオゾガマイシン三角() As String
            Get
                Return ResourceManager.GetString("_イノツズマブオゾガマイシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノバン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノバン注() As String
            Get
                Return ResourceManager.GetString("_イノバン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノベロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノベロン() As String
            Get
                Return ResourceManager.GetString("_イノベロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノマール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノマール() As String
            Get
                Return ResourceManager.GetString("_イノマール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノラス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノラス() As String
            Get
                Return ResourceManager.GetString("_イノラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノリン() As String
            Get
                Return ResourceManager.GetString("_イノリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イノレット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イノレット() As String
            Get
                Return ResourceManager.GetString("_イノレット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イバナシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イバナシン() As String
            Get
                Return ResourceManager.GetString("_イバナシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イバブラジン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イバブラジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イバブラジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イバンドロン酸ナトリウム水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イバンドロン酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_イバンドロン酸ナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イバンドロン酸静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イバンドロン酸静注() As String
            Get
                Return ResourceManager.GetString("_イバンドロン酸静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イピノテック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イピノテック() As String
            Get
                Return ResourceManager.GetString("_イピノテック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イピリムマブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イピリムマブ三角() As String
            Get
                Return ResourceManager.GetString("_イピリムマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イフェクサーSR に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イフェクサーSR() As String
            Get
                Return ResourceManager.GetString("_イフェクサーSR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イフェンプロジル酒石酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イフェンプロジル酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_イフェンプロジル酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブグリース皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブグリース皮下注() As String
            Get
                Return ResourceManager.GetString("_イブグリース皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブジラスト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブジラスト() As String
            Get
                Return ResourceManager.GetString("_イブジラスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イプタコパン塩酸塩水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イプタコパン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_イプタコパン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブプロフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブプロフェン() As String
            Get
                Return ResourceManager.GetString("_イブプロフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブプロフェンLリシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブプロフェンLリシン() As String
            Get
                Return ResourceManager.GetString("_イブプロフェンLリシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブプロフェンピコノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブプロフェンピコノール() As String
            Get
                Return ResourceManager.GetString("_イブプロフェンピコノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イプラグリフロジンＬプロリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イプラグリフロジンＬプロリン() As String
            Get
                Return ResourceManager.GetString("_イプラグリフロジンＬプロリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イフラジン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イフラジン点眼() As String
            Get
                Return ResourceManager.GetString("_イフラジン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イプラトロピウム臭化物水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イプラトロピウム臭化物水和物() As String
            Get
                Return ResourceManager.GetString("_イプラトロピウム臭化物水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブランス三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブランス三角() As String
            Get
                Return ResourceManager.GetString("_イブランス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブリーフ静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブリーフ静注() As String
            Get
                Return ResourceManager.GetString("_イブリーフ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブリツモマブチウキセタン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブリツモマブチウキセタン三角() As String
            Get
                Return ResourceManager.GetString("_イブリツモマブチウキセタン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イプリプラスト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イプリプラスト() As String
            Get
                Return ResourceManager.GetString("_イプリプラスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イプリフラボン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イプリフラボン() As String
            Get
                Return ResourceManager.GetString("_イプリフラボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブルチニブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("_イブルチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イブロノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イブロノール() As String
            Get
                Return ResourceManager.GetString("_イブロノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イベニティ皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イベニティ皮下注() As String
            Get
                Return ResourceManager.GetString("_イベニティ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イベルメクチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イベルメクチン() As String
            Get
                Return ResourceManager.GetString("_イベルメクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イホスファミド_三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イホスファミド_三角() As String
            Get
                Return ResourceManager.GetString("_イホスファミド_三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イマチニブメシル酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イマチニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_イマチニブメシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イマチニブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イマチニブ三角() As String
            Get
                Return ResourceManager.GetString("_イマチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミキモド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミキモド() As String
            Get
                Return ResourceManager.GetString("_イミキモド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミグラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミグラン() As String
            Get
                Return ResourceManager.GetString("_イミグラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミグランキット皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミグランキット皮下注() As String
            Get
                Return ResourceManager.GetString("_イミグランキット皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミグラン点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミグラン点鼻() As String
            Get
                Return ResourceManager.GetString("_イミグラン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミグルセラーゼ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミグルセラーゼ() As String
            Get
                Return ResourceManager.GetString("_イミグルセラーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミダフェナシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミダフェナシン() As String
            Get
                Return ResourceManager.GetString("_イミダフェナシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミダプリル塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミダプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イミダプリル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミドール糖衣 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミドール糖衣() As String
            Get
                Return ResourceManager.GetString("_イミドール糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミフィンジ点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミフィンジ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_イミフィンジ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミプラミン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イミプラミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミペネム水和物シラスタチンナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミペネム水和物シラスタチンナトリウム() As String
            Get
                Return ResourceManager.GetString("_イミペネム水和物シラスタチンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イミペネム水和物レレバクタム水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イミペネム水和物レレバクタム水和物() As String
            Get
                Return ResourceManager.GetString("_イミペネム水和物レレバクタム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イムセラ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イムセラ() As String
            Get
                Return ResourceManager.GetString("_イムセラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イムネース注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イムネース注三角() As String
            Get
                Return ResourceManager.GetString("_イムネース注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イムノブラダー膀注用三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イムノブラダー膀注用三角() As String
            Get
                Return ResourceManager.GetString("_イムノブラダー膀注用三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イムノマックスγ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イムノマックスγ三角() As String
            Get
                Return ResourceManager.GetString("_イムノマックスγ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イムブルビカ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イムブルビカ三角() As String
            Get
                Return ResourceManager.GetString("_イムブルビカ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イムラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イムラン() As String
            Get
                Return ResourceManager.GetString("_イムラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イメグリミン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イメグリミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イメグリミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イメンド三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イメンド三角() As String
            Get
                Return ResourceManager.GetString("_イメンド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イモバックスポリオ皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イモバックスポリオ皮下注() As String
            Get
                Return ResourceManager.GetString("_イモバックスポリオ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イラリス皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イラリス皮下注() As String
            Get
                Return ResourceManager.GetString("_イラリス皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イリコロンＭ配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イリコロンＭ配合() As String
            Get
                Return ResourceManager.GetString("_イリコロンＭ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イリナトロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イリナトロン() As String
            Get
                Return ResourceManager.GetString("_イリナトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イリノテカン塩酸塩点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イリノテカン塩酸塩点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_イリノテカン塩酸塩点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イリボー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イリボー() As String
            Get
                Return ResourceManager.GetString("_イリボー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イリヤキン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イリヤキン() As String
            Get
                Return ResourceManager.GetString("_イリヤキン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルアミクス配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルアミクス配合() As String
            Get
                Return ResourceManager.GetString("_イルアミクス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルガス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルガス() As String
            Get
                Return ResourceManager.GetString("_イルガス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルソグラジンマレイン酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルソグラジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_イルソグラジンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルトラ配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルトラ配合() As String
            Get
                Return ResourceManager.GetString("_イルトラ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルベサルタン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルベサルタン() As String
            Get
                Return ResourceManager.GetString("_イルベサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルベサルタンアムロジピンベシル酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルベサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_イルベサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルベサルタントリクロルメチアジド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルベサルタントリクロルメチアジド() As String
            Get
                Return ResourceManager.GetString("_イルベサルタントリクロルメチアジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルベサルタンベシル酸アムロジピン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルベサルタンベシル酸アムロジピン() As String
            Get
                Return ResourceManager.GetString("_イルベサルタンベシル酸アムロジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルベタン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルベタン() As String
            Get
                Return ResourceManager.GetString("_イルベタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イルミア皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イルミア皮下注() As String
            Get
                Return ResourceManager.GetString("_イルミア皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イレイセン威霊仙 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イレイセン威霊仙() As String
            Get
                Return ResourceManager.GetString("_イレイセン威霊仙", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イレイトウ胃苓湯 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イレイトウ胃苓湯() As String
            Get
                Return ResourceManager.GetString("_イレイトウ胃苓湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イレッサ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イレッサ三角() As String
            Get
                Return ResourceManager.GetString("_イレッサ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イロクテイト静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イロクテイト静注() As String
            Get
                Return ResourceManager.GetString("_イロクテイト静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イロプロスト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イロプロスト() As String
            Get
                Return ResourceManager.GetString("_イロプロスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イワザック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イワザック() As String
            Get
                Return ResourceManager.GetString("_イワザック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イワデクト外用配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イワデクト外用配合() As String
            Get
                Return ResourceManager.GetString("_イワデクト外用配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イワトミド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イワトミド() As String
            Get
                Return ResourceManager.GetString("_イワトミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インヴェガ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インヴェガ() As String
            Get
                Return ResourceManager.GetString("_インヴェガ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インカルボン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インカルボン() As String
            Get
                Return ResourceManager.GetString("_インカルボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インクリシランナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インクリシランナトリウム() As String
            Get
                Return ResourceManager.GetString("_インクリシランナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インクレミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インクレミン() As String
            Get
                Return ResourceManager.GetString("_インクレミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インコボツリヌストキシンA に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インコボツリヌストキシンA() As String
            Get
                Return ResourceManager.GetString("_インコボツリヌストキシンA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インサイドパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インサイドパップ() As String
            Get
                Return ResourceManager.GetString("_インサイドパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インジゴカルミン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インジゴカルミン注() As String
            Get
                Return ResourceManager.GetString("_インジゴカルミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インジセトロン塩酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インジセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_インジセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インジナビル硫酸塩エタノール付加物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インジナビル硫酸塩エタノール付加物() As String
            Get
                Return ResourceManager.GetString("_インジナビル硫酸塩エタノール付加物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリン() As String
            Get
                Return ResourceManager.GetString("_インスリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンアスパルト注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンアスパルト注() As String
            Get
                Return ResourceManager.GetString("_インスリンアスパルト注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンイコデク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンイコデク() As String
            Get
                Return ResourceManager.GetString("_インスリンイコデク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリングラルギンＢＳ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリングラルギンＢＳ注() As String
            Get
                Return ResourceManager.GetString("_インスリングラルギンＢＳ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリングラルギンリキシセナチド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリングラルギンリキシセナチド() As String
            Get
                Return ResourceManager.GetString("_インスリングラルギンリキシセナチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリングラルギン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリングラルギン注() As String
            Get
                Return ResourceManager.GetString("_インスリングラルギン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリングルリジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリングルリジン() As String
            Get
                Return ResourceManager.GetString("_インスリングルリジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンデグルデク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンデグルデク() As String
            Get
                Return ResourceManager.GetString("_インスリンデグルデク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンデグルデクインスリンアスパルト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンデグルデクインスリンアスパルト() As String
            Get
                Return ResourceManager.GetString("_インスリンデグルデクインスリンアスパルト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンデグルデクリラグルチド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンデグルデクリラグルチド() As String
            Get
                Return ResourceManager.GetString("_インスリンデグルデクリラグルチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンデテミル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンデテミル() As String
            Get
                Return ResourceManager.GetString("_インスリンデテミル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンリスプロＢＳ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンリスプロＢＳ注() As String
            Get
                Return ResourceManager.GetString("_インスリンリスプロＢＳ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インスリンリスプロ注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インスリンリスプロ注() As String
            Get
                Return ResourceManager.GetString("_インスリンリスプロ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インターフェロンα に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インターフェロンα() As String
            Get
                Return ResourceManager.GetString("_インターフェロンα", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インターフェロンアルファ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インターフェロンアルファ() As String
            Get
                Return ResourceManager.GetString("_インターフェロンアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インターフェロンガンマ1a三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インターフェロンガンマ1a三角() As String
            Get
                Return ResourceManager.GetString("_インターフェロンガンマ1a三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インターフェロンベータ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インターフェロンベータ() As String
            Get
                Return ResourceManager.GetString("_インターフェロンベータ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インターフェロンベータ１a に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インターフェロンベータ１a() As String
            Get
                Return ResourceManager.GetString("_インターフェロンベータ１a", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インターフェロンベータ１ｂ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インターフェロンベータ１ｂ() As String
            Get
                Return ResourceManager.GetString("_インターフェロンベータ１ｂ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インタールエアロゾル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インタールエアロゾル() As String
            Get
                Return ResourceManager.GetString("_インタールエアロゾル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インタールカプセル外用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インタールカプセル外用() As String
            Get
                Return ResourceManager.GetString("_インタールカプセル外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インタール吸入液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インタール吸入液() As String
            Get
                Return ResourceManager.GetString("_インタール吸入液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インタール点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インタール点眼() As String
            Get
                Return ResourceManager.GetString("_インタール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インタール点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インタール点鼻() As String
            Get
                Return ResourceManager.GetString("_インタール点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インタール細粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インタール細粒() As String
            Get
                Return ResourceManager.GetString("_インタール細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インダカテロールマレイン酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インダカテロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_インダカテロールマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インダカテロール酢酸塩グリコピロニウム臭化物モメタゾンフランカルボン酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インダカテロール酢酸塩グリコピロニウム臭化物モメタゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("_インダカテロール酢酸塩グリコピロニウム臭化物モメタゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インダカテロール酢酸塩モメタゾンフランカルボン酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インダカテロール酢酸塩モメタゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("_インダカテロール酢酸塩モメタゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インダシン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インダシン静注() As String
            Get
                Return ResourceManager.GetString("_インダシン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インダパミド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インダパミド() As String
            Get
                Return ResourceManager.GetString("_インダパミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インチュニブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インチュニブ() As String
            Get
                Return ResourceManager.GetString("_インチュニブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インチンコウトウ茵蔯蒿湯 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インチンコウトウ茵蔯蒿湯() As String
            Get
                Return ResourceManager.GetString("_インチンコウトウ茵蔯蒿湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インチンコウ茵陳蒿 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インチンコウ茵陳蒿() As String
            Get
                Return ResourceManager.GetString("_インチンコウ茵陳蒿", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インチンゴレイサン茵蔯五苓散 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インチンゴレイサン茵蔯五苓散() As String
            Get
                Return ResourceManager.GetString("_インチンゴレイサン茵蔯五苓散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテナースパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテナースパップ() As String
            Get
                Return ResourceManager.GetString("_インテナースパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテナシンパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテナシンパップ() As String
            Get
                Return ResourceManager.GetString("_インテナシンパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテバンＳＰ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテバンＳＰ() As String
            Get
                Return ResourceManager.GetString("_インテバンＳＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテバンクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテバンクリーム() As String
            Get
                Return ResourceManager.GetString("_インテバンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテバン坐剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテバン坐剤() As String
            Get
                Return ResourceManager.GetString("_インテバン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテバン外用液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテバン外用液() As String
            Get
                Return ResourceManager.GetString("_インテバン外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテバン軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテバン軟膏() As String
            Get
                Return ResourceManager.GetString("_インテバン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インデラニック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インデラニック() As String
            Get
                Return ResourceManager.GetString("_インデラニック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インデラル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インデラル() As String
            Get
                Return ResourceManager.GetString("_インデラル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インデラルＬＡ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インデラルＬＡ() As String
            Get
                Return ResourceManager.GetString("_インデラルＬＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インデラル注射液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インデラル注射液() As String
            Get
                Return ResourceManager.GetString("_インデラル注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インテレンス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インテレンス() As String
            Get
                Return ResourceManager.GetString("_インテレンス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドノール() As String
            Get
                Return ResourceManager.GetString("_インドノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシン() As String
            Get
                Return ResourceManager.GetString("_インドメタシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシンクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシンクリーム() As String
            Get
                Return ResourceManager.GetString("_インドメタシンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシンゲル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシンゲル() As String
            Get
                Return ResourceManager.GetString("_インドメタシンゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシンナトリウム水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_インドメタシンナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシンパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシンパップ() As String
            Get
                Return ResourceManager.GetString("_インドメタシンパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシンファルネシル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシンファルネシル() As String
            Get
                Return ResourceManager.GetString("_インドメタシンファルネシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシン坐剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシン坐剤() As String
            Get
                Return ResourceManager.GetString("_インドメタシン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメタシン外用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメタシン外用() As String
            Get
                Return ResourceManager.GetString("_インドメタシン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インドメロール点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インドメロール点眼() As String
            Get
                Return ResourceManager.GetString("_インドメロール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イントラリポス輸液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イントラリポス輸液() As String
            Get
                Return ResourceManager.GetString("_イントラリポス輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _イントロンＡ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _イントロンＡ() As String
            Get
                Return ResourceManager.GetString("_イントロンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インナミット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インナミット() As String
            Get
                Return ResourceManager.GetString("_インナミット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インヒベース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インヒベース() As String
            Get
                Return ResourceManager.GetString("_インヒベース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インビラーゼ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インビラーゼ() As String
            Get
                Return ResourceManager.GetString("_インビラーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インヒロック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インヒロック() As String
            Get
                Return ResourceManager.GetString("_インヒロック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インフリー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インフリー() As String
            Get
                Return ResourceManager.GetString("_インフリー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インフリーＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インフリーＳ() As String
            Get
                Return ResourceManager.GetString("_インフリーＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インフリキシマブBS点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インフリキシマブBS点滴静注() As String
            Get
                Return ResourceManager.GetString("_インフリキシマブBS点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インフルエンザHAワクチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インフルエンザHAワクチン() As String
            Get
                Return ResourceManager.GetString("_インフルエンザHAワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インプロメン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インプロメン() As String
            Get
                Return ResourceManager.GetString("_インプロメン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インベスタン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インベスタン() As String
            Get
                Return ResourceManager.GetString("_インベスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インメシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インメシン() As String
            Get
                Return ResourceManager.GetString("_インメシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _インライタ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _インライタ三角() As String
            Get
                Return ResourceManager.GetString("_インライタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ヴァイデックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴァイデックス() As String
            Get
                Return ResourceManager.GetString("_ヴァイデックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ヴァイトラックビ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴァイトラックビ三角() As String
            Get
                Return ResourceManager.GetString("_ヴァイトラックビ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ヴァイトラックビ内用三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴァイトラックビ内用三角() As String
            Get
                Return ResourceManager.GetString("_ヴァイトラックビ内用三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ヴァンフリタ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴァンフリタ三角() As String
            Get
                Return ResourceManager.GetString("_ヴァンフリタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ヴィアレブ配合持続皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴィアレブ配合持続皮下注() As String
            Get
                Return ResourceManager.GetString("_ヴィアレブ配合持続皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウイキョウ茴香 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウイキョウ茴香() As String
            Get
                Return ResourceManager.GetString("_ウイキョウ茴香", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ヴィキラックス配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴィキラックス配合() As String
            Get
                Return ResourceManager.GetString("_ヴィキラックス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウィットコップ懸濁用配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウィットコップ懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_ウィットコップ懸濁用配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウィフガート点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウィフガート点滴静注() As String
            Get
                Return ResourceManager.GetString("_ウィフガート点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウインクルＮ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウインクルＮ() As String
            Get
                Return ResourceManager.GetString("_ウインクルＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウインタミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウインタミン() As String
            Get
                Return ResourceManager.GetString("_ウインタミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウイントマイロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウイントマイロン() As String
            Get
                Return ResourceManager.GetString("_ウイントマイロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列 _ウイントリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウイントリン() As String
            Get
                Return ResourceManager.GetString("_ウイントリン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
