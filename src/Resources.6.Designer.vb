Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  一意に識別する、ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  _ウェールナラ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウェールナラ配合() As String
            Get
                Return ResourceManager.GetString("_ウェールナラ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウエッシュクリーン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウエッシュクリーン() As String
            Get
                Return ResourceManager.GetString("_ウエッシュクリーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウエルパス手指消毒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウエルパス手指消毒() As String
            Get
                Return ResourceManager.GetString("_ウエルパス手指消毒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウェルビー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウェルビー() As String
            Get
                Return ResourceManager.GetString("_ウェルビー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ヴェロニカ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴェロニカ() As String
            Get
                Return ResourceManager.GetString("_ヴェロニカ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ヴェロニカ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴェロニカ三角() As String
            Get
                Return ResourceManager.GetString("_ヴェロニカ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ヴォトリエント三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴォトリエント三角() As String
            Get
                Return ResourceManager.GetString("_ヴォトリエント三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ヴォリブリス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヴォリブリス() As String
            Get
                Return ResourceManager.GetString("_ヴォリブリス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウガコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウガコール() As String
            Get
                Return ResourceManager.GetString("_ウガコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウゴービ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウゴービ皮下注() As String
            Get
                Return ResourceManager.GetString("_ウゴービ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウステキヌマブ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウステキヌマブ皮下注() As String
            Get
                Return ResourceManager.GetString("_ウステキヌマブ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウタゲン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウタゲン配合() As String
            Get
                Return ResourceManager.GetString("_ウタゲン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウテメック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウテメック() As String
            Get
                Return ResourceManager.GetString("_ウテメック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウテメナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウテメナール() As String
            Get
                Return ResourceManager.GetString("_ウテメナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウテメリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウテメリン() As String
            Get
                Return ResourceManager.GetString("_ウテメリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウテメリン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウテメリン注() As String
            Get
                Return ResourceManager.GetString("_ウテメリン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウテロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウテロン() As String
            Get
                Return ResourceManager.GetString("_ウテロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウトロゲスタン膣用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウトロゲスタン膣用() As String
            Get
                Return ResourceManager.GetString("_ウトロゲスタン膣用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウナスチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウナスチン() As String
            Get
                Return ResourceManager.GetString("_ウナスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウナセラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウナセラ() As String
            Get
                Return ResourceManager.GetString("_ウナセラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウナセルス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウナセルス() As String
            Get
                Return ResourceManager.GetString("_ウナセルス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウノルビシン塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウノルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ウノルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウパシカルセトナトリウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウパシカルセトナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ウパシカルセトナトリウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウパシタ静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウパシタ静注() As String
            Get
                Return ResourceManager.GetString("_ウパシタ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウパダシチニブ水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウパダシチニブ水和物() As String
            Get
                Return ResourceManager.GetString("_ウパダシチニブ水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウビロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウビロン() As String
            Get
                Return ResourceManager.GetString("_ウビロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウフェナマート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウフェナマート() As String
            Get
                Return ResourceManager.GetString("_ウフェナマート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウブテック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウブテック() As String
            Get
                Return ResourceManager.GetString("_ウブテック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウプトラビ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウプトラビ() As String
            Get
                Return ResourceManager.GetString("_ウプトラビ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウブレチド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウブレチド() As String
            Get
                Return ResourceManager.GetString("_ウブレチド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウブレチド点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウブレチド点眼() As String
            Get
                Return ResourceManager.GetString("_ウブレチド点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウベニメクス三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウベニメクス三角() As String
            Get
                Return ResourceManager.GetString("_ウベニメクス三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウメクリジニウム臭化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウメクリジニウム臭化物() As String
            Get
                Return ResourceManager.GetString("_ウメクリジニウム臭化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウラジロガシエキス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウラジロガシエキス() As String
            Get
                Return ResourceManager.GetString("_ウラジロガシエキス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウラピジル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウラピジル() As String
            Get
                Return ResourceManager.GetString("_ウラピジル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウラリット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウラリット配合() As String
            Get
                Return ResourceManager.GetString("_ウラリット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリアデック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリアデック() As String
            Get
                Return ResourceManager.GetString("_ウリアデック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリキュア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリキュア() As String
            Get
                Return ResourceManager.GetString("_ウリキュア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリトス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリトス() As String
            Get
                Return ResourceManager.GetString("_ウリトス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリナスタチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリナスタチン() As String
            Get
                Return ResourceManager.GetString("_ウリナスタチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリプロス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリプロス() As String
            Get
                Return ResourceManager.GetString("_ウリプロス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリモックスクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリモックスクリーム() As String
            Get
                Return ResourceManager.GetString("_ウリモックスクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリモックス軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリモックス軟膏() As String
            Get
                Return ResourceManager.GetString("_ウリモックス軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウリンメット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウリンメット配合() As String
            Get
                Return ResourceManager.GetString("_ウリンメット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルグート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルグート() As String
            Get
                Return ResourceManager.GetString("_ウルグート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルクゾール配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルクゾール配合() As String
            Get
                Return ResourceManager.GetString("_ウルクゾール配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルゲント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルゲント() As String
            Get
                Return ResourceManager.GetString("_ウルゲント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルサミック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルサミック() As String
            Get
                Return ResourceManager.GetString("_ウルサミック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルソ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルソ() As String
            Get
                Return ResourceManager.GetString("_ウルソ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルソデオキシコール酸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルソデオキシコール酸() As String
            Get
                Return ResourceManager.GetString("_ウルソデオキシコール酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルソトラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルソトラン() As String
            Get
                Return ResourceManager.GetString("_ウルソトラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルソニン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルソニン() As String
            Get
                Return ResourceManager.GetString("_ウルソニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルティブロ吸入用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルティブロ吸入用() As String
            Get
                Return ResourceManager.GetString("_ウルティブロ吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルデストン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルデストン() As String
            Get
                Return ResourceManager.GetString("_ウルデストン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルデナシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルデナシン() As String
            Get
                Return ResourceManager.GetString("_ウルデナシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウルペティック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウルペティック() As String
            Get
                Return ResourceManager.GetString("_ウルペティック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウレア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウレア() As String
            Get
                Return ResourceManager.GetString("_ウレア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウレパールクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウレパールクリーム() As String
            Get
                Return ResourceManager.GetString("_ウレパールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウレパールローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウレパールローション() As String
            Get
                Return ResourceManager.GetString("_ウレパールローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロアシス配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロアシス配合() As String
            Get
                Return ResourceManager.GetString("_ウロアシス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロカルン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロカルン() As String
            Get
                Return ResourceManager.GetString("_ウロカルン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロキナーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロキナーゼ() As String
            Get
                Return ResourceManager.GetString("_ウロキナーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロステート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロステート() As String
            Get
                Return ResourceManager.GetString("_ウロステート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロスロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロスロール() As String
            Get
                Return ResourceManager.GetString("_ウロスロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロナーゼ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロナーゼ注() As String
            Get
                Return ResourceManager.GetString("_ウロナーゼ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロナベリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロナベリン() As String
            Get
                Return ResourceManager.GetString("_ウロナベリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロミテキサン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロミテキサン注() As String
            Get
                Return ResourceManager.GetString("_ウロミテキサン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウロリープ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウロリープ() As String
            Get
                Return ResourceManager.GetString("_ウロリープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウンケイトウ温経湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウンケイトウ温経湯() As String
            Get
                Return ResourceManager.GetString("_ウンケイトウ温経湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _ウンセイイン温清飲 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ウンセイイン温清飲() As String
            Get
                Return ResourceManager.GetString("_ウンセイイン温清飲", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エアーサロンパス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エアーサロンパス() As String
            Get
                Return ResourceManager.GetString("_エアーサロンパス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エアーナース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エアーナース() As String
            Get
                Return ResourceManager.GetString("_エアーナース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エアゾリンＤ１ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エアゾリンＤ１() As String
            Get
                Return ResourceManager.GetString("_エアゾリンＤ１", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エアリート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エアリート() As String
            Get
                Return ResourceManager.GetString("_エアリート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エイゾプト懸濁性点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エイゾプト懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("_エイゾプト懸濁性点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エイフスチラ静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エイフスチラ静注() As String
            Get
                Return ResourceManager.GetString("_エイフスチラ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エイベリス点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エイベリス点眼() As String
            Get
                Return ResourceManager.GetString("_エイベリス点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エイムゲン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エイムゲン() As String
            Get
                Return ResourceManager.GetString("_エイムゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エヴキーザ点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エヴキーザ点滴静注() As String
            Get
                Return ResourceManager.GetString("_エヴキーザ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エーシーコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エーシーコール() As String
            Get
                Return ResourceManager.GetString("_エーシーコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エースコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エースコール() As String
            Get
                Return ResourceManager.GetString("_エースコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エースミン口腔用軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エースミン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_エースミン口腔用軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エカード配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エカード配合() As String
            Get
                Return ResourceManager.GetString("_エカード配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エカテリシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エカテリシン() As String
            Get
                Return ResourceManager.GetString("_エカテリシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エカベトＮａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エカベトＮａ() As String
            Get
                Return ResourceManager.GetString("_エカベトＮａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エカベトナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エカベトナトリウム() As String
            Get
                Return ResourceManager.GetString("_エカベトナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エキザルベ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エキザルベ() As String
            Get
                Return ResourceManager.GetString("_エキザルベ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エキセナチド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エキセナチド() As String
            Get
                Return ResourceManager.GetString("_エキセナチド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エキセメスタン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エキセメスタン三角() As String
            Get
                Return ResourceManager.GetString("_エキセメスタン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクア() As String
            Get
                Return ResourceManager.GetString("_エクア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エグアレンナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エグアレンナトリウム() As String
            Get
                Return ResourceManager.GetString("_エグアレンナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクザール注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクザール注三角() As String
            Get
                Return ResourceManager.GetString("_エクザール注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクサシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクサシン注() As String
            Get
                Return ResourceManager.GetString("_エクサシン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクジェイド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクジェイド() As String
            Get
                Return ResourceManager.GetString("_エクジェイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクストラニール腹膜透析液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクストラニール腹膜透析液() As String
            Get
                Return ResourceManager.GetString("_エクストラニール腹膜透析液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクスメート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクスメート() As String
            Get
                Return ResourceManager.GetString("_エクスメート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクセグラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクセグラン() As String
            Get
                Return ResourceManager.GetString("_エクセグラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクセミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクセミド() As String
            Get
                Return ResourceManager.GetString("_エクセミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクセラーゼ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクセラーゼ配合() As String
            Get
                Return ResourceManager.GetString("_エクセラーゼ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクセルダームクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクセルダームクリーム() As String
            Get
                Return ResourceManager.GetString("_エクセルダームクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクセルダーム外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクセルダーム外用液() As String
            Get
                Return ResourceManager.GetString("_エクセルダーム外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクバール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクバール() As String
            Get
                Return ResourceManager.GetString("_エクバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクフィナ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクフィナ() As String
            Get
                Return ResourceManager.GetString("_エクフィナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクメット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクメット配合() As String
            Get
                Return ResourceManager.GetString("_エクメット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクラークリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクラークリーム() As String
            Get
                Return ResourceManager.GetString("_エクラークリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクラープラスター に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクラープラスター() As String
            Get
                Return ResourceManager.GetString("_エクラープラスター", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクラーローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクラーローション() As String
            Get
                Return ResourceManager.GetString("_エクラーローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクラー軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクラー軟膏() As String
            Get
                Return ResourceManager.GetString("_エクラー軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクリズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクリズマブ() As String
            Get
                Return ResourceManager.GetString("_エクリズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクリラ_ジェヌエア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクリラ_ジェヌエア() As String
            Get
                Return ResourceManager.GetString("_エクリラ_ジェヌエア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エクロックゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エクロックゲル() As String
            Get
                Return ResourceManager.GetString("_エクロックゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エコナゾール硝酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("_エコナゾール硝酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エコラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エコラン() As String
            Get
                Return ResourceManager.GetString("_エコラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エコリシン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エコリシン点眼() As String
            Get
                Return ResourceManager.GetString("_エコリシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エコリシン眼軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エコリシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_エコリシン眼軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エサキセレノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エサキセレノン() As String
            Get
                Return ResourceManager.GetString("_エサキセレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エザルミア三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エザルミア三角() As String
            Get
                Return ResourceManager.GetString("_エザルミア三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エサンブトール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エサンブトール() As String
            Get
                Return ResourceManager.GetString("_エサンブトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エジェンヌ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エジェンヌ() As String
            Get
                Return ResourceManager.GetString("_エジェンヌ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エジャイモ点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エジャイモ点滴静注() As String
            Get
                Return ResourceManager.GetString("_エジャイモ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エジュラント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エジュラント() As String
            Get
                Return ResourceManager.GetString("_エジュラント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスエーワン配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスエーワン配合三角() As String
            Get
                Return ResourceManager.GetString("_エスエーワン配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスカゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスカゾール() As String
            Get
                Return ResourceManager.GetString("_エスカゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスカトニール筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスカトニール筋注() As String
            Get
                Return ResourceManager.GetString("_エスカトニール筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスカロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスカロン() As String
            Get
                Return ResourceManager.GetString("_エスカロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスクレ坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスクレ坐剤() As String
            Get
                Return ResourceManager.GetString("_エスクレ坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスシタロプラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスシタロプラム() As String
            Get
                Return ResourceManager.GetString("_エスシタロプラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスシタロプラムシュウ酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスシタロプラムシュウ酸塩() As String
            Get
                Return ResourceManager.GetString("_エスシタロプラムシュウ酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスゾピクロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスゾピクロン() As String
            Get
                Return ResourceManager.GetString("_エスゾピクロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスタゾラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスタゾラム() As String
            Get
                Return ResourceManager.GetString("_エスタゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エステトロール水和物ドロスピレノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エステトロール水和物ドロスピレノン() As String
            Get
                Return ResourceManager.GetString("_エステトロール水和物ドロスピレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスデラート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスデラート() As String
            Get
                Return ResourceManager.GetString("_エスデラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エステリノール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エステリノール() As String
            Get
                Return ResourceManager.GetString("_エステリノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エステルチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エステルチン() As String
            Get
                Return ResourceManager.GetString("_エステルチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラーナテープ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラーナテープ() As String
            Get
                Return ResourceManager.GetString("_エストラーナテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラサイト三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラサイト三角() As String
            Get
                Return ResourceManager.GetString("_エストラサイト三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラジオール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラジオール() As String
            Get
                Return ResourceManager.GetString("_エストラジオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラジオールレボノルゲストレル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラジオールレボノルゲストレル() As String
            Get
                Return ResourceManager.GetString("_エストラジオールレボノルゲストレル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラジオール吉草酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラジオール吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("_エストラジオール吉草酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラジオール酢酸ノルエチステロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラジオール酢酸ノルエチステロン() As String
            Get
                Return ResourceManager.GetString("_エストラジオール酢酸ノルエチステロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラムスチンリン酸エステルナトリウム三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラムスチンリン酸エステルナトリウム三角() As String
            Get
                Return ResourceManager.GetString("_エストラムスチンリン酸エステルナトリウム三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストラムスチンリン酸エステルナトリウム水和物三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストラムスチンリン酸エステルナトリウム水和物三角() As String
            Get
                Return ResourceManager.GetString("_エストラムスチンリン酸エステルナトリウム水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストリール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストリール() As String
            Get
                Return ResourceManager.GetString("_エストリール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストリール膣錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストリール膣錠() As String
            Get
                Return ResourceManager.GetString("_エストリール膣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストリオール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストリオール() As String
            Get
                Return ResourceManager.GetString("_エストリオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エストリオール膣錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エストリオール膣錠() As String
            Get
                Return ResourceManager.GetString("_エストリオール膣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスパレキサン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスパレキサン() As String
            Get
                Return ResourceManager.GetString("_エスパレキサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスフルルビプロフェン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスフルルビプロフェン() As String
            Get
                Return ResourceManager.GetString("_エスフルルビプロフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスペタット点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスペタット点鼻() As String
            Get
                Return ResourceManager.GetString("_エスペタット点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスペラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスペラン() As String
            Get
                Return ResourceManager.GetString("_エスペラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスベリベン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスベリベン() As String
            Get
                Return ResourceManager.GetString("_エスベリベン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスポー注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスポー注() As String
            Get
                Return ResourceManager.GetString("_エスポー注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスメラルダ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスメラルダ() As String
            Get
                Return ResourceManager.GetString("_エスメラルダ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスモロール塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスモロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エスモロール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスラックス静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスラックス静注() As String
            Get
                Return ResourceManager.GetString("_エスラックス静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスワンエヌピー配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスワンエヌピー配合三角() As String
            Get
                Return ResourceManager.GetString("_エスワンエヌピー配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスワンケーケー配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスワンケーケー配合三角() As String
            Get
                Return ResourceManager.GetString("_エスワンケーケー配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスワンタイホウ配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスワンタイホウ配合三角() As String
            Get
                Return ResourceManager.GetString("_エスワンタイホウ配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エスワンメイジ配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エスワンメイジ配合三角() As String
            Get
                Return ResourceManager.GetString("_エスワンメイジ配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エゼアト配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エゼアト配合() As String
            Get
                Return ResourceManager.GetString("_エゼアト配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エゼチミブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エゼチミブ() As String
            Get
                Return ResourceManager.GetString("_エゼチミブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エゼチミブアトルバスタチンカルシウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エゼチミブアトルバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("_エゼチミブアトルバスタチンカルシウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エゼチミブロスバスタチンカルシウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エゼチミブロスバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("_エゼチミブロスバスタチンカルシウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エセブロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エセブロン() As String
            Get
                Return ResourceManager.GetString("_エセブロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エソメプラゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エソメプラゾール() As String
            Get
                Return ResourceManager.GetString("_エソメプラゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エソメプラゾールマグネシウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エソメプラゾールマグネシウム水和物() As String
            Get
                Return ResourceManager.GetString("_エソメプラゾールマグネシウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エタクレート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エタクレート() As String
            Get
                Return ResourceManager.GetString("_エタクレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エタネルセプトBS皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エタネルセプトBS皮下注() As String
            Get
                Return ResourceManager.GetString("_エタネルセプトBS皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エダラボン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エダラボン() As String
            Get
                Return ResourceManager.GetString("_エダラボン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エダラボン点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エダラボン点滴静注() As String
            Get
                Return ResourceManager.GetString("_エダラボン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エタンブトール塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エタンブトール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エタンブトール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチオナミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチオナミド() As String
            Get
                Return ResourceManager.GetString("_エチオナミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチカーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチカーム() As String
            Get
                Return ResourceManager.GetString("_エチカーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチセダン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチセダン() As String
            Get
                Return ResourceManager.GetString("_エチセダン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチゾラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチゾラム() As String
            Get
                Return ResourceManager.GetString("_エチゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチゾラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチゾラン() As String
            Get
                Return ResourceManager.GetString("_エチゾラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチドロン酸二ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチドロン酸二ナトリウム() As String
            Get
                Return ResourceManager.GetString("_エチドロン酸二ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチニルエストラジオールデソゲストレル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチニルエストラジオールデソゲストレル() As String
            Get
                Return ResourceManager.GetString("_エチニルエストラジオールデソゲストレル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチニルエストラジオールドロスピレノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチニルエストラジオールドロスピレノン() As String
            Get
                Return ResourceManager.GetString("_エチニルエストラジオールドロスピレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチニルエストラジオールノルエチステロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチニルエストラジオールノルエチステロン() As String
            Get
                Return ResourceManager.GetString("_エチニルエストラジオールノルエチステロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチニルエストラジオールノルゲストレル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチニルエストラジオールノルゲストレル() As String
            Get
                Return ResourceManager.GetString("_エチニルエストラジオールノルゲストレル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチニルエストラジオールレボノルゲストレル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチニルエストラジオールレボノルゲストレル() As String
            Get
                Return ResourceManager.GetString("_エチニルエストラジオールレボノルゲストレル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチニルエストラジオール三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチニルエストラジオール三角() As String
            Get
                Return ResourceManager.GetString("_エチニルエストラジオール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチルコハク酸エリスロマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチルコハク酸エリスロマイシン() As String
            Get
                Return ResourceManager.GetString("_エチルコハク酸エリスロマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチルモルヒネ塩酸塩水和物三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチルモルヒネ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_エチルモルヒネ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エチレフリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エチレフリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エチレフリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エックスフォージ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エックスフォージ配合() As String
            Get
                Return ResourceManager.GetString("_エックスフォージ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エッピカジュツトウ越婢加朮湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エッピカジュツトウ越婢加朮湯() As String
            Get
                Return ResourceManager.GetString("_エッピカジュツトウ越婢加朮湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エディロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エディロール() As String
            Get
                Return ResourceManager.GetString("_エディロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エデト酸カルシウムナトリウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エデト酸カルシウムナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_エデト酸カルシウムナトリウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エテルカルセチド塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エテルカルセチド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_エテルカルセチド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エテンザミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エテンザミド() As String
            Get
                Return ResourceManager.GetString("_エテンザミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エドキサバントシル酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エドキサバントシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_エドキサバントシル酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトキシスクレロール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトキシスクレロール注() As String
            Get
                Return ResourceManager.GetString("_エトキシスクレロール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトスクシミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトスクシミド() As String
            Get
                Return ResourceManager.GetString("_エトスクシミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトトイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトトイン() As String
            Get
                Return ResourceManager.GetString("_エトトイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトドラク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトドラク() As String
            Get
                Return ResourceManager.GetString("_エトドラク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトナーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトナーゼ() As String
            Get
                Return ResourceManager.GetString("_エトナーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトポシド三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトポシド三角() As String
            Get
                Return ResourceManager.GetString("_エトポシド三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトポシド点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトポシド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_エトポシド点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトラビリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトラビリン() As String
            Get
                Return ResourceManager.GetString("_エトラビリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エドルミズ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エドルミズ三角() As String
            Get
                Return ResourceManager.GetString("_エドルミズ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エトレチナート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エトレチナート() As String
            Get
                Return ResourceManager.GetString("_エトレチナート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エドロホニウム塩化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エドロホニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_エドロホニウム塩化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナジア吸入用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナジア吸入用() As String
            Get
                Return ResourceManager.GetString("_エナジア吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナラート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナラート() As String
            Get
                Return ResourceManager.GetString("_エナラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナラプリル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナラプリル() As String
            Get
                Return ResourceManager.GetString("_エナラプリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナラプリルマレイン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナラプリルマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_エナラプリルマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナラメルク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナラメルク() As String
            Get
                Return ResourceManager.GetString("_エナラメルク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナリン() As String
            Get
                Return ResourceManager.GetString("_エナリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナルモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナルモン() As String
            Get
                Return ResourceManager.GetString("_エナルモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナルモンデポー筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナルモンデポー筋注() As String
            Get
                Return ResourceManager.GetString("_エナルモンデポー筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナルモン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナルモン三角() As String
            Get
                Return ResourceManager.GetString("_エナルモン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナロイ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナロイ() As String
            Get
                Return ResourceManager.GetString("_エナロイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エナロデュスタット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エナロデュスタット() As String
            Get
                Return ResourceManager.GetString("_エナロデュスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エヌエス配合散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エヌエス配合散() As String
            Get
                Return ResourceManager.GetString("_エヌエス配合散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エヌケーエスワン配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エヌケーエスワン配合三角() As String
            Get
                Return ResourceManager.GetString("_エヌケーエスワン配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エヌジェンラ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エヌジェンラ皮下注() As String
            Get
                Return ResourceManager.GetString("_エヌジェンラ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エヌトレクチニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エヌトレクチニブ三角() As String
            Get
                Return ResourceManager.GetString("_エヌトレクチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  _エネーボ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _エネーボ() As String
            Get
                Return ResourceManager.GetString("_エネーボ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
