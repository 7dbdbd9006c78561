Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property _レカルブリオ配合点滴静注() As String
            Get
                Return ResourceManager.GetString("_レカルブリオ配合点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レキサビン() As String
            Get
                Return ResourceManager.GetString("_レキサビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レキサルティ() As String
            Get
                Return ResourceManager.GetString("_レキサルティ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レキシン() As String
            Get
                Return ResourceManager.GetString("_レキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レキソタン() As String
            Get
                Return ResourceManager.GetString("_レキソタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レギチーン注射液() As String
            Get
                Return ResourceManager.GetString("_レギチーン注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レキップ() As String
            Get
                Return ResourceManager.GetString("_レキップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レギュニール腹膜透析液() As String
            Get
                Return ResourceManager.GetString("_レギュニール腹膜透析液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクサプロ() As String
            Get
                Return ResourceManager.GetString("_レクサプロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクシヴァ() As String
            Get
                Return ResourceManager.GetString("_レクシヴァ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクタブル注腸フォーム() As String
            Get
                Return ResourceManager.GetString("_レクタブル注腸フォーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクチゾール() As String
            Get
                Return ResourceManager.GetString("_レクチゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レグテクト() As String
            Get
                Return ResourceManager.GetString("_レグテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクトス() As String
            Get
                Return ResourceManager.GetString("_レクトス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクトス注腸() As String
            Get
                Return ResourceManager.GetString("_レクトス注腸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レグナイト() As String
            Get
                Return ResourceManager.GetString("_レグナイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レグパラ() As String
            Get
                Return ResourceManager.GetString("_レグパラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レグパラ三角() As String
            Get
                Return ResourceManager.GetString("_レグパラ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レクビオ皮下注() As String
            Get
                Return ResourceManager.GetString("_レクビオ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レケンビ点滴静注() As String
            Get
                Return ResourceManager.GetString("_レケンビ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レコベル皮下注() As String
            Get
                Return ResourceManager.GetString("_レコベル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レゴラフェニブ三角() As String
            Get
                Return ResourceManager.GetString("_レゴラフェニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レゴラフェニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("_レゴラフェニブ水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レコルク() As String
            Get
                Return ResourceManager.GetString("_レコルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レコルク三角() As String
            Get
                Return ResourceManager.GetString("_レコルク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レザルタス配合() As String
            Get
                Return ResourceManager.GetString("_レザルタス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レジパスビル() As String
            Get
                Return ResourceManager.GetString("_レジパスビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスカルミン注() As String
            Get
                Return ResourceManager.GetString("_レスカルミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスキュラ点眼() As String
            Get
                Return ResourceManager.GetString("_レスキュラ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスタス() As String
            Get
                Return ResourceManager.GetString("_レスタス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスタミン() As String
            Get
                Return ResourceManager.GetString("_レスタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスタミンＡ() As String
            Get
                Return ResourceManager.GetString("_レスタミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスタミンクリーム() As String
            Get
                Return ResourceManager.GetString("_レスタミンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスタミンコーワクリーム() As String
            Get
                Return ResourceManager.GetString("_レスタミンコーワクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスタミンコーワ錠() As String
            Get
                Return ResourceManager.GetString("_レスタミンコーワ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスピア静注経口() As String
            Get
                Return ResourceManager.GetString("_レスピア静注経口", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスプレン() As String
            Get
                Return ResourceManager.GetString("_レスプレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスポール三角() As String
            Get
                Return ResourceManager.GetString("_レスポール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスポリート() As String
            Get
                Return ResourceManager.GetString("_レスポリート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスポリックス配合() As String
            Get
                Return ResourceManager.GetString("_レスポリックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスミット() As String
            Get
                Return ResourceManager.GetString("_レスミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスラート() As String
            Get
                Return ResourceManager.GetString("_レスラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レスリン() As String
            Get
                Return ResourceManager.GetString("_レスリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レズロック三角() As String
            Get
                Return ResourceManager.GetString("_レズロック三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レセプロン() As String
            Get
                Return ResourceManager.GetString("_レセプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レセルピン() As String
            Get
                Return ResourceManager.GetString("_レセルピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レダコートクリーム() As String
            Get
                Return ResourceManager.GetString("_レダコートクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レダコート軟膏() As String
            Get
                Return ResourceManager.GetString("_レダコート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レダコート錠() As String
            Get
                Return ResourceManager.GetString("_レダコート錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レダマイシン() As String
            Get
                Return ResourceManager.GetString("_レダマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レチコラン() As String
            Get
                Return ResourceManager.GetString("_レチコラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レチノールパルミチン酸エステル() As String
            Get
                Return ResourceManager.GetString("_レチノールパルミチン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レットヴィモ三角() As String
            Get
                Return ResourceManager.GetString("_レットヴィモ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レットリット() As String
            Get
                Return ResourceManager.GetString("_レットリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レテルモビル() As String
            Get
                Return ResourceManager.GetString("_レテルモビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レトラック() As String
            Get
                Return ResourceManager.GetString("_レトラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レドルパー() As String
            Get
                Return ResourceManager.GetString("_レドルパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レトロゾール三角() As String
            Get
                Return ResourceManager.GetString("_レトロゾール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レトロビル() As String
            Get
                Return ResourceManager.GetString("_レトロビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナカパビルナトリウム() As String
            Get
                Return ResourceManager.GetString("_レナカパビルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナジェル() As String
            Get
                Return ResourceManager.GetString("_レナジェル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナデックス() As String
            Get
                Return ResourceManager.GetString("_レナデックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナデックス三角() As String
            Get
                Return ResourceManager.GetString("_レナデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナピリン() As String
            Get
                Return ResourceManager.GetString("_レナピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナリドミド水和物三角() As String
            Get
                Return ResourceManager.GetString("_レナリドミド水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナルチン() As String
            Get
                Return ResourceManager.GetString("_レナルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レナルチン腸溶() As String
            Get
                Return ResourceManager.GetString("_レナルチン腸溶", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レニベース() As String
            Get
                Return ResourceManager.GetString("_レニベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レニベーゼ() As String
            Get
                Return ResourceManager.GetString("_レニベーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レニメック() As String
            Get
                Return ResourceManager.GetString("_レニメック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レノグラスチム() As String
            Get
                Return ResourceManager.GetString("_レノグラスチム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レノペント() As String
            Get
                Return ResourceManager.GetString("_レノペント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レパーサ皮下注() As String
            Get
                Return ResourceManager.GetString("_レパーサ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レパグリニド() As String
            Get
                Return ResourceManager.GetString("_レパグリニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レバスダン() As String
            Get
                Return ResourceManager.GetString("_レバスダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レバチオ() As String
            Get
                Return ResourceManager.GetString("_レバチオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レバミピド() As String
            Get
                Return ResourceManager.GetString("_レバミピド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レバミピド点眼() As String
            Get
                Return ResourceManager.GetString("_レバミピド点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レバラミン腸溶() As String
            Get
                Return ResourceManager.GetString("_レバラミン腸溶", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レバロルファン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_レバロルファン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レビトラ() As String
            Get
                Return ResourceManager.GetString("_レビトラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レピリナスト() As String
            Get
                Return ResourceManager.GetString("_レピリナスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レビンベース() As String
            Get
                Return ResourceManager.GetString("_レビンベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レフィキシア静注() As String
            Get
                Return ResourceManager.GetString("_レフィキシア静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レブコビ筋注() As String
            Get
                Return ResourceManager.GetString("_レブコビ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レプター() As String
            Get
                Return ResourceManager.GetString("_レプター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レプチラーゼ注() As String
            Get
                Return ResourceManager.GetString("_レプチラーゼ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レフトーゼ() As String
            Get
                Return ResourceManager.GetString("_レフトーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レブラミド三角() As String
            Get
                Return ResourceManager.GetString("_レブラミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レブリキズマブ() As String
            Get
                Return ResourceManager.GetString("_レブリキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レプリントン配合() As String
            Get
                Return ResourceManager.GetString("_レプリントン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レフルノミド() As String
            Get
                Return ResourceManager.GetString("_レフルノミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レブロジル皮下注() As String
            Get
                Return ResourceManager.GetString("_レブロジル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベスティブ皮下注() As String
            Get
                Return ResourceManager.GetString("_レベスティブ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レペタン坐剤() As String
            Get
                Return ResourceManager.GetString("_レペタン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レペタン坐剤三角() As String
            Get
                Return ResourceManager.GetString("_レペタン坐剤三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レペタン注() As String
            Get
                Return ResourceManager.GetString("_レペタン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベチラセタム() As String
            Get
                Return ResourceManager.GetString("_レベチラセタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベチラセタム点滴静注() As String
            Get
                Return ResourceManager.GetString("_レベチラセタム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベトール() As String
            Get
                Return ResourceManager.GetString("_レベトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベニン() As String
            Get
                Return ResourceManager.GetString("_レベニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベニンＳ() As String
            Get
                Return ResourceManager.GetString("_レベニンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベニンＳ配合() As String
            Get
                Return ResourceManager.GetString("_レベニンＳ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベミル注() As String
            Get
                Return ResourceManager.GetString("_レベミル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レベルボン() As String
            Get
                Return ResourceManager.GetString("_レベルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボカバスチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_レボカバスチン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボカバスチン塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("_レボカバスチン塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボカバスチン点眼() As String
            Get
                Return ResourceManager.GetString("_レボカバスチン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボカルニチン() As String
            Get
                Return ResourceManager.GetString("_レボカルニチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボカルニチンFF静注() As String
            Get
                Return ResourceManager.GetString("_レボカルニチンFF静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボカルニチン塩化物() As String
            Get
                Return ResourceManager.GetString("_レボカルニチン塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボセチリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_レボセチリジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボチロキシンＮａ() As String
            Get
                Return ResourceManager.GetString("_レボチロキシンＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボチロキシンナトリウム() As String
            Get
                Return ResourceManager.GetString("_レボチロキシンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボチロキシンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_レボチロキシンナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボドパ() As String
            Get
                Return ResourceManager.GetString("_レボドパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボドパカルビドパ水和物エンタカポン() As String
            Get
                Return ResourceManager.GetString("_レボドパカルビドパ水和物エンタカポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボトミン() As String
            Get
                Return ResourceManager.GetString("_レボトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボトミン筋注() As String
            Get
                Return ResourceManager.GetString("_レボトミン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レポトレクチニブ三角() As String
            Get
                Return ResourceManager.GetString("_レポトレクチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボノルゲストレル() As String
            Get
                Return ResourceManager.GetString("_レボノルゲストレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボブノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_レボブノロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボブノロール塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("_レボブノロール塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボブピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_レボブピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボフロキサシン() As String
            Get
                Return ResourceManager.GetString("_レボフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボフロキサシン点滴静注() As String
            Get
                Return ResourceManager.GetString("_レボフロキサシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_レボフロキサシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボホリナート点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_レボホリナート点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボホルテ() As String
            Get
                Return ResourceManager.GetString("_レボホルテ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボメプロマジン() As String
            Get
                Return ResourceManager.GetString("_レボメプロマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボメプロマジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_レボメプロマジンマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レボレード() As String
            Get
                Return ResourceManager.GetString("_レボレード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レマルク() As String
            Get
                Return ResourceManager.GetString("_レマルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミカット() As String
            Get
                Return ResourceManager.GetString("_レミカット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミケード点滴静注() As String
            Get
                Return ResourceManager.GetString("_レミケード点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミッチ() As String
            Get
                Return ResourceManager.GetString("_レミッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミトロ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_レミトロ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミニール() As String
            Get
                Return ResourceManager.GetString("_レミニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミフェンタニル静注用() As String
            Get
                Return ResourceManager.GetString("_レミフェンタニル静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レミマゾラム静注用() As String
            Get
                Return ResourceManager.GetString("_レミマゾラム静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レムデシビル() As String
            Get
                Return ResourceManager.GetString("_レムデシビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レメロン() As String
            Get
                Return ResourceManager.GetString("_レメロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レモナミン() As String
            Get
                Return ResourceManager.GetString("_レモナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レラキシン注() As String
            Get
                Return ResourceManager.GetString("_レラキシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レリート() As String
            Get
                Return ResourceManager.GetString("_レリート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レリフェン() As String
            Get
                Return ResourceManager.GetString("_レリフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レルゴリクス() As String
            Get
                Return ResourceManager.GetString("_レルゴリクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レルパックス() As String
            Get
                Return ResourceManager.GetString("_レルパックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レルベアエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("_レルベアエリプタ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レルミナ() As String
            Get
                Return ResourceManager.GetString("_レルミナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンギョウ連翹() As String
            Get
                Return ResourceManager.GetString("_レンギョウ連翹", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンチェンス() As String
            Get
                Return ResourceManager.GetString("_レンチェンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンチェンス外用() As String
            Get
                Return ResourceManager.GetString("_レンチェンス外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンデム() As String
            Get
                Return ResourceManager.GetString("_レンデム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンドルミン() As String
            Get
                Return ResourceManager.GetString("_レンドルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンニク蓮肉() As String
            Get
                Return ResourceManager.GetString("_レンニク蓮肉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンバチニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_レンバチニブメシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンビマ三角() As String
            Get
                Return ResourceManager.GetString("_レンビマ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンブリス() As String
            Get
                Return ResourceManager.GetString("_レンブリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _レンボレキサント() As String
            Get
                Return ResourceManager.GetString("_レンボレキサント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイケリン三角() As String
            Get
                Return ResourceManager.GetString("_ロイケリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイコボリン三角() As String
            Get
                Return ResourceManager.GetString("_ロイコボリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイコボリン注三角() As String
            Get
                Return ResourceManager.GetString("_ロイコボリン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイコン() As String
            Get
                Return ResourceManager.GetString("_ロイコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイコン注() As String
            Get
                Return ResourceManager.GetString("_ロイコン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイスタチン注三角() As String
            Get
                Return ResourceManager.GetString("_ロイスタチン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイセルチン() As String
            Get
                Return ResourceManager.GetString("_ロイセルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロイナーゼ注三角() As String
            Get
                Return ResourceManager.GetString("_ロイナーゼ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ローガン() As String
            Get
                Return ResourceManager.GetString("_ローガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ローコール() As String
            Get
                Return ResourceManager.GetString("_ローコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ローザグッド() As String
            Get
                Return ResourceManager.GetString("_ローザグッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロートエキス() As String
            Get
                Return ResourceManager.GetString("_ロートエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ローブレナ三角() As String
            Get
                Return ResourceManager.GetString("_ローブレナ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ローヘパ透析用() As String
            Get
                Return ResourceManager.GetString("_ローヘパ透析用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロカイン注() As String
            Get
                Return ResourceManager.GetString("_ロカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロカルシトール() As String
            Get
                Return ResourceManager.GetString("_ロカルシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロカルトロール() As String
            Get
                Return ResourceManager.GetString("_ロカルトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロカルトロール注() As String
            Get
                Return ResourceManager.GetString("_ロカルトロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキサチ() As String
            Get
                Return ResourceManager.GetString("_ロキサチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキサチジン酢酸エステル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ロキサチジン酢酸エステル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキサデュスタット() As String
            Get
                Return ResourceManager.GetString("_ロキサデュスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキシーン注() As String
            Get
                Return ResourceManager.GetString("_ロキシーン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキシスロマイシン() As String
            Get
                Return ResourceManager.GetString("_ロキシスロマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキシマイン() As String
            Get
                Return ResourceManager.GetString("_ロキシマイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキシメルク() As String
            Get
                Return ResourceManager.GetString("_ロキシメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキスリッド() As String
            Get
                Return ResourceManager.GetString("_ロキスリッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキセタート() As String
            Get
                Return ResourceManager.GetString("_ロキセタート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソート() As String
            Get
                Return ResourceManager.GetString("_ロキソート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソニン() As String
            Get
                Return ResourceManager.GetString("_ロキソニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソニンゲル() As String
            Get
                Return ResourceManager.GetString("_ロキソニンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソニンテープ() As String
            Get
                Return ResourceManager.GetString("_ロキソニンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソニンパップ() As String
            Get
                Return ResourceManager.GetString("_ロキソニンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェン() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンＮａ() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンＮａゲル() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンＮａゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンＮａテープ() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンＮａテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンＮａパップ() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンＮａパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンＮａ外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンＮａ外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンナトリウム() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンナトリウムテープ() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンナトリウムテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソプロフェンナトリウムパップ() As String
            Get
                Return ResourceManager.GetString("_ロキソプロフェンナトリウムパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキソマリン() As String
            Get
                Return ResourceManager.GetString("_ロキソマリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキタット() As String
            Get
                Return ResourceManager.GetString("_ロキタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキタマイシン() As String
            Get
                Return ResourceManager.GetString("_ロキタマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキフェン() As String
            Get
                Return ResourceManager.GetString("_ロキフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキプロナール() As String
            Get
                Return ResourceManager.GetString("_ロキプロナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキペイン() As String
            Get
                Return ResourceManager.GetString("_ロキペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロキライド() As String
            Get
                Return ResourceManager.GetString("_ロキライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロクミガン六味丸() As String
            Get
                Return ResourceManager.GetString("_ロクミガン六味丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロクミヂオウガン六味地黄丸() As String
            Get
                Return ResourceManager.GetString("_ロクミヂオウガン六味地黄丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロクロニウム臭化物静注() As String
            Get
                Return ResourceManager.GetString("_ロクロニウム臭化物静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロケルマ懸濁用() As String
            Get
                Return ResourceManager.GetString("_ロケルマ懸濁用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロコアテープ() As String
            Get
                Return ResourceManager.GetString("_ロコアテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロコイドクリーム() As String
            Get
                Return ResourceManager.GetString("_ロコイドクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロコイド軟膏() As String
            Get
                Return ResourceManager.GetString("_ロコイド軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロコプール() As String
            Get
                Return ResourceManager.GetString("_ロコプール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロコルナール() As String
            Get
                Return ResourceManager.GetString("_ロコルナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロザノリキシズマブ() As String
            Get
                Return ResourceManager.GetString("_ロザノリキシズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロザルタット() As String
            Get
                Return ResourceManager.GetString("_ロザルタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロサルタンＫ() As String
            Get
                Return ResourceManager.GetString("_ロサルタンＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロサルタンカリウム() As String
            Get
                Return ResourceManager.GetString("_ロサルタンカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロサルタンカリウムヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("_ロサルタンカリウムヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロサルヒド配合() As String
            Get
                Return ResourceManager.GetString("_ロサルヒド配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロシゾピロン() As String
            Get
                Return ResourceManager.GetString("_ロシゾピロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロシトール() As String
            Get
                Return ResourceManager.GetString("_ロシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロスーゼット配合() As String
            Get
                Return ResourceManager.GetString("_ロスーゼット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ロスバスタチン() As String
            Get
                Return ResourceManager.GetString("_ロスバスタチン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
