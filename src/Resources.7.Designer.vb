Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Friend Partial Module Resources
        
        '''<summary>
        '''  _エネフリード輸液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エネフリード輸液() As String
            Get
                Return ResourceManager.GetString("_エネフリード輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エネルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エネルファ() As String
            Get
                Return ResourceManager.GetString("_エネルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エネルファ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エネルファ三角() As String
            Get
                Return ResourceManager.GetString("_エネルファ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エノキサパリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エノキサパリン() As String
            Get
                Return ResourceManager.GetString("_エノキサパリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エノキサパリンナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エノキサパリンナトリウム() As String
            Get
                Return ResourceManager.GetString("_エノキサパリンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エノシタビン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エノシタビン三角() As String
            Get
                Return ResourceManager.GetString("_エノシタビン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパキャップソフト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパキャップソフト() As String
            Get
                Return ResourceManager.GetString("_エパキャップソフト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エバシェルド筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エバシェルド筋注() As String
            Get
                Return ResourceManager.GetString("_エバシェルド筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エバスチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エバスチン() As String
            Get
                Return ResourceManager.GetString("_エバスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エバステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エバステル() As String
            Get
                Return ResourceManager.GetString("_エバステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパタット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパタット() As String
            Get
                Return ResourceManager.GetString("_エパタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エバチコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エバチコール() As String
            Get
                Return ResourceManager.GetString("_エバチコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパデール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパデール() As String
            Get
                Return ResourceManager.GetString("_エパデール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパテッククリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパテッククリーム() As String
            Get
                Return ResourceManager.GetString("_エパテッククリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパテックゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパテックゲル() As String
            Get
                Return ResourceManager.GetString("_エパテックゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパテックローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパテックローション() As String
            Get
                Return ResourceManager.GetString("_エパテックローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパテック坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパテック坐剤() As String
            Get
                Return ResourceManager.GetString("_エパテック坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパフィール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパフィール() As String
            Get
                Return ResourceManager.GetString("_エパフィール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エバミール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エバミール() As String
            Get
                Return ResourceManager.GetString("_エバミール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパラ() As String
            Get
                Return ResourceManager.GetString("_エパラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパルドース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパルドース() As String
            Get
                Return ResourceManager.GetString("_エパルドース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパルレスタット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパルレスタット() As String
            Get
                Return ResourceManager.GetString("_エパルレスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エパロース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エパロース() As String
            Get
                Return ResourceManager.GetString("_エパロース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピカルス配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピカルス配合() As String
            Get
                Return ResourceManager.GetString("_エピカルス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピサネートＧ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピサネートＧ配合() As String
            Get
                Return ResourceManager.GetString("_エピサネートＧ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エビスタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エビスタ() As String
            Get
                Return ResourceManager.GetString("_エビスタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピデュオゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピデュオゲル() As String
            Get
                Return ResourceManager.GetString("_エピデュオゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エビナクマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エビナクマブ() As String
            Get
                Return ResourceManager.GetString("_エビナクマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピナジオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピナジオン() As String
            Get
                Return ResourceManager.GetString("_エピナジオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピナスチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピナスチン() As String
            Get
                Return ResourceManager.GetString("_エピナスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピナスチン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピナスチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エピナスチン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピビル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピビル() As String
            Get
                Return ResourceManager.GetString("_エピビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エビプロスタット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エビプロスタット() As String
            Get
                Return ResourceManager.GetString("_エビプロスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エビプロスタット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エビプロスタット配合() As String
            Get
                Return ResourceManager.GetString("_エビプロスタット配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピペン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピペン注() As String
            Get
                Return ResourceManager.GetString("_エピペン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピリゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピリゾール() As String
            Get
                Return ResourceManager.GetString("_エピリゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピリド配合注歯科用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピリド配合注歯科用() As String
            Get
                Return ResourceManager.GetString("_エピリド配合注歯科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エビリファイ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エビリファイ() As String
            Get
                Return ResourceManager.GetString("_エビリファイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エビリファイ持続性水懸筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エビリファイ持続性水懸筋注() As String
            Get
                Return ResourceManager.GetString("_エビリファイ持続性水懸筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピルビシン塩酸塩注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピルビシン塩酸塩注三角() As String
            Get
                Return ResourceManager.GetString("_エピルビシン塩酸塩注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピレオプチマル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピレオプチマル() As String
            Get
                Return ResourceManager.GetString("_エピレオプチマル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エピレナート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エピレナート() As String
            Get
                Return ResourceManager.GetString("_エピレナート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフアネソクトコグアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフアネソクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_エフアネソクトコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エファビレンツ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エファビレンツ() As String
            Get
                Return ResourceManager.GetString("_エファビレンツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフィエント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフィエント() As String
            Get
                Return ResourceManager.GetString("_エフィエント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフィナコナゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフィナコナゾール() As String
            Get
                Return ResourceManager.GetString("_エフィナコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフェドリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフェドリン() As String
            Get
                Return ResourceManager.GetString("_エフェドリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフェドリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフェドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エフェドリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフォリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフォリン() As String
            Get
                Return ResourceManager.GetString("_エフォリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフガルチギモドアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフガルチギモドアルファ() As String
            Get
                Return ResourceManager.GetString("_エフガルチギモドアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプカロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプカロール() As String
            Get
                Return ResourceManager.GetString("_エプカロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプキンリ皮下注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプキンリ皮下注三角() As String
            Get
                Return ResourceManager.GetString("_エプキンリ皮下注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプクルーサ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプクルーサ配合() As String
            Get
                Return ResourceManager.GetString("_エプクルーサ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプコリタマブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプコリタマブ三角() As String
            Get
                Return ResourceManager.GetString("_エプコリタマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプジコム配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプジコム配合() As String
            Get
                Return ResourceManager.GetString("_エプジコム配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフズレン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフズレン() As String
            Get
                Return ResourceManager.GetString("_エフズレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプタコグアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプタコグアルファ() As String
            Get
                Return ResourceManager.GetString("_エプタコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エブトール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エブトール() As String
            Get
                Return ResourceManager.GetString("_エブトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフトレノナコグアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフトレノナコグアルファ() As String
            Get
                Return ResourceManager.GetString("_エフトレノナコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフトロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフトロン() As String
            Get
                Return ResourceManager.GetString("_エフトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフピー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフピー() As String
            Get
                Return ResourceManager.GetString("_エフピー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフビタジャスト腸溶 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフビタジャスト腸溶() As String
            Get
                Return ResourceManager.GetString("_エフビタジャスト腸溶", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフミン() As String
            Get
                Return ResourceManager.GetString("_エフミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフミン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフミン三角() As String
            Get
                Return ResourceManager.GetString("_エフミン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフメノ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフメノ() As String
            Get
                Return ResourceManager.GetString("_エフメノ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプラジノン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプラジノン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エプラジノン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エフラロクトコグアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エフラロクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("_エフラロクトコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エブランチル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エブランチル() As String
            Get
                Return ResourceManager.GetString("_エブランチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エブリスディ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エブリスディ() As String
            Get
                Return ResourceManager.GetString("_エブリスディ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エプレレノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エプレレノン() As String
            Get
                Return ResourceManager.GetString("_エプレレノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エペソ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エペソ() As String
            Get
                Return ResourceManager.GetString("_エペソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エペナルド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エペナルド() As String
            Get
                Return ResourceManager.GetString("_エペナルド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エペリゾン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エペリゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エペリゾン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エペリッサー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エペリッサー() As String
            Get
                Return ResourceManager.GetString("_エペリッサー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エペリナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エペリナール() As String
            Get
                Return ResourceManager.GetString("_エペリナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エペル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エペル() As String
            Get
                Return ResourceManager.GetString("_エペル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エベレンゾ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エベレンゾ() As String
            Get
                Return ResourceManager.GetString("_エベレンゾ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エベロリムス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エベロリムス() As String
            Get
                Return ResourceManager.GetString("_エベロリムス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エベロリムス三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エベロリムス三角() As String
            Get
                Return ResourceManager.GetString("_エベロリムス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポエチンアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポエチンアルファ() As String
            Get
                Return ResourceManager.GetString("_エポエチンアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポエチンベータ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポエチンベータ() As String
            Get
                Return ResourceManager.GetString("_エポエチンベータ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポエチンベータペゴル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポエチンベータペゴル() As String
            Get
                Return ResourceManager.GetString("_エポエチンベータペゴル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エボカルセト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エボカルセト() As String
            Get
                Return ResourceManager.GetString("_エボカルセト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エホクロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エホクロン() As String
            Get
                Return ResourceManager.GetString("_エホクロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エボザック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エボザック() As String
            Get
                Return ResourceManager.GetString("_エボザック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポジン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポジン注() As String
            Get
                Return ResourceManager.GetString("_エポジン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポス() As String
            Get
                Return ResourceManager.GetString("_エポス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポセリン坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポセリン坐剤() As String
            Get
                Return ResourceManager.GetString("_エポセリン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エホチール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エホチール() As String
            Get
                Return ResourceManager.GetString("_エホチール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エホチール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エホチール注() As String
            Get
                Return ResourceManager.GetString("_エホチール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エホチノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エホチノン() As String
            Get
                Return ResourceManager.GetString("_エホチノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エホニジピン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エホニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エホニジピン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エポプロステノール静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エポプロステノール静注() As String
            Get
                Return ResourceManager.GetString("_エポプロステノール静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エボルトラ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エボルトラ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_エボルトラ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エボロクマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エボロクマブ() As String
            Get
                Return ResourceManager.GetString("_エボロクマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エボントン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エボントン() As String
            Get
                Return ResourceManager.GetString("_エボントン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エマーゲンＧ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エマーゲンＧ() As String
            Get
                Return ResourceManager.GetString("_エマーゲンＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エマーゲン含嗽用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エマーゲン含嗽用() As String
            Get
                Return ResourceManager.GetString("_エマーゲン含嗽用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エマベリンＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エマベリンＬ() As String
            Get
                Return ResourceManager.GetString("_エマベリンＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エマルック三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エマルック三角() As String
            Get
                Return ResourceManager.GetString("_エマルック三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エマンダキシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エマンダキシン() As String
            Get
                Return ResourceManager.GetString("_エマンダキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エミシズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エミシズマブ() As String
            Get
                Return ResourceManager.GetString("_エミシズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エミレース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エミレース() As String
            Get
                Return ResourceManager.GetString("_エミレース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムガルティ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムガルティ皮下注() As String
            Get
                Return ResourceManager.GetString("_エムガルティ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムトリシタビン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムトリシタビン() As String
            Get
                Return ResourceManager.GetString("_エムトリシタビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムトリシタビンテノホビルアラフェナミドフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムトリシタビンテノホビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_エムトリシタビンテノホビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムトリシタビンテノホビルジソプロキシルフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムトリシタビンテノホビルジソプロキシルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_エムトリシタビンテノホビルジソプロキシルフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムトリシタビンテノホビルジソプロキシルフマル酸塩リルピビリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムトリシタビンテノホビルジソプロキシルフマル酸塩リルピビリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エムトリシタビンテノホビルジソプロキシルフマル酸塩リルピビリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムトリシタビンフマル酸テノホビルジソプロキシル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムトリシタビンフマル酸テノホビルジソプロキシル() As String
            Get
                Return ResourceManager.GetString("_エムトリシタビンフマル酸テノホビルジソプロキシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムトリバ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムトリバ() As String
            Get
                Return ResourceManager.GetString("_エムトリバ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムパベリ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムパベリ皮下注() As String
            Get
                Return ResourceManager.GetString("_エムパベリ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムプリシティ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムプリシティ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_エムプリシティ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エムラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エムラ() As String
            Get
                Return ResourceManager.GetString("_エムラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エメダスチンフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エメダスチンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_エメダスチンフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エメラドール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エメラドール() As String
            Get
                Return ResourceManager.GetString("_エメラドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エメロミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エメロミン() As String
            Get
                Return ResourceManager.GetString("_エメロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エモルファゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エモルファゾン() As String
            Get
                Return ResourceManager.GetString("_エモルファゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エラスターゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エラスターゼ() As String
            Get
                Return ResourceManager.GetString("_エラスターゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エラスチーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エラスチーム() As String
            Get
                Return ResourceManager.GetString("_エラスチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エラダーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エラダーム() As String
            Get
                Return ResourceManager.GetString("_エラダーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エラプレース点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エラプレース点滴静注() As String
            Get
                Return ResourceManager.GetString("_エラプレース点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エラペグアデマーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エラペグアデマーゼ() As String
            Get
                Return ResourceManager.GetString("_エラペグアデマーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリーテン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリーテン() As String
            Get
                Return ResourceManager.GetString("_エリーテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリカナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリカナール() As String
            Get
                Return ResourceManager.GetString("_エリカナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリキシル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリキシル() As String
            Get
                Return ResourceManager.GetString("_エリキシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリキュース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリキュース() As String
            Get
                Return ResourceManager.GetString("_エリキュース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリグルスタット酒石酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリグルスタット酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_エリグルスタット酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリコリ眼軟膏Ｔ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリコリ眼軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("_エリコリ眼軟膏Ｔ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリザスカプセル外用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリザスカプセル外用() As String
            Get
                Return ResourceManager.GetString("_エリザスカプセル外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリザス点鼻粉末噴霧用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリザス点鼻粉末噴霧用() As String
            Get
                Return ResourceManager.GetString("_エリザス点鼻粉末噴霧用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスパン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスパン() As String
            Get
                Return ResourceManager.GetString("_エリスパン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスモン() As String
            Get
                Return ResourceManager.GetString("_エリスモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロシンＷ軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロシンＷ軟膏() As String
            Get
                Return ResourceManager.GetString("_エリスロシンＷ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロシンＷ顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロシンＷ顆粒() As String
            Get
                Return ResourceManager.GetString("_エリスロシンＷ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロシンドライシロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロシンドライシロップ() As String
            Get
                Return ResourceManager.GetString("_エリスロシンドライシロップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロシン点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロシン点滴静注() As String
            Get
                Return ResourceManager.GetString("_エリスロシン点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロシン錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロシン錠() As String
            Get
                Return ResourceManager.GetString("_エリスロシン錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロマイシン() As String
            Get
                Return ResourceManager.GetString("_エリスロマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロマイシンエチルコハク酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロマイシンエチルコハク酸エステル() As String
            Get
                Return ResourceManager.GetString("_エリスロマイシンエチルコハク酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロマイシンステアリン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロマイシンステアリン酸塩() As String
            Get
                Return ResourceManager.GetString("_エリスロマイシンステアリン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロマイシンラクトビオン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロマイシンラクトビオン酸塩() As String
            Get
                Return ResourceManager.GetString("_エリスロマイシンラクトビオン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリスロマイシンラクトビオン酸塩コリスチンメタンスルホン酸ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリスロマイシンラクトビオン酸塩コリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_エリスロマイシンラクトビオン酸塩コリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリチーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリチーム() As String
            Get
                Return ResourceManager.GetString("_エリチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリックス点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリックス点眼() As String
            Get
                Return ResourceManager.GetString("_エリックス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリブリンメシル酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリブリンメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_エリブリンメシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリミン() As String
            Get
                Return ResourceManager.GetString("_エリミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エリル点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エリル点滴静注() As String
            Get
                Return ResourceManager.GetString("_エリル点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルカトニン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルカトニン注() As String
            Get
                Return ResourceManager.GetString("_エルカトニン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルカルチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルカルチン() As String
            Get
                Return ResourceManager.GetString("_エルカルチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルカルチンFF静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルカルチンFF静注() As String
            Get
                Return ResourceManager.GetString("_エルカルチンFF静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルグリル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルグリル() As String
            Get
                Return ResourceManager.GetString("_エルグリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルゴスパオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルゴスパオン() As String
            Get
                Return ResourceManager.GetString("_エルゴスパオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルゴタミン酒石酸塩無水カフェインイソプロピルアンチピリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルゴタミン酒石酸塩無水カフェインイソプロピルアンチピリン() As String
            Get
                Return ResourceManager.GetString("_エルゴタミン酒石酸塩無水カフェインイソプロピルアンチピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルサメット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルサメット配合() As String
            Get
                Return ResourceManager.GetString("_エルサメット配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルシドクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルシドクリーム() As String
            Get
                Return ResourceManager.GetString("_エルシドクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルシド膣錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルシド膣錠() As String
            Get
                Return ResourceManager.GetString("_エルシド膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルシボン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルシボン() As String
            Get
                Return ResourceManager.GetString("_エルシボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルスプリーＣＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルスプリーＣＡ() As String
            Get
                Return ResourceManager.GetString("_エルスプリーＣＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルタシン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルタシン軟膏() As String
            Get
                Return ResourceManager.GetString("_エルタシン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルデカルシトール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルデカルシトール() As String
            Get
                Return ResourceManager.GetString("_エルデカルシトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルトロンボパグオラミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルトロンボパグオラミン() As String
            Get
                Return ResourceManager.GetString("_エルトロンボパグオラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルネオパ輸液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルネオパ輸液() As String
            Get
                Return ResourceManager.GetString("_エルネオパ輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルバスビル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルバスビル() As String
            Get
                Return ResourceManager.GetString("_エルバスビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルビテグラビルコビシスタットエムトリシタビンテホノビルアラフェナミドフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルビテグラビルコビシスタットエムトリシタビンテホノビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_エルビテグラビルコビシスタットエムトリシタビンテホノビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルビテグラビルコビシスタットエムトリシタビンテホノビルジソプロキシルフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルビテグラビルコビシスタットエムトリシタビンテホノビルジソプロキシルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_エルビテグラビルコビシスタットエムトリシタビンテホノビルジソプロキシルフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルピナン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルピナン() As String
            Get
                Return ResourceManager.GetString("_エルピナン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルプラット点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルプラット点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_エルプラット点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルメサット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルメサット() As String
            Get
                Return ResourceManager.GetString("_エルメサット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルモナーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルモナーゼ() As String
            Get
                Return ResourceManager.GetString("_エルモナーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルモラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルモラン() As String
            Get
                Return ResourceManager.GetString("_エルモラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルラナタマブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルラナタマブ三角() As String
            Get
                Return ResourceManager.GetString("_エルラナタマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルレフィオ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルレフィオ皮下注() As String
            Get
                Return ResourceManager.GetString("_エルレフィオ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルロチニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルロチニブ三角() As String
            Get
                Return ResourceManager.GetString("_エルロチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エルロチニブ塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エルロチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_エルロチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレクター点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレクター点鼻() As String
            Get
                Return ResourceManager.GetString("_エレクター点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレトリプタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレトリプタン() As String
            Get
                Return ResourceManager.GetString("_エレトリプタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレトリプタン臭化水素酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレトリプタン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_エレトリプタン臭化水素酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレナール() As String
            Get
                Return ResourceManager.GetString("_エレナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレナント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレナント() As String
            Get
                Return ResourceManager.GetString("_エレナント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレヌマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレヌマブ() As String
            Get
                Return ResourceManager.GetString("_エレヌマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレメンミック注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレメンミック注() As String
            Get
                Return ResourceManager.GetString("_エレメンミック注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレルサ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレルサ() As String
            Get
                Return ResourceManager.GetString("_エレルサ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エレンタール配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エレンタール配合() As String
            Get
                Return ResourceManager.GetString("_エレンタール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エロスルファーゼアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エロスルファーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_エロスルファーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エロツズマブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エロツズマブ三角() As String
            Get
                Return ResourceManager.GetString("_エロツズマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エロビキシバット水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エロビキシバット水和物() As String
            Get
                Return ResourceManager.GetString("_エロビキシバット水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンクラッセエリプタ吸入用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンクラッセエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("_エンクラッセエリプタ吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンゴサク延胡索 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンゴサク延胡索() As String
            Get
                Return ResourceManager.GetString("_エンゴサク延胡索", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンコラフェニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンコラフェニブ三角() As String
            Get
                Return ResourceManager.GetString("_エンコラフェニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンザルタミド三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンザルタミド三角() As String
            Get
                Return ResourceManager.GetString("_エンザルタミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンシェント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンシェント() As String
            Get
                Return ResourceManager.GetString("_エンシェント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンシトレルビルフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンシトレルビルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_エンシトレルビルフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンシュア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンシュア() As String
            Get
                Return ResourceManager.GetString("_エンシュア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンスプリング皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンスプリング皮下注() As String
            Get
                Return ResourceManager.GetString("_エンスプリング皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンセバック皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンセバック皮下注() As String
            Get
                Return ResourceManager.GetString("_エンセバック皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンセロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンセロン() As String
            Get
                Return ResourceManager.GetString("_エンセロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンタイビオ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンタイビオ注() As String
            Get
                Return ResourceManager.GetString("_エンタイビオ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンタカポン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンタカポン() As String
            Get
                Return ResourceManager.GetString("_エンタカポン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンチニン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンチニン() As String
            Get
                Return ResourceManager.GetString("_エンチニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンチフルゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンチフルゾン() As String
            Get
                Return ResourceManager.GetString("_エンチフルゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンテカビル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンテカビル() As String
            Get
                Return ResourceManager.GetString("_エンテカビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンテカビル水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンテカビル水和物() As String
            Get
                Return ResourceManager.GetString("_エンテカビル水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンテラーゼ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンテラーゼ配合() As String
            Get
                Return ResourceManager.GetString("_エンテラーゼ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンテロノンＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンテロノンＲ() As String
            Get
                Return ResourceManager.GetString("_エンテロノンＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンドキサン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンドキサン() As String
            Get
                Return ResourceManager.GetString("_エンドキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンドキサン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンドキサン三角() As String
            Get
                Return ResourceManager.GetString("_エンドキサン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エントモール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エントモール() As String
            Get
                Return ResourceManager.GetString("_エントモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンハーツ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンハーツ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_エンハーツ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンパグリフロジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンパグリフロジン() As String
            Get
                Return ResourceManager.GetString("_エンパグリフロジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンビオマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンビオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_エンビオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンピナースＰ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンピナースＰ() As String
            Get
                Return ResourceManager.GetString("_エンピナースＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンプラール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンプラール() As String
            Get
                Return ResourceManager.GetString("_エンプラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンブレル皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンブレル皮下注() As String
            Get
                Return ResourceManager.GetString("_エンブレル皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンプロスチル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンプロスチル() As String
            Get
                Return ResourceManager.GetString("_エンプロスチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンペシドクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンペシドクリーム() As String
            Get
                Return ResourceManager.GetString("_エンペシドクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンペシドトローチ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンペシドトローチ() As String
            Get
                Return ResourceManager.GetString("_エンペシドトローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンペシド外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンペシド外用液() As String
            Get
                Return ResourceManager.GetString("_エンペシド外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンペシド膣錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンペシド膣錠() As String
            Get
                Return ResourceManager.GetString("_エンペシド膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンペラシン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンペラシン配合() As String
            Get
                Return ResourceManager.GetString("_エンペラシン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンボイ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンボイ() As String
            Get
                Return ResourceManager.GetString("_エンボイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _エンホルツマブベドチン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エンホルツマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("_エンホルツマブベドチン三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
