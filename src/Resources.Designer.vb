Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("お薬事典2022.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property __ジャカビ() As String
            Get
                Return ResourceManager.GetString("__ジャカビ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _３Ａマグネシア() As String
            Get
                Return ResourceManager.GetString("_３Ａマグネシア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _3ヨードベンジルグアニジン三角() As String
            Get
                Return ResourceManager.GetString("_3ヨードベンジルグアニジン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _４価髄膜炎菌ワクチン() As String
            Get
                Return ResourceManager.GetString("_４価髄膜炎菌ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _５ＦＵ注三角() As String
            Get
                Return ResourceManager.GetString("_５ＦＵ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _５ＦＵ軟膏三角() As String
            Get
                Return ResourceManager.GetString("_５ＦＵ軟膏三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＡＢＣ() As String
            Get
                Return ResourceManager.GetString("_ＡＢＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _AKソリタ透析剤() As String
            Get
                Return ResourceManager.GetString("_AKソリタ透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＡＴＰ() As String
            Get
                Return ResourceManager.GetString("_ＡＴＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＡＴＰ注() As String
            Get
                Return ResourceManager.GetString("_ＡＴＰ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＡＺ含嗽用配合() As String
            Get
                Return ResourceManager.GetString("_ＡＺ含嗽用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＡＺ点眼() As String
            Get
                Return ResourceManager.GetString("_ＡＺ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _A型ボツリヌス毒素() As String
            Get
                Return ResourceManager.GetString("_A型ボツリヌス毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _A型肝炎ワクチン() As String
            Get
                Return ResourceManager.GetString("_A型肝炎ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _BCGワクチン() As String
            Get
                Return ResourceManager.GetString("_BCGワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _B型ボツリヌス毒素() As String
            Get
                Return ResourceManager.GetString("_B型ボツリヌス毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _B型肝炎ワクチン() As String
            Get
                Return ResourceManager.GetString("_B型肝炎ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＣＢスコポラ() As String
            Get
                Return ResourceManager.GetString("_ＣＢスコポラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＣＭＣ() As String
            Get
                Return ResourceManager.GetString("_ＣＭＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｃチステン() As String
            Get
                Return ResourceManager.GetString("_Ｃチステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＤＥＸ点眼Ｔ() As String
            Get
                Return ResourceManager.GetString("_ＤＥＸ点眼Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＤＥＸ眼軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("_ＤＥＸ眼軟膏Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄｌイソプレナリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ｄｌイソプレナリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄｌメチルエフェドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ｄｌメチルエフェドリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄｌメチルエフェドリン塩酸塩ジプロフィリン() As String
            Get
                Return ResourceManager.GetString("_ｄｌメチルエフェドリン塩酸塩ジプロフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄｌ塩酸イソプレナリン() As String
            Get
                Return ResourceManager.GetString("_ｄｌ塩酸イソプレナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄｌ塩酸メチルエフェドリン() As String
            Get
                Return ResourceManager.GetString("_ｄｌ塩酸メチルエフェドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄｌ塩酸メチルエフェドリンジプロフィリン() As String
            Get
                Return ResourceManager.GetString("_ｄｌ塩酸メチルエフェドリンジプロフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＤＭゾロン点眼() As String
            Get
                Return ResourceManager.GetString("_ＤＭゾロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _DTビック() As String
            Get
                Return ResourceManager.GetString("_DTビック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄクロルフェニラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_ｄクロルフェニラミンマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Dソルビトール() As String
            Get
                Return ResourceManager.GetString("_Dソルビトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Dドライ透析剤() As String
            Get
                Return ResourceManager.GetString("_Dドライ透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ｄマレイン酸クロルフェニラミン() As String
            Get
                Return ResourceManager.GetString("_ｄマレイン酸クロルフェニラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Dマンニトール() As String
            Get
                Return ResourceManager.GetString("_Dマンニトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＥＥエスワン配合三角() As String
            Get
                Return ResourceManager.GetString("_ＥＥエスワン配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＥＰＬ() As String
            Get
                Return ResourceManager.GetString("_ＥＰＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＥＳポリタミン配合() As String
            Get
                Return ResourceManager.GetString("_ＥＳポリタミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｅチステン() As String
            Get
                Return ResourceManager.GetString("_Ｅチステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＦＡＤ() As String
            Get
                Return ResourceManager.GetString("_ＦＡＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＦＡＤ点眼() As String
            Get
                Return ResourceManager.GetString("_ＦＡＤ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＦＫ配合散() As String
            Get
                Return ResourceManager.GetString("_ＦＫ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＧＳプラスター() As String
            Get
                Return ResourceManager.GetString("_ＧＳプラスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _HCG筋注() As String
            Get
                Return ResourceManager.GetString("_HCG筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＨＣゾロン点眼() As String
            Get
                Return ResourceManager.GetString("_ＨＣゾロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＨＭＧ() As String
            Get
                Return ResourceManager.GetString("_ＨＭＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＨＭＧＦ() As String
            Get
                Return ResourceManager.GetString("_ＨＭＧＦ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＨＭ散() As String
            Get
                Return ResourceManager.GetString("_ＨＭ散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _KCL注() As String
            Get
                Return ResourceManager.GetString("_KCL注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＫＭ散() As String
            Get
                Return ResourceManager.GetString("_ＫＭ散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _LHRH注() As String
            Get
                Return ResourceManager.GetString("_LHRH注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＬＬ配合() As String
            Get
                Return ResourceManager.GetString("_ＬＬ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Lアスパラギナーゼ三角() As String
            Get
                Return ResourceManager.GetString("_Lアスパラギナーゼ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアスパラギン酸Ｃａ() As String
            Get
                Return ResourceManager.GetString("_Ｌアスパラギン酸Ｃａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアスパラギン酸カリウム() As String
            Get
                Return ResourceManager.GetString("_Ｌアスパラギン酸カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアスパラギン酸カリウムマグネシウム() As String
            Get
                Return ResourceManager.GetString("_Ｌアスパラギン酸カリウムマグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアスパラギン酸カリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("_Ｌアスパラギン酸カリウム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアスパラギン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_Ｌアスパラギン酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアルギニン塩酸塩Ｌアルギニン() As String
            Get
                Return ResourceManager.GetString("_Ｌアルギニン塩酸塩Ｌアルギニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌアルギニン塩酸塩Ｌグルタミン酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_Ｌアルギニン塩酸塩Ｌグルタミン酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌエチルシステイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_Ｌエチルシステイン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌオーネスゲン() As String
            Get
                Return ResourceManager.GetString("_Ｌオーネスゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌカルボシステイン() As String
            Get
                Return ResourceManager.GetString("_Ｌカルボシステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌキサール() As String
            Get
                Return ResourceManager.GetString("_Ｌキサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌグルタミン() As String
            Get
                Return ResourceManager.GetString("_Ｌグルタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌケフラール() As String
            Get
                Return ResourceManager.GetString("_Ｌケフラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌケフレックス() As String
            Get
                Return ResourceManager.GetString("_Ｌケフレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌシーシーエル() As String
            Get
                Return ResourceManager.GetString("_Ｌシーシーエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌシステイン() As String
            Get
                Return ResourceManager.GetString("_Ｌシステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌパシビドール() As String
            Get
                Return ResourceManager.GetString("_Ｌパシビドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌメチルシステイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_Ｌメチルシステイン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _lメントール() As String
            Get
                Return ResourceManager.GetString("_lメントール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌラスポリジン() As String
            Get
                Return ResourceManager.GetString("_Ｌラスポリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Lリシン塩酸塩Lアルギニン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_Lリシン塩酸塩Lアルギニン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｌ塩酸メチルシステイン() As String
            Get
                Return ResourceManager.GetString("_Ｌ塩酸メチルシステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＤＳコーワ() As String
            Get
                Return ResourceManager.GetString("_ＭＤＳコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＭＤ配合散() As String
            Get
                Return ResourceManager.GetString("_ＭＭＤ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＭ配合散() As String
            Get
                Return ResourceManager.GetString("_ＭＭ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＰ() As String
            Get
                Return ResourceManager.GetString("_ＭＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＳコンチン三角() As String
            Get
                Return ResourceManager.GetString("_ＭＳコンチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＳツワイスロン三角() As String
            Get
                Return ResourceManager.GetString("_ＭＳツワイスロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＳ冷シップ() As String
            Get
                Return ResourceManager.GetString("_ＭＳ冷シップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＭＳ温シップ() As String
            Get
                Return ResourceManager.GetString("_ＭＳ温シップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｍチステン() As String
            Get
                Return ResourceManager.GetString("_Ｍチステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＮＥコタニ() As String
            Get
                Return ResourceManager.GetString("_ＮＥコタニ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＮＥソフト() As String
            Get
                Return ResourceManager.GetString("_ＮＥソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＮＩＭ配合散() As String
            Get
                Return ResourceManager.GetString("_ＮＩＭ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｎメチルスコポラミンメチル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_Ｎメチルスコポラミンメチル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＯＭ２号() As String
            Get
                Return ResourceManager.GetString("_ＯＭ２号", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＯＭ配合() As String
            Get
                Return ResourceManager.GetString("_ＯＭ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＰＡヨード点眼洗眼() As String
            Get
                Return ResourceManager.GetString("_ＰＡヨード点眼洗眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＰＬ配合顆粒() As String
            Get
                Return ResourceManager.GetString("_ＰＬ配合顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _PPSBHT静注() As String
            Get
                Return ResourceManager.GetString("_PPSBHT静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＰＳゾロン点眼() As String
            Get
                Return ResourceManager.GetString("_ＰＳゾロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _RSV融合前タンパク質() As String
            Get
                Return ResourceManager.GetString("_RSV融合前タンパク質", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _RSウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("_RSウイルスワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＳＧ配合() As String
            Get
                Return ResourceManager.GetString("_ＳＧ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＳＭ配合散() As String
            Get
                Return ResourceManager.GetString("_ＳＭ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＳＰトローチ() As String
            Get
                Return ResourceManager.GetString("_ＳＰトローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｓアドカル() As String
            Get
                Return ResourceManager.GetString("_Ｓアドカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｓアドクノン() As String
            Get
                Return ResourceManager.GetString("_Ｓアドクノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _Ｓカルジー() As String
            Get
                Return ResourceManager.GetString("_Ｓカルジー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＴＭ配合散() As String
            Get
                Return ResourceManager.GetString("_ＴＭ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _TRH注() As String
            Get
                Return ResourceManager.GetString("_TRH注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _uFSH注() As String
            Get
                Return ResourceManager.GetString("_uFSH注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＶＥニコチネート() As String
            Get
                Return ResourceManager.GetString("_ＶＥニコチネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＹＤ胃散() As String
            Get
                Return ResourceManager.GetString("_ＹＤ胃散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ＹＭ() As String
            Get
                Return ResourceManager.GetString("_ＹＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _βガラクトシダーゼ() As String
            Get
                Return ResourceManager.GetString("_βガラクトシダーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _γパルトックスン() As String
            Get
                Return ResourceManager.GetString("_γパルトックスン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーウィナーゼ筋注三角() As String
            Get
                Return ResourceManager.GetString("_アーウィナーゼ筋注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーガメイト() As String
            Get
                Return ResourceManager.GetString("_アーガメイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アースレナン坐剤() As String
            Get
                Return ResourceManager.GetString("_アースレナン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーチスト() As String
            Get
                Return ResourceManager.GetString("_アーチスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーチメント() As String
            Get
                Return ResourceManager.GetString("_アーチメント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーチワン() As String
            Get
                Return ResourceManager.GetString("_アーチワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーツェー() As String
            Get
                Return ResourceManager.GetString("_アーツェー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーデフィリン() As String
            Get
                Return ResourceManager.GetString("_アーデフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーテン() As String
            Get
                Return ResourceManager.GetString("_アーテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アービタックス注三角() As String
            Get
                Return ResourceManager.GetString("_アービタックス注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アーリーダ三角() As String
            Get
                Return ResourceManager.GetString("_アーリーダ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイオピジンUD点眼() As String
            Get
                Return ResourceManager.GetString("_アイオピジンUD点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイクルシグ三角() As String
            Get
                Return ResourceManager.GetString("_アイクルシグ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイケア点眼() As String
            Get
                Return ResourceManager.GetString("_アイケア点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイコザール() As String
            Get
                Return ResourceManager.GetString("_アイコザール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイスフラット懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_アイスフラット懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイセントレス() As String
            Get
                Return ResourceManager.GetString("_アイセントレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイソボリン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_アイソボリン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイタント() As String
            Get
                Return ResourceManager.GetString("_アイタント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイデイト() As String
            Get
                Return ResourceManager.GetString("_アイデイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイデイトロール() As String
            Get
                Return ResourceManager.GetString("_アイデイトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイドロイチン点眼() As String
            Get
                Return ResourceManager.GetString("_アイドロイチン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイトロール() As String
            Get
                Return ResourceManager.GetString("_アイトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイノフロー吸入用() As String
            Get
                Return ResourceManager.GetString("_アイノフロー吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイピーディ() As String
            Get
                Return ResourceManager.GetString("_アイピーディ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイビナール点眼() As String
            Get
                Return ResourceManager.GetString("_アイビナール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイファガン点眼() As String
            Get
                Return ResourceManager.GetString("_アイファガン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイベータ配合点眼() As String
            Get
                Return ResourceManager.GetString("_アイベータ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイミクス配合() As String
            Get
                Return ResourceManager.GetString("_アイミクス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイモビーグ皮下注() As String
            Get
                Return ResourceManager.GetString("_アイモビーグ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイラックス() As String
            Get
                Return ResourceManager.GetString("_アイラックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイラミド配合懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("_アイラミド配合懸濁性点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイリーア硝子体内注() As String
            Get
                Return ResourceManager.GetString("_アイリーア硝子体内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイロクール() As String
            Get
                Return ResourceManager.GetString("_アイロクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイロミール() As String
            Get
                Return ResourceManager.GetString("_アイロミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アイロメート() As String
            Get
                Return ResourceManager.GetString("_アイロメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アインテール() As String
            Get
                Return ResourceManager.GetString("_アインテール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アウィクリ注() As String
            Get
                Return ResourceManager.GetString("_アウィクリ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アウドラザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("_アウドラザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アエレックス() As String
            Get
                Return ResourceManager.GetString("_アエレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アエントリペンタート静注() As String
            Get
                Return ResourceManager.GetString("_アエントリペンタート静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アカメガシワ() As String
            Get
                Return ResourceManager.GetString("_アカメガシワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アカメガシワエキス() As String
            Get
                Return ResourceManager.GetString("_アカメガシワエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アカラブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("_アカラブルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アガルシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_アガルシダーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アガルシダーゼベータBS点滴静注() As String
            Get
                Return ResourceManager.GetString("_アガルシダーゼベータBS点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アカルディ() As String
            Get
                Return ResourceManager.GetString("_アカルディ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アカルボース() As String
            Get
                Return ResourceManager.GetString("_アカルボース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アカンプロサートカルシウム() As String
            Get
                Return ResourceManager.GetString("_アカンプロサートカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキシチニブ三角() As String
            Get
                Return ResourceManager.GetString("_アキシチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキトナール() As String
            Get
                Return ResourceManager.GetString("_アキトナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキネトン() As String
            Get
                Return ResourceManager.GetString("_アキネトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキネトン注射液() As String
            Get
                Return ResourceManager.GetString("_アキネトン注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキャルックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_アキャルックス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキュミン静注() As String
            Get
                Return ResourceManager.GetString("_アキュミン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキョウ阿膠() As String
            Get
                Return ResourceManager.GetString("_アキョウ阿膠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アキリデン() As String
            Get
                Return ResourceManager.GetString("_アキリデン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクアスチン配合内用() As String
            Get
                Return ResourceManager.GetString("_アクアスチン配合内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクアチムクリーム() As String
            Get
                Return ResourceManager.GetString("_アクアチムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクアチムローション() As String
            Get
                Return ResourceManager.GetString("_アクアチムローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクアチム軟膏() As String
            Get
                Return ResourceManager.GetString("_アクアチム軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクセノン末() As String
            Get
                Return ResourceManager.GetString("_アクセノン末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクタミン() As String
            Get
                Return ResourceManager.GetString("_アクタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクタリット() As String
            Get
                Return ResourceManager.GetString("_アクタリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクチオス() As String
            Get
                Return ResourceManager.GetString("_アクチオス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクチノマイシンD三角() As String
            Get
                Return ResourceManager.GetString("_アクチノマイシンD三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクチバシン注() As String
            Get
                Return ResourceManager.GetString("_アクチバシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクディーム() As String
            Get
                Return ResourceManager.GetString("_アクディーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクテムラ点滴静注() As String
            Get
                Return ResourceManager.GetString("_アクテムラ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクテムラ皮下注() As String
            Get
                Return ResourceManager.GetString("_アクテムラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクテムラ皮下注オートインジェクター() As String
            Get
                Return ResourceManager.GetString("_アクテムラ皮下注オートインジェクター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクトシン注() As String
            Get
                Return ResourceManager.GetString("_アクトシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクトシン軟膏() As String
            Get
                Return ResourceManager.GetString("_アクトシン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクトス() As String
            Get
                Return ResourceManager.GetString("_アクトス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクトネル() As String
            Get
                Return ResourceManager.GetString("_アクトネル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクトヒブ() As String
            Get
                Return ResourceManager.GetString("_アクトヒブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクプラ静注三角() As String
            Get
                Return ResourceManager.GetString("_アクプラ静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクラシノン注三角() As String
            Get
                Return ResourceManager.GetString("_アクラシノン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクラトニウムナパジシル酸塩() As String
            Get
                Return ResourceManager.GetString("_アクラトニウムナパジシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクラルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アクラルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクリジニウム臭化物() As String
            Get
                Return ResourceManager.GetString("_アクリジニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アグリリン三角() As String
            Get
                Return ResourceManager.GetString("_アグリリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクロクアロン() As String
            Get
                Return ResourceManager.GetString("_アクロクアロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクロマイシンＶ() As String
            Get
                Return ResourceManager.GetString("_アクロマイシンＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクロマイシントローチ() As String
            Get
                Return ResourceManager.GetString("_アクロマイシントローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクロマイシン末() As String
            Get
                Return ResourceManager.GetString("_アクロマイシン末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アクロマイシン軟膏() As String
            Get
                Return ResourceManager.GetString("_アクロマイシン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコアラン静注() As String
            Get
                Return ResourceManager.GetString("_アコアラン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコチアミド塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_アコチアミド塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコニックパップ() As String
            Get
                Return ResourceManager.GetString("_アコニックパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコニンサン() As String
            Get
                Return ResourceManager.GetString("_アコニンサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコファイド() As String
            Get
                Return ResourceManager.GetString("_アコファイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコミック() As String
            Get
                Return ResourceManager.GetString("_アコミック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アコレート() As String
            Get
                Return ResourceManager.GetString("_アコレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アザクタム注() As String
            Get
                Return ResourceManager.GetString("_アザクタム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アサコール() As String
            Get
                Return ResourceManager.GetString("_アサコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アサシオン() As String
            Get
                Return ResourceManager.GetString("_アサシオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アザシチジン注三角() As String
            Get
                Return ResourceManager.GetString("_アザシチジン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アザスルファン腸溶() As String
            Get
                Return ResourceManager.GetString("_アザスルファン腸溶", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
