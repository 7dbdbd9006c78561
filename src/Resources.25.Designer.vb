Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  _ピエテネール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピエテネール() As String
            Get
                Return ResourceManager.GetString("_ピエテネール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビエルゾンＳ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビエルゾンＳ() As String
            Get
                Return ResourceManager.GetString("_ビエルゾンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピオグリタゾン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピオグリタゾン() As String
            Get
                Return ResourceManager.GetString("_ピオグリタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピオグリタゾン塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピオグリタゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピオグリタゾン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピオグリタゾン塩酸塩グリメピリド という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピオグリタゾン塩酸塩グリメピリド() As String
            Get
                Return ResourceManager.GetString("_ピオグリタゾン塩酸塩グリメピリド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピオグリタゾン塩酸塩メトホルミン塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピオグリタゾン塩酸塩メトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピオグリタゾン塩酸塩メトホルミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオシドール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオシドール() As String
            Get
                Return ResourceManager.GetString("_ビオシドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオスミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオスミン() As String
            Get
                Return ResourceManager.GetString("_ビオスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオスミン配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオスミン配合() As String
            Get
                Return ResourceManager.GetString("_ビオスミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオスリー配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオスリー配合() As String
            Get
                Return ResourceManager.GetString("_ビオスリー配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオタミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオタミン() As String
            Get
                Return ResourceManager.GetString("_ビオタミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオヂアスミンＦ２ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオヂアスミンＦ２() As String
            Get
                Return ResourceManager.GetString("_ビオヂアスミンＦ２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオチン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオチン() As String
            Get
                Return ResourceManager.GetString("_ビオチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオチン注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオチン注() As String
            Get
                Return ResourceManager.GetString("_ビオチン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオトーワ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオトーワ() As String
            Get
                Return ResourceManager.GetString("_ビオトーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピオパール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピオパール() As String
            Get
                Return ResourceManager.GetString("_ピオパール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオフェルミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオフェルミン() As String
            Get
                Return ResourceManager.GetString("_ビオフェルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオフェルミンＲ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオフェルミンＲ() As String
            Get
                Return ResourceManager.GetString("_ビオフェルミンＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオフェルミン配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオフェルミン配合() As String
            Get
                Return ResourceManager.GetString("_ビオフェルミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオプテン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオプテン() As String
            Get
                Return ResourceManager.GetString("_ビオプテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオラクチス という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオラクチス() As String
            Get
                Return ResourceManager.GetString("_ビオラクチス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビオラクト という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビオラクト() As String
            Get
                Return ResourceManager.GetString("_ビオラクト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビガバトリン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビガバトリン() As String
            Get
                Return ResourceManager.GetString("_ビガバトリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビカモール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビカモール() As String
            Get
                Return ResourceManager.GetString("_ビカモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒカリレバン注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒカリレバン注() As String
            Get
                Return ResourceManager.GetString("_ヒカリレバン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビカルタミド三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビカルタミド三角() As String
            Get
                Return ResourceManager.GetString("_ビカルタミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビキサロマー という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビキサロマー() As String
            Get
                Return ResourceManager.GetString("_ビキサロマー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビキセオス配合静注三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビキセオス配合静注三角() As String
            Get
                Return ResourceManager.GetString("_ビキセオス配合静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクシリン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクシリン() As String
            Get
                Return ResourceManager.GetString("_ビクシリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクシリンＳ配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクシリンＳ配合() As String
            Get
                Return ResourceManager.GetString("_ビクシリンＳ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクシリン注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクシリン注() As String
            Get
                Return ResourceManager.GetString("_ビクシリン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクタルビ配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクタルビ配合() As String
            Get
                Return ResourceManager.GetString("_ビクタルビ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクテグラビルナトリウムエムトリシタビンテノホビルアラフェナミドフマル酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクテグラビルナトリウムエムトリシタビンテノホビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_ビクテグラビルナトリウムエムトリシタビンテノホビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクトーザ皮下注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクトーザ皮下注() As String
            Get
                Return ResourceManager.GetString("_ビクトーザ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピクロジン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピクロジン() As String
            Get
                Return ResourceManager.GetString("_ピクロジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクロックス という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクロックス() As String
            Get
                Return ResourceManager.GetString("_ビクロックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクロノールクリーム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクロノールクリーム() As String
            Get
                Return ResourceManager.GetString("_ビクロノールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビクロノール外用液 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビクロノール外用液() As String
            Get
                Return ResourceManager.GetString("_ビクロノール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコスルファートＮａ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコスルファートＮａ() As String
            Get
                Return ResourceManager.GetString("_ピコスルファートＮａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコスルファートナトリウム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコスルファートナトリウム() As String
            Get
                Return ResourceManager.GetString("_ピコスルファートナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコスルファートナトリウム水和物 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコスルファートナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ピコスルファートナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコスルファット という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコスルファット() As String
            Get
                Return ResourceManager.GetString("_ピコスルファット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコスロン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコスロン() As String
            Get
                Return ResourceManager.GetString("_ピコスロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコダルム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコダルム() As String
            Get
                Return ResourceManager.GetString("_ピコダルム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコプレップ配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコプレップ配合() As String
            Get
                Return ResourceManager.GetString("_ピコプレップ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコベン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコベン() As String
            Get
                Return ResourceManager.GetString("_ピコベン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピコルーラ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピコルーラ() As String
            Get
                Return ResourceManager.GetString("_ピコルーラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビサコジル という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビサコジル() As String
            Get
                Return ResourceManager.GetString("_ビサコジル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビザミル静注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビザミル静注() As String
            Get
                Return ResourceManager.GetString("_ビザミル静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビジクリア配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビジクリア配合() As String
            Get
                Return ResourceManager.GetString("_ビジクリア配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピシバニール注三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピシバニール注三角() As String
            Get
                Return ResourceManager.GetString("_ピシバニール注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビシフロール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビシフロール() As String
            Get
                Return ResourceManager.GetString("_ビシフロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒシミドン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒシミドン() As String
            Get
                Return ResourceManager.GetString("_ヒシミドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビジュアリン点眼 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビジュアリン点眼() As String
            Get
                Return ResourceManager.GetString("_ビジュアリン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビジュアリン眼科耳鼻科用 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビジュアリン眼科耳鼻科用() As String
            Get
                Return ResourceManager.GetString("_ビジュアリン眼科耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒシレタン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒシレタン() As String
            Get
                Return ResourceManager.GetString("_ヒシレタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒシロミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒシロミン() As String
            Get
                Return ResourceManager.GetString("_ヒシロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビジンプロ三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビジンプロ三角() As String
            Get
                Return ResourceManager.GetString("_ビジンプロ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスオ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスオ() As String
            Get
                Return ResourceManager.GetString("_ビスオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスオクリームＡ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスオクリームＡ() As String
            Get
                Return ResourceManager.GetString("_ビスオクリームＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスコザール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスコザール() As String
            Get
                Return ResourceManager.GetString("_ビスコザール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスコポールクリーム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスコポールクリーム() As String
            Get
                Return ResourceManager.GetString("_ビスコポールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスコポール外用液 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスコポール外用液() As String
            Get
                Return ResourceManager.GetString("_ビスコポール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスコレット点眼 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスコレット点眼() As String
            Get
                Return ResourceManager.GetString("_ビスコレット点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスダームクリーム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスダームクリーム() As String
            Get
                Return ResourceManager.GetString("_ビスダームクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスダーム軟膏 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスダーム軟膏() As String
            Get
                Return ResourceManager.GetString("_ビスダーム軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスタール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスタール() As String
            Get
                Return ResourceManager.GetString("_ヒスタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスダイン静注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスダイン静注() As String
            Get
                Return ResourceManager.GetString("_ビスダイン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスタグロビン皮下注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスタグロビン皮下注() As String
            Get
                Return ResourceManager.GetString("_ヒスタグロビン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスタブロック配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスタブロック配合() As String
            Get
                Return ResourceManager.GetString("_ヒスタブロック配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスタミン加人免疫グロブリン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスタミン加人免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("_ヒスタミン加人免疫グロブリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスタリジン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスタリジン() As String
            Get
                Return ResourceManager.GetString("_ヒスタリジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスチジン亜鉛水和物 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスチジン亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("_ヒスチジン亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスベンチアミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスベンチアミン() As String
            Get
                Return ResourceManager.GetString("_ビスベンチアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒズボット軟膏 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒズボット軟膏() As String
            Get
                Return ResourceManager.GetString("_ヒズボット軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスポラン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスポラン() As String
            Get
                Return ResourceManager.GetString("_ヒスポラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスミラー という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスミラー() As String
            Get
                Return ResourceManager.GetString("_ビスミラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビスラーゼ注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビスラーゼ注() As String
            Get
                Return ResourceManager.GetString("_ビスラーゼ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒズレンＳ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒズレンＳ() As String
            Get
                Return ResourceManager.GetString("_ヒズレンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスロン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスロン() As String
            Get
                Return ResourceManager.GetString("_ヒスロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒスロンＨ三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒスロンＨ三角() As String
            Get
                Return ResourceManager.GetString("_ヒスロンＨ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビゾクロス という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビゾクロス() As String
            Get
                Return ResourceManager.GetString("_ビゾクロス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソテート という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソテート() As String
            Get
                Return ResourceManager.GetString("_ビソテート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソノテープ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソノテープ() As String
            Get
                Return ResourceManager.GetString("_ビソノテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソプール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソプール() As String
            Get
                Return ResourceManager.GetString("_ビソプール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソプロロール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソプロロール() As String
            Get
                Return ResourceManager.GetString("_ビソプロロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソプロロールフマル酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソプロロールフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_ビソプロロールフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソポロン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソポロン() As String
            Get
                Return ResourceManager.GetString("_ビソポロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソルボン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソルボン() As String
            Get
                Return ResourceManager.GetString("_ビソルボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビソルボン注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビソルボン注() As String
            Get
                Return ResourceManager.GetString("_ビソルボン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタC注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタC注() As String
            Get
                Return ResourceManager.GetString("_ビタC注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビダーザ注三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビダーザ注三角() As String
            Get
                Return ResourceManager.GetString("_ビダーザ注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタコバール点眼 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタコバール点眼() As String
            Get
                Return ResourceManager.GetString("_ビタコバール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタジェクト注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタジェクト注() As String
            Get
                Return ResourceManager.GetString("_ビタジェクト注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタシミン注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタシミン注() As String
            Get
                Return ResourceManager.GetString("_ビタシミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタダン配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタダン配合() As String
            Get
                Return ResourceManager.GetString("_ビタダン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタノイリン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタノイリン() As String
            Get
                Return ResourceManager.GetString("_ビタノイリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピタバスタチンＣａ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピタバスタチンＣａ() As String
            Get
                Return ResourceManager.GetString("_ピタバスタチンＣａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピタバスタチンカルシウム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピタバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("_ピタバスタチンカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピタバスタチンカルシウムエゼチミブ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピタバスタチンカルシウムエゼチミブ() As String
            Get
                Return ResourceManager.GetString("_ピタバスタチンカルシウムエゼチミブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタファントＦ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタファントＦ() As String
            Get
                Return ResourceManager.GetString("_ビタファントＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタマル配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタマル配合() As String
            Get
                Return ResourceManager.GetString("_ビタマル配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミロアルファ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミロアルファ() As String
            Get
                Return ResourceManager.GetString("_ビタミロアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンＡ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンＡ() As String
            Get
                Return ResourceManager.GetString("_ビタミンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンＢ１ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンＢ１() As String
            Get
                Return ResourceManager.GetString("_ビタミンＢ１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンB1注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンB1注() As String
            Get
                Return ResourceManager.GetString("_ビタミンB1注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンＢ６ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンＢ６() As String
            Get
                Return ResourceManager.GetString("_ビタミンＢ６", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンＣ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンＣ() As String
            Get
                Return ResourceManager.GetString("_ビタミンＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンC注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンC注() As String
            Get
                Return ResourceManager.GetString("_ビタミンC注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンＥ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンＥ() As String
            Get
                Return ResourceManager.GetString("_ビタミンＥ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタミンＫ１ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタミンＫ１() As String
            Get
                Return ResourceManager.GetString("_ビタミンＫ１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタメジン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタメジン() As String
            Get
                Return ResourceManager.GetString("_ビタメジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタメジン配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタメジン配合() As String
            Get
                Return ResourceManager.GetString("_ビタメジン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビタメジン静注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビタメジン静注() As String
            Get
                Return ResourceManager.GetString("_ビタメジン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビダラビン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビダラビン() As String
            Get
                Return ResourceManager.GetString("_ビダラビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビダラビン軟膏 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビダラビン軟膏() As String
            Get
                Return ResourceManager.GetString("_ビダラビン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒダントール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒダントール() As String
            Get
                Return ResourceManager.GetString("_ヒダントール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒダントールD という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒダントールD() As String
            Get
                Return ResourceManager.GetString("_ヒダントールD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒダントールE という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒダントールE() As String
            Get
                Return ResourceManager.GetString("_ヒダントールE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒダントールF という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒダントールF() As String
            Get
                Return ResourceManager.GetString("_ヒダントールF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒダントール配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒダントール配合() As String
            Get
                Return ResourceManager.GetString("_ヒダントール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピチオロール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピチオロール() As String
            Get
                Return ResourceManager.GetString("_ピチオロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビットサン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビットサン() As String
            Get
                Return ResourceManager.GetString("_ビットサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビデュリオン皮下注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビデュリオン皮下注() As String
            Get
                Return ResourceManager.GetString("_ビデュリオン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒデルギン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒデルギン() As String
            Get
                Return ResourceManager.GetString("_ヒデルギン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒデルギン舌下 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒデルギン舌下() As String
            Get
                Return ResourceManager.GetString("_ヒデルギン舌下", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒトCRH静注用 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒトCRH静注用() As String
            Get
                Return ResourceManager.GetString("_ヒトCRH静注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピドキサール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピドキサール() As String
            Get
                Return ResourceManager.GetString("_ピドキサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピドキサール注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピドキサール注() As String
            Get
                Return ResourceManager.GetString("_ピドキサール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビドクレイン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビドクレイン() As String
            Get
                Return ResourceManager.GetString("_ビドクレイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピトス点眼 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピトス点眼() As String
            Get
                Return ResourceManager.GetString("_ピトス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドラ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドラ() As String
            Get
                Return ResourceManager.GetString("_ヒドラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドララジン塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドララジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドララジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビトラ軟膏 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビトラ軟膏() As String
            Get
                Return ResourceManager.GetString("_ビトラ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピトレシン注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピトレシン注() As String
            Get
                Return ResourceManager.GetString("_ピトレシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシカルバミド三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシカルバミド三角() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシカルバミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシクロロキン硫酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシクロロキン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシクロロキン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシジン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシジン() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシジンパモ酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシジンパモ酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシジンパモ酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシジン塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシプロゲステロンカプロン酸エステル という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシプロゲステロンカプロン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシプロゲステロンカプロン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキシプロゲステロンカプロン酸エステルエストラジオール安息香酸エステル という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキシプロゲステロンカプロン酸エステルエストラジオール安息香酸エステル() As String
            Get
                Return ResourceManager.GetString("_ヒドロキシプロゲステロンカプロン酸エステルエストラジオール安息香酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキソコバラミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキソコバラミン() As String
            Get
                Return ResourceManager.GetString("_ヒドロキソコバラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロキソコバラミン酢酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロキソコバラミン酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドロキソコバラミン酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロクロロチアジド という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("_ヒドロクロロチアジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコデイン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコデイン() As String
            Get
                Return ResourceManager.GetString("_ヒドロコデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンクロタミトン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンクロタミトン() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンクロタミトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンコハク酸エステルNa注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンコハク酸エステルNa注() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンコハク酸エステルNa注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンコハク酸エステルナトリウム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンフラジオマイシン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンフラジオマイシン() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンフラジオマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンフラジオマイシン硫酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンリン酸エステルNa静注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンリン酸エステルNa静注() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンリン酸エステルNa静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾンリン酸エステルナトリウム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾン酢酸エステル という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾン酢酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾン酢酸エステルヒノキチオール という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾン酢酸エステルヒノキチオール() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾン酢酸エステルヒノキチオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾン酢酸エステルフラジオマイシン硫酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾン酢酸エステルフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾン酢酸エステルフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロコルチゾン酪酸エステル という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロコルチゾン酪酸エステル() As String
            Get
                Return ResourceManager.GetString("_ヒドロコルチゾン酪酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロタルサイト という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロタルサイト() As String
            Get
                Return ResourceManager.GetString("_ヒドロタルサイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒドロモルフォン塩酸塩三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒドロモルフォン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ヒドロモルフォン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒト下垂性性腺刺激ホルモン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒト下垂性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("_ヒト下垂性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒト絨毛性性腺刺激ホルモン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒト絨毛性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("_ヒト絨毛性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒト血液凝固第XIII因子フィブリノゲン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒト血液凝固第XIII因子フィブリノゲン() As String
            Get
                Return ResourceManager.GetString("_ヒト血液凝固第XIII因子フィブリノゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピナジオン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピナジオン() As String
            Get
                Return ResourceManager.GetString("_ピナジオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピナトス という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピナトス() As String
            Get
                Return ResourceManager.GetString("_ピナトス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピナフィット という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピナフィット() As String
            Get
                Return ResourceManager.GetString("_ピナフィット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピナロック配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピナロック配合() As String
            Get
                Return ResourceManager.GetString("_ピナロック配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビニメチニブ三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビニメチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ビニメチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピネロロ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピネロロ() As String
            Get
                Return ResourceManager.GetString("_ピネロロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビノグラック という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビノグラック() As String
            Get
                Return ResourceManager.GetString("_ビノグラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒノポロン口腔用軟膏 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒノポロン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_ヒノポロン口腔用軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピノルビン注三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピノルビン注三角() As String
            Get
                Return ResourceManager.GetString("_ピノルビン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビノレルビン酒石酸塩三角 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビノレルビン酒石酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ビノレルビン酒石酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピバル酸フルメタゾン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピバル酸フルメタゾン() As String
            Get
                Return ResourceManager.GetString("_ピバル酸フルメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピバレフリン点眼 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピバレフリン点眼() As String
            Get
                Return ResourceManager.GetString("_ピバレフリン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビバンセ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビバンセ() As String
            Get
                Return ResourceManager.GetString("_ビバンセ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピパンペロン塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピパンペロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピパンペロン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビビアント という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビビアント() As String
            Get
                Return ResourceManager.GetString("_ビビアント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビビットエース という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビビットエース() As String
            Get
                Return ResourceManager.GetString("_ビビットエース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフィスゲン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフィスゲン() As String
            Get
                Return ResourceManager.GetString("_ビフィスゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフィズス菌 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフィズス菌() As String
            Get
                Return ResourceManager.GetString("_ビフィズス菌", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフィダー という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフィダー() As String
            Get
                Return ResourceManager.GetString("_ビフィダー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフェルチン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフェルチン() As String
            Get
                Return ResourceManager.GetString("_ビフェルチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピフェルトロ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピフェルトロ() As String
            Get
                Return ResourceManager.GetString("_ピフェルトロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフォノールクリーム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフォノールクリーム() As String
            Get
                Return ResourceManager.GetString("_ビフォノールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフォノール外用液 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフォノール外用液() As String
            Get
                Return ResourceManager.GetString("_ビフォノール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフォルベリン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフォルベリン() As String
            Get
                Return ResourceManager.GetString("_ビフォルベリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒフデュラ配合皮下注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒフデュラ配合皮下注() As String
            Get
                Return ResourceManager.GetString("_ヒフデュラ配合皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフボン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフボン() As String
            Get
                Return ResourceManager.GetString("_ビフボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピブメシリナム塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピブメシリナム塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ピブメシリナム塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ヒフメタ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ヒフメタ() As String
            Get
                Return ResourceManager.GetString("_ヒフメタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビブラマイシン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビブラマイシン() As String
            Get
                Return ResourceManager.GetString("_ビブラマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフラミン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフラミン() As String
            Get
                Return ResourceManager.GetString("_ビフラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビプリブ点滴静注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビプリブ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ビプリブ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビブレッソ という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビブレッソ() As String
            Get
                Return ResourceManager.GetString("_ビブレッソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビフロキシン配合 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビフロキシン配合() As String
            Get
                Return ResourceManager.GetString("_ビフロキシン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビベグロン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビベグロン() As String
            Get
                Return ResourceManager.GetString("_ビベグロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビベスピエアロスフィア吸入 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビベスピエアロスフィア吸入() As String
            Get
                Return ResourceManager.GetString("_ビベスピエアロスフィア吸入", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペタナート塩酸塩アカメガシワエキス という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペタナート塩酸塩アカメガシワエキス() As String
            Get
                Return ResourceManager.GetString("_ピペタナート塩酸塩アカメガシワエキス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペタネン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペタネン() As String
            Get
                Return ResourceManager.GetString("_ピペタネン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペミド酸 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペミド酸() As String
            Get
                Return ResourceManager.GetString("_ピペミド酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペミド酸水和物 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペミド酸水和物() As String
            Get
                Return ResourceManager.GetString("_ピペミド酸水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペラシリンNa注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペラシリンNa注() As String
            Get
                Return ResourceManager.GetString("_ピペラシリンNa注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペラシリンナトリウム注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペラシリンナトリウム注() As String
            Get
                Return ResourceManager.GetString("_ピペラシリンナトリウム注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペラシリンナトリウム点滴静注 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペラシリンナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("_ピペラシリンナトリウム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペラシリン水和物タゾバクタム という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペラシリン水和物タゾバクタム() As String
            Get
                Return ResourceManager.GetString("_ピペラシリン水和物タゾバクタム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペラマイシン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペラマイシン() As String
            Get
                Return ResourceManager.GetString("_ピペラマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ピペリジノアセチルアミノ安息香酸エチル という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ピペリジノアセチルアミノ安息香酸エチル() As String
            Get
                Return ResourceManager.GetString("_ピペリジノアセチルアミノ安息香酸エチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビペリデン という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビペリデン() As String
            Get
                Return ResourceManager.GetString("_ビペリデン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  _ビペリデン塩酸塩 という類似した名前を持つローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property _ビペリデン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ビペリデン塩酸塩", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
