Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース モジュールです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  _プリキシフィリンエフェドリン塩酸塩フェノバルビタール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリキシフィリンエフェドリン塩酸塩フェノバルビタール() As String
            Get
                Return ResourceManager.GetString("_プリキシフィリンエフェドリン塩酸塩フェノバルビタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリキシフィリン塩酸エフェドリンフェノバルビタール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリキシフィリン塩酸エフェドリンフェノバルビタール() As String
            Get
                Return ResourceManager.GetString("_プリキシフィリン塩酸エフェドリンフェノバルビタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリグチニブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリグチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ブリグチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリジスタ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリジスタ() As String
            Get
                Return ResourceManager.GetString("_プリジスタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリジノールメシル酸塩注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリジノールメシル酸塩注() As String
            Get
                Return ResourceManager.GetString("_プリジノールメシル酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリズバインド静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリズバインド静注() As String
            Get
                Return ResourceManager.GetString("_プリズバインド静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリディオン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリディオン静注() As String
            Get
                Return ResourceManager.GetString("_ブリディオン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリナツモマブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリナツモマブ三角() As String
            Get
                Return ResourceManager.GetString("_ブリナツモマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリニューラ脳室内注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリニューラ脳室内注() As String
            Get
                Return ResourceManager.GetString("_ブリニューラ脳室内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フリバス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フリバス() As String
            Get
                Return ResourceManager.GetString("_フリバス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリビーシー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリビーシー() As String
            Get
                Return ResourceManager.GetString("_プリビーシー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリビナ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリビナ() As String
            Get
                Return ResourceManager.GetString("_プリビナ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリビナ点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリビナ点眼() As String
            Get
                Return ResourceManager.GetString("_プリビナ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリペリドール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリペリドール() As String
            Get
                Return ResourceManager.GetString("_プリペリドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリマーニ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリマーニ() As String
            Get
                Return ResourceManager.GetString("_ブリマーニ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリマキン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリマキン() As String
            Get
                Return ResourceManager.GetString("_プリマキン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリマキンリン酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリマキンリン酸塩() As String
            Get
                Return ResourceManager.GetString("_プリマキンリン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリミドン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリミドン() As String
            Get
                Return ResourceManager.GetString("_プリミドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリモール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリモール() As String
            Get
                Return ResourceManager.GetString("_プリモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリモジアンデポー筋注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリモジアンデポー筋注() As String
            Get
                Return ResourceManager.GetString("_プリモジアンデポー筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリモニジン酒石酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリモニジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_ブリモニジン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリモニジン酒石酸塩点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリモニジン酒石酸塩点眼() As String
            Get
                Return ResourceManager.GetString("_ブリモニジン酒石酸塩点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリモボラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリモボラン() As String
            Get
                Return ResourceManager.GetString("_プリモボラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリモルトＮ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリモルトＮ() As String
            Get
                Return ResourceManager.GetString("_プリモルトＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フリュザクラ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フリュザクラ三角() As String
            Get
                Return ResourceManager.GetString("_フリュザクラ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリリンタ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリリンタ() As String
            Get
                Return ResourceManager.GetString("_ブリリンタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリンゾラミド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリンゾラミド() As String
            Get
                Return ResourceManager.GetString("_ブリンゾラミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリンゾラミドチモロールマレイン酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリンゾラミドチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_ブリンゾラミドチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブリンゾラミド懸濁性点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブリンゾラミド懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("_ブリンゾラミド懸濁性点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリンドリル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリンドリル() As String
            Get
                Return ResourceManager.GetString("_プリンドリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリンパール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリンパール() As String
            Get
                Return ResourceManager.GetString("_プリンパール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリンペラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリンペラン() As String
            Get
                Return ResourceManager.GetString("_プリンペラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリンペラン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリンペラン注() As String
            Get
                Return ResourceManager.GetString("_プリンペラン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プリンメート に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プリンメート() As String
            Get
                Return ResourceManager.GetString("_プリンメート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルイトラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルイトラン() As String
            Get
                Return ResourceManager.GetString("_フルイトラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブルーバシリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブルーバシリン() As String
            Get
                Return ResourceManager.GetString("_ブルーバシリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フループテープ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フループテープ() As String
            Get
                Return ResourceManager.GetString("_フループテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオシノニド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオシノニド() As String
            Get
                Return ResourceManager.GetString("_フルオシノニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオシノニドクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオシノニドクリーム() As String
            Get
                Return ResourceManager.GetString("_フルオシノニドクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオシノニド軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオシノニド軟膏() As String
            Get
                Return ResourceManager.GetString("_フルオシノニド軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオシノロンアセトニド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオシノロンアセトニド() As String
            Get
                Return ResourceManager.GetString("_フルオシノロンアセトニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオシノロンアセトニドフラジオマイシン硫酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオシノロンアセトニドフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_フルオシノロンアセトニドフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオメソロン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオメソロン点眼() As String
            Get
                Return ResourceManager.GetString("_フルオメソロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオロウラシル注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオロウラシル注三角() As String
            Get
                Return ResourceManager.GetString("_フルオロウラシル注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオロメトロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオロメトロン() As String
            Get
                Return ResourceManager.GetString("_フルオロメトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルオロメトロン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルオロメトロン点眼() As String
            Get
                Return ResourceManager.GetString("_フルオロメトロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルカジール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルカジール() As String
            Get
                Return ResourceManager.GetString("_フルカジール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルカム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルカム() As String
            Get
                Return ResourceManager.GetString("_フルカム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルカリック輸液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルカリック輸液() As String
            Get
                Return ResourceManager.GetString("_フルカリック輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルキンチニブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルキンチニブ三角() As String
            Get
                Return ResourceManager.GetString("_フルキンチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルクトン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルクトン注() As String
            Get
                Return ResourceManager.GetString("_フルクトン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコートＦ軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコートＦ軟膏() As String
            Get
                Return ResourceManager.GetString("_フルコートＦ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコートクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコートクリーム() As String
            Get
                Return ResourceManager.GetString("_フルコートクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコートスプレー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコートスプレー() As String
            Get
                Return ResourceManager.GetString("_フルコートスプレー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコート外用液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコート外用液() As String
            Get
                Return ResourceManager.GetString("_フルコート外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコート軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコート軟膏() As String
            Get
                Return ResourceManager.GetString("_フルコート軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコナール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコナール() As String
            Get
                Return ResourceManager.GetString("_フルコナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコナゾール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコナゾール() As String
            Get
                Return ResourceManager.GetString("_フルコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコナゾール静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコナゾール静注() As String
            Get
                Return ResourceManager.GetString("_フルコナゾール静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコナゾン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコナゾン() As String
            Get
                Return ResourceManager.GetString("_フルコナゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルコナメルク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルコナメルク() As String
            Get
                Return ResourceManager.GetString("_フルコナメルク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルジアゼパム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルジアゼパム() As String
            Get
                Return ResourceManager.GetString("_フルジアゼパム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルシクロビン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルシクロビン() As String
            Get
                Return ResourceManager.GetString("_フルシクロビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルジサール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルジサール() As String
            Get
                Return ResourceManager.GetString("_フルジサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルシトシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルシトシン() As String
            Get
                Return ResourceManager.GetString("_フルシトシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルスタン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルスタン() As String
            Get
                Return ResourceManager.GetString("_フルスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルスマリンＡ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルスマリンＡ() As String
            Get
                Return ResourceManager.GetString("_プルスマリンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルスルチアミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルスルチアミン() As String
            Get
                Return ResourceManager.GetString("_フルスルチアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルスルチアミン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルスルチアミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フルスルチアミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルスルチアミン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルスルチアミン注() As String
            Get
                Return ResourceManager.GetString("_フルスルチアミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルゼニド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルゼニド() As String
            Get
                Return ResourceManager.GetString("_プルゼニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルタイドエアゾール吸入用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルタイドエアゾール吸入用() As String
            Get
                Return ResourceManager.GetString("_フルタイドエアゾール吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルタイドディスカス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルタイドディスカス() As String
            Get
                Return ResourceManager.GetString("_フルタイドディスカス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルタイドロタディスク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルタイドロタディスク() As String
            Get
                Return ResourceManager.GetString("_フルタイドロタディスク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルタゾラム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルタゾラム() As String
            Get
                Return ResourceManager.GetString("_フルタゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルタミド三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルタミド三角() As String
            Get
                Return ResourceManager.GetString("_フルタミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルタメルク三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルタメルク三角() As String
            Get
                Return ResourceManager.GetString("_フルタメルク三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルダラビンリン酸エステル三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルダラビンリン酸エステル三角() As String
            Get
                Return ResourceManager.GetString("_フルダラビンリン酸エステル三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルダラ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルダラ三角() As String
            Get
                Return ResourceManager.GetString("_フルダラ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルダラ静注用三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルダラ静注用三角() As String
            Get
                Return ResourceManager.GetString("_フルダラ静注用三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカゾンフランカルボン酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("_フルチカゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカゾンフランカルボン酸エステルウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカゾンフランカルボン酸エステルウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩() As String
            Get
                Return ResourceManager.GetString("_フルチカゾンフランカルボン酸エステルウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカゾンプロピオン酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_フルチカゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカゾンプロピオン酸エステルホルモテロールフマル酸塩水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカゾンプロピオン酸エステルホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_フルチカゾンプロピオン酸エステルホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカゾンプロピオン酸エステル点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカゾンプロピオン酸エステル点鼻() As String
            Get
                Return ResourceManager.GetString("_フルチカゾンプロピオン酸エステル点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカゾン点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカゾン点鼻() As String
            Get
                Return ResourceManager.GetString("_フルチカゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルチカノーズ点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルチカノーズ点鼻() As String
            Get
                Return ResourceManager.GetString("_フルチカノーズ点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルツロン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルツロン三角() As String
            Get
                Return ResourceManager.GetString("_フルツロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルティフォームエアゾール吸入用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルティフォームエアゾール吸入用() As String
            Get
                Return ResourceManager.GetString("_フルティフォームエアゾール吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルデカシン筋注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルデカシン筋注() As String
            Get
                Return ResourceManager.GetString("_フルデカシン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルテメタモル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルテメタモル() As String
            Get
                Return ResourceManager.GetString("_フルテメタモル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルトプラゼパム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルトプラゼパム() As String
            Get
                Return ResourceManager.GetString("_フルトプラゼパム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルトラース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルトラース() As String
            Get
                Return ResourceManager.GetString("_フルトラース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルトリア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルトリア() As String
            Get
                Return ResourceManager.GetString("_フルトリア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルドロキシコルチド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルドロキシコルチド() As String
            Get
                Return ResourceManager.GetString("_フルドロキシコルチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルドロコルチゾン酢酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルドロコルチゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_フルドロコルチゾン酢酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルナーゼ点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルナーゼ点鼻() As String
            Get
                Return ResourceManager.GetString("_フルナーゼ点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルナート に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルナート() As String
            Get
                Return ResourceManager.GetString("_フルナート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルナクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルナクリーム() As String
            Get
                Return ResourceManager.GetString("_プルナクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルナローション に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルナローション() As String
            Get
                Return ResourceManager.GetString("_プルナローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルニトラゼパム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルニトラゼパム() As String
            Get
                Return ResourceManager.GetString("_フルニトラゼパム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルノサイド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルノサイド() As String
            Get
                Return ResourceManager.GetString("_プルノサイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルバスタチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルバスタチン() As String
            Get
                Return ResourceManager.GetString("_フルバスタチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルバスタチンナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルバスタチンナトリウム() As String
            Get
                Return ResourceManager.GetString("_フルバスタチンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルフェナジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルフェナジン() As String
            Get
                Return ResourceManager.GetString("_フルフェナジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルフェナジンマレイン酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルフェナジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_フルフェナジンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルフェナム酸アルミニウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルフェナム酸アルミニウム() As String
            Get
                Return ResourceManager.GetString("_フルフェナム酸アルミニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブルフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブルフェン() As String
            Get
                Return ResourceManager.GetString("_ブルフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルベアンコーワ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルベアンコーワ() As String
            Get
                Return ResourceManager.GetString("_フルベアンコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルベストラント三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルベストラント三角() As String
            Get
                Return ResourceManager.GetString("_フルベストラント三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルペン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルペン() As String
            Get
                Return ResourceManager.GetString("_フルペン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルボキサミンマレイン酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルボキサミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_フルボキサミンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルポロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルポロン() As String
            Get
                Return ResourceManager.GetString("_フルポロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルマゼニル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルマゼニル() As String
            Get
                Return ResourceManager.GetString("_フルマゼニル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルマリン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルマリン静注() As String
            Get
                Return ResourceManager.GetString("_フルマリン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルミスト点鼻液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルミスト点鼻液() As String
            Get
                Return ResourceManager.GetString("_フルミスト点鼻液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルミノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルミノール() As String
            Get
                Return ResourceManager.GetString("_フルミノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルメジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルメジン() As String
            Get
                Return ResourceManager.GetString("_フルメジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルメジン糖衣 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルメジン糖衣() As String
            Get
                Return ResourceManager.GetString("_フルメジン糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルメタ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルメタ() As String
            Get
                Return ResourceManager.GetString("_フルメタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルメトロン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルメトロン点眼() As String
            Get
                Return ResourceManager.GetString("_フルメトロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルモザイル吸入 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルモザイル吸入() As String
            Get
                Return ResourceManager.GetString("_プルモザイル吸入", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルラゼパム塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルラゼパム塩酸塩() As String
            Get
                Return ResourceManager.GetString("_フルラゼパム塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プルリフロキサシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プルリフロキサシン() As String
            Get
                Return ResourceManager.GetString("_プルリフロキサシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルルバンパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルルバンパップ() As String
            Get
                Return ResourceManager.GetString("_フルルバンパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルルビプロフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルルビプロフェン() As String
            Get
                Return ResourceManager.GetString("_フルルビプロフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルルビプロフェンアキセチル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルルビプロフェンアキセチル() As String
            Get
                Return ResourceManager.GetString("_フルルビプロフェンアキセチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルルビプロフェンテープ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルルビプロフェンテープ() As String
            Get
                Return ResourceManager.GetString("_フルルビプロフェンテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルルミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルルミン() As String
            Get
                Return ResourceManager.GetString("_フルルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フルレール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フルレール() As String
            Get
                Return ResourceManager.GetString("_フルレール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレアミンP注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレアミンP注() As String
            Get
                Return ResourceManager.GetString("_プレアミンP注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレアリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレアリン() As String
            Get
                Return ResourceManager.GetString("_ブレアリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレアルピン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレアルピン() As String
            Get
                Return ResourceManager.GetString("_プレアルピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレーザベス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレーザベス() As String
            Get
                Return ResourceManager.GetString("_ブレーザベス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレオＳ軟膏三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレオＳ軟膏三角() As String
            Get
                Return ResourceManager.GetString("_ブレオＳ軟膏三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレオマイシン硫酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレオマイシン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ブレオマイシン硫酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレオ注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレオ注三角() As String
            Get
                Return ResourceManager.GetString("_ブレオ注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレカイニド酢酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレカイニド酢酸塩() As String
            Get
                Return ResourceManager.GetString("_フレカイニド酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレガバリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレガバリン() As String
            Get
                Return ResourceManager.GetString("_プレガバリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレクスピプラゾール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレクスピプラゾール() As String
            Get
                Return ResourceManager.GetString("_ブレクスピプラゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレグナンジオール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレグナンジオール() As String
            Get
                Return ResourceManager.GetString("_プレグナンジオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレグランディン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレグランディン() As String
            Get
                Return ResourceManager.GetString("_プレグランディン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレクルス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレクルス() As String
            Get
                Return ResourceManager.GetString("_ブレクルス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレコート に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレコート() As String
            Get
                Return ResourceManager.GetString("_プレコート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレザニール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレザニール() As String
            Get
                Return ResourceManager.GetString("_フレザニール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレジコビックス配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレジコビックス配合() As String
            Get
                Return ResourceManager.GetString("_プレジコビックス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレシン() As String
            Get
                Return ResourceManager.GetString("_ブレシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレスタゾール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレスタゾール() As String
            Get
                Return ResourceManager.GetString("_プレスタゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレストル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレストル() As String
            Get
                Return ResourceManager.GetString("_フレストル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレストロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレストロン() As String
            Get
                Return ResourceManager.GetString("_プレストロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレストロン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレストロン三角() As String
            Get
                Return ResourceManager.GetString("_プレストロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレスフォール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレスフォール() As String
            Get
                Return ResourceManager.GetString("_プレスフォール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレスミンS注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレスミンS注() As String
            Get
                Return ResourceManager.GetString("_フレスミンS注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレセデックス静注液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレセデックス静注液() As String
            Get
                Return ResourceManager.GetString("_プレセデックス静注液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレタール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレタール() As String
            Get
                Return ResourceManager.GetString("_プレタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレタスミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレタスミン() As String
            Get
                Return ResourceManager.GetString("_プレタスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレックス() As String
            Get
                Return ResourceManager.GetString("_フレックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレディニン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレディニン() As String
            Get
                Return ResourceManager.GetString("_ブレディニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロンクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロンクリーム() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロンコハク酸エステルナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロンコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロンコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロンファルネシル酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロンファルネシル酸エステル() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロンファルネシル酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロンリン酸エステルナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロン吉草酸エステル酢酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロン吉草酸エステル酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロン吉草酸エステル酢酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロン吉草酸エステル酢酸エステル軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロン吉草酸エステル酢酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロン吉草酸エステル酢酸エステル軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロン軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロン軟膏() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロン酢酸エステル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロン酢酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニゾロン酢酸エステル眼軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニゾロン酢酸エステル眼軟膏() As String
            Get
                Return ResourceManager.GetString("_プレドニゾロン酢酸エステル眼軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニン() As String
            Get
                Return ResourceManager.GetString("_プレドニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニン眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニン眼() As String
            Get
                Return ResourceManager.GetString("_プレドニン眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドニン眼軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドニン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_プレドニン眼軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドネマ注腸 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドネマ注腸() As String
            Get
                Return ResourceManager.GetString("_プレドネマ注腸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドハン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドハン() As String
            Get
                Return ResourceManager.GetString("_プレドハン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレトモール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレトモール() As String
            Get
                Return ResourceManager.GetString("_プレトモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレドリック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレドリック() As String
            Get
                Return ResourceManager.GetString("_プレドリック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレニード に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレニード() As String
            Get
                Return ResourceManager.GetString("_フレニード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレバイミス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレバイミス() As String
            Get
                Return ResourceManager.GetString("_プレバイミス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレバイミス点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレバイミス点滴静注() As String
            Get
                Return ResourceManager.GetString("_プレバイミス点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレビタS注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレビタS注() As String
            Get
                Return ResourceManager.GetString("_プレビタS注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレビブロック注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレビブロック注() As String
            Get
                Return ResourceManager.GetString("_ブレビブロック注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレベナー13水性懸濁注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレベナー13水性懸濁注() As String
            Get
                Return ResourceManager.GetString("_プレベナー13水性懸濁注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレベナー20水性懸濁注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレベナー20水性懸濁注() As String
            Get
                Return ResourceManager.GetString("_プレベナー20水性懸濁注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレポダイン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレポダイン() As String
            Get
                Return ResourceManager.GetString("_プレポダイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレマネズマブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレマネズマブ() As String
            Get
                Return ResourceManager.GetString("_フレマネズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレマラート に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレマラート() As String
            Get
                Return ResourceManager.GetString("_ブレマラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレマリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレマリン() As String
            Get
                Return ResourceManager.GetString("_プレマリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレミネント配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレミネント配合() As String
            Get
                Return ResourceManager.GetString("_プレミネント配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フレムフィリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フレムフィリン() As String
            Get
                Return ResourceManager.GetString("_フレムフィリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレラジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレラジン() As String
            Get
                Return ResourceManager.GetString("_プレラジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレラン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレラン() As String
            Get
                Return ResourceManager.GetString("_プレラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレリキサホル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレリキサホル() As String
            Get
                Return ResourceManager.GetString("_プレリキサホル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレロン() As String
            Get
                Return ResourceManager.GetString("_プレロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブレンツキシマブベドチン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブレンツキシマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("_ブレンツキシマブベドチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プレント に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プレント() As String
            Get
                Return ResourceManager.GetString("_プレント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロアリシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロアリシン() As String
            Get
                Return ResourceManager.GetString("_プロアリシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロイメンド点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロイメンド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_プロイメンド点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロウペス膣用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロウペス膣用() As String
            Get
                Return ResourceManager.GetString("_プロウペス膣用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロエスタ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロエスタ三角() As String
            Get
                Return ResourceManager.GetString("_プロエスタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブローミィ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブローミィ() As String
            Get
                Return ResourceManager.GetString("_ブローミィ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカインアミド塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカインアミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロカインアミド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカイン塩酸塩注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_プロカイン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカテロール塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカテロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_プロカテロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカテロール塩酸塩水和物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカテロール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_プロカテロール塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカニン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカニン注() As String
            Get
                Return ResourceManager.GetString("_プロカニン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカプチン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカプチン() As String
            Get
                Return ResourceManager.GetString("_プロカプチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロカルバジン塩酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロカルバジン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_プロカルバジン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フロキシール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロキシール() As String
            Get
                Return ResourceManager.GetString("_フロキシール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロキシフィリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロキシフィリン() As String
            Get
                Return ResourceManager.GetString("_プロキシフィリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロギノンデポー筋注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロギノンデポー筋注() As String
            Get
                Return ResourceManager.GetString("_プロギノンデポー筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブロキレート点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロキレート点眼() As String
            Get
                Return ResourceManager.GetString("_ブロキレート点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _フロキン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _フロキン() As String
            Get
                Return ResourceManager.GetString("_フロキン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プログット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プログット() As String
            Get
                Return ResourceManager.GetString("_プログット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロクトセディル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロクトセディル() As String
            Get
                Return ResourceManager.GetString("_プロクトセディル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロクトセディル坐薬 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロクトセディル坐薬() As String
            Get
                Return ResourceManager.GetString("_プロクトセディル坐薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プロクトセディル軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プロクトセディル軟膏() As String
            Get
                Return ResourceManager.GetString("_プロクトセディル軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プログラフ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プログラフ() As String
            Get
                Return ResourceManager.GetString("_プログラフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ブロクリンＬ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ブロクリンＬ() As String
            Get
                Return ResourceManager.GetString("_ブロクリンＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _プログルミド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _プログルミド() As String
            Get
                Return ResourceManager.GetString("_プログルミド", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
