Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  「メトロポリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メトロポリン() As String
            Get
                Return ResourceManager.GetString("_メトロポリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メナクトラ筋注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メナクトラ筋注() As String
            Get
                Return ResourceManager.GetString("_メナクトラ筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メナテトレノン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メナテトレノン() As String
            Get
                Return ResourceManager.GetString("_メナテトレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メナミン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メナミン() As String
            Get
                Return ResourceManager.GetString("_メナミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メナミンＳＲ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メナミンＳＲ() As String
            Get
                Return ResourceManager.GetString("_メナミンＳＲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メニエース」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メニエース() As String
            Get
                Return ResourceManager.GetString("_メニエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メニエトール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メニエトール() As String
            Get
                Return ResourceManager.GetString("_メニエトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メニタジン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メニタジン() As String
            Get
                Return ResourceManager.GetString("_メニタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メニレット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メニレット() As String
            Get
                Return ResourceManager.GetString("_メニレット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メネシット配合」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メネシット配合() As String
            Get
                Return ResourceManager.GetString("_メネシット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メノエイドコンビパッチ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メノエイドコンビパッチ() As String
            Get
                Return ResourceManager.GetString("_メノエイドコンビパッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メバトルテ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メバトルテ() As String
            Get
                Return ResourceManager.GetString("_メバトルテ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メバリッチ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メバリッチ() As String
            Get
                Return ResourceManager.GetString("_メバリッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メバリリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メバリリン() As String
            Get
                Return ResourceManager.GetString("_メバリリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メバレクト」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メバレクト() As String
            Get
                Return ResourceManager.GetString("_メバレクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メバロチン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メバロチン() As String
            Get
                Return ResourceManager.GetString("_メバロチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メバン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メバン() As String
            Get
                Return ResourceManager.GetString("_メバン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メピチオスタン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メピチオスタン() As String
            Get
                Return ResourceManager.GetString("_メピチオスタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メピチオスタン三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メピチオスタン三角() As String
            Get
                Return ResourceManager.GetString("_メピチオスタン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メピバカイン塩酸塩注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_メピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メファキン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メファキン() As String
            Get
                Return ResourceManager.GetString("_メファキン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メフィーゴパック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メフィーゴパック() As String
            Get
                Return ResourceManager.GetString("_メフィーゴパック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メフェナムサン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メフェナムサン() As String
            Get
                Return ResourceManager.GetString("_メフェナムサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メフェナム酸」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メフェナム酸() As String
            Get
                Return ResourceManager.GetString("_メフェナム酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メブコロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メブコロン() As String
            Get
                Return ResourceManager.GetString("_メブコロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メプセヴィ点滴静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メプセヴィ点滴静注() As String
            Get
                Return ResourceManager.GetString("_メプセヴィ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メブチット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メブチット() As String
            Get
                Return ResourceManager.GetString("_メブチット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メプチン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メプチン() As String
            Get
                Return ResourceManager.GetString("_メプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メプチンキッド」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メプチンキッド() As String
            Get
                Return ResourceManager.GetString("_メプチンキッド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メプチンクリックヘラー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メプチンクリックヘラー() As String
            Get
                Return ResourceManager.GetString("_メプチンクリックヘラー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メプチンスイングヘラー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メプチンスイングヘラー() As String
            Get
                Return ResourceManager.GetString("_メプチンスイングヘラー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メプチンミニ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メプチンミニ() As String
            Get
                Return ResourceManager.GetString("_メプチンミニ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メブリード」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メブリード() As String
            Get
                Return ResourceManager.GetString("_メブリード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メフルシド」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メフルシド() As String
            Get
                Return ResourceManager.GetString("_メフルシド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メフロキン塩酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メフロキン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メフロキン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メブロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メブロン() As String
            Get
                Return ResourceManager.GetString("_メブロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メペンゾラート臭化物」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メペンゾラート臭化物() As String
            Get
                Return ResourceManager.GetString("_メペンゾラート臭化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メベンダゾール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メベンダゾール() As String
            Get
                Return ResourceManager.GetString("_メベンダゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メポリズマブ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メポリズマブ() As String
            Get
                Return ResourceManager.GetString("_メポリズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メマリー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メマリー() As String
            Get
                Return ResourceManager.GetString("_メマリー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メマンチン塩酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メマンチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_メマンチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メラトニン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メラトニン() As String
            Get
                Return ResourceManager.GetString("_メラトニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メラトベル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メラトベル() As String
            Get
                Return ResourceManager.GetString("_メラトベル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メリーダム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メリーダム() As String
            Get
                Return ResourceManager.GetString("_メリーダム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メリカット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メリカット() As String
            Get
                Return ResourceManager.GetString("_メリカット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メリシン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メリシン() As String
            Get
                Return ResourceManager.GetString("_メリシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メリストラーク」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メリストラーク() As String
            Get
                Return ResourceManager.GetString("_メリストラーク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メリスロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メリスロン() As String
            Get
                Return ResourceManager.GetString("_メリスロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メリロートエキス」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メリロートエキス() As String
            Get
                Return ResourceManager.GetString("_メリロートエキス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカイック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカイック() As String
            Get
                Return ResourceManager.GetString("_メルカイック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカゾール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカゾール() As String
            Get
                Return ResourceManager.GetString("_メルカゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカゾール注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカゾール注() As String
            Get
                Return ResourceManager.GetString("_メルカゾール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカトア」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカトア() As String
            Get
                Return ResourceManager.GetString("_メルカトア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカトア点眼」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカトア点眼() As String
            Get
                Return ResourceManager.GetString("_メルカトア点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカプトプリン三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカプトプリン三角() As String
            Get
                Return ResourceManager.GetString("_メルカプトプリン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルカプトプリン水和物三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルカプトプリン水和物三角() As String
            Get
                Return ResourceManager.GetString("_メルカプトプリン水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルクメジン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルクメジン() As String
            Get
                Return ResourceManager.GetString("_メルクメジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルコモン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルコモン() As String
            Get
                Return ResourceManager.GetString("_メルコモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルデスト」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルデスト() As String
            Get
                Return ResourceManager.GetString("_メルデスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルビン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルビン() As String
            Get
                Return ResourceManager.GetString("_メルビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルファラン三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルファラン三角() As String
            Get
                Return ResourceManager.GetString("_メルファラン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルブラール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルブラール() As String
            Get
                Return ResourceManager.GetString("_メルブラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メルラクトン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メルラクトン() As String
            Get
                Return ResourceManager.GetString("_メルラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メレート」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メレート() As String
            Get
                Return ResourceManager.GetString("_メレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メレックス」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メレックス() As String
            Get
                Return ResourceManager.GetString("_メレックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メロキシカム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メロキシカム() As String
            Get
                Return ResourceManager.GetString("_メロキシカム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メロペネム水和物」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メロペネム水和物() As String
            Get
                Return ResourceManager.GetString("_メロペネム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メロペネム点滴静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メロペネム点滴静注() As String
            Get
                Return ResourceManager.GetString("_メロペネム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メロペン点滴用」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メロペン点滴用() As String
            Get
                Return ResourceManager.GetString("_メロペン点滴用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メンクアッドフィ筋注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メンクアッドフィ筋注() As String
            Get
                Return ResourceManager.GetString("_メンクアッドフィ筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メンタームＱ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メンタームＱ() As String
            Get
                Return ResourceManager.GetString("_メンタームＱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メンタックスクリーム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メンタックスクリーム() As String
            Get
                Return ResourceManager.GetString("_メンタックスクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メンタックススプレー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メンタックススプレー() As String
            Get
                Return ResourceManager.GetString("_メンタックススプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メンタックス外用液」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メンタックス外用液() As String
            Get
                Return ResourceManager.GetString("_メンタックス外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メントリース」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メントリース() As String
            Get
                Return ResourceManager.GetString("_メントリース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「メンドン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _メンドン() As String
            Get
                Return ResourceManager.GetString("_メンドン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モイゼルト軟膏」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モイゼルト軟膏() As String
            Get
                Return ResourceManager.GetString("_モイゼルト軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モーズン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モーズン() As String
            Get
                Return ResourceManager.GetString("_モーズン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モーバー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モーバー() As String
            Get
                Return ResourceManager.GetString("_モーバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モービック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モービック() As String
            Get
                Return ResourceManager.GetString("_モービック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モービリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モービリン() As String
            Get
                Return ResourceManager.GetString("_モービリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モーラステープ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モーラステープ() As String
            Get
                Return ResourceManager.GetString("_モーラステープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モーラスパップ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モーラスパップ() As String
            Get
                Return ResourceManager.GetString("_モーラスパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モガムリズマブ三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モガムリズマブ三角() As String
            Get
                Return ResourceManager.GetString("_モガムリズマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モキシフロキサシン塩酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モキシフロキサシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_モキシフロキサシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モキシフロキサシン点眼」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モキシフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_モキシフロキサシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モクツウ木通」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モクツウ木通() As String
            Get
                Return ResourceManager.GetString("_モクツウ木通", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モクボウイトウ木防已湯」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モクボウイトウ木防已湯() As String
            Get
                Return ResourceManager.GetString("_モクボウイトウ木防已湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モザバプタン塩酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モザバプタン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_モザバプタン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モサプラミン塩酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モサプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_モサプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モサプリドクエン酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モサプリドクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_モサプリドクエン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モスパン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モスパン() As String
            Get
                Return ResourceManager.GetString("_モスパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モスビット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モスビット() As String
            Get
                Return ResourceManager.GetString("_モスビット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モゾビル皮下注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モゾビル皮下注() As String
            Get
                Return ResourceManager.GetString("_モゾビル皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モダフィニル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モダフィニル() As String
            Get
                Return ResourceManager.GetString("_モダフィニル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モッコウ木香」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モッコウ木香() As String
            Get
                Return ResourceManager.GetString("_モッコウ木香", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モディオダール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モディオダール() As String
            Get
                Return ResourceManager.GetString("_モディオダール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モトナリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モトナリン() As String
            Get
                Return ResourceManager.GetString("_モトナリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モナソサール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モナソサール() As String
            Get
                Return ResourceManager.GetString("_モナソサール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モニラック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モニラック() As String
            Get
                Return ResourceManager.GetString("_モニラック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モネダックス」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モネダックス() As String
            Get
                Return ResourceManager.GetString("_モネダックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モノヴァー静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モノヴァー静注() As String
            Get
                Return ResourceManager.GetString("_モノヴァー静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モノエタノールアミンオレイン酸塩」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モノエタノールアミンオレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_モノエタノールアミンオレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モノフィリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モノフィリン() As String
            Get
                Return ResourceManager.GetString("_モノフィリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モノフィリン注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モノフィリン注() As String
            Get
                Return ResourceManager.GetString("_モノフィリン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モバレーン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モバレーン() As String
            Get
                Return ResourceManager.GetString("_モバレーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モビコール配合内用」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モビコール配合内用() As String
            Get
                Return ResourceManager.GetString("_モビコール配合内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モビプレップ配合内用」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モビプレップ配合内用() As String
            Get
                Return ResourceManager.GetString("_モビプレップ配合内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モフェゾラク」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モフェゾラク() As String
            Get
                Return ResourceManager.GetString("_モフェゾラク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モミアロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モミアロン() As String
            Get
                Return ResourceManager.GetString("_モミアロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モメタゾンフランカルボン酸エステル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モメタゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("_モメタゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モメタゾン点鼻」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モメタゾン点鼻() As String
            Get
                Return ResourceManager.GetString("_モメタゾン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モメロチニブ塩酸塩水和物三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モメロチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_モメロチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モリアミンS注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モリアミンS注() As String
            Get
                Return ResourceManager.GetString("_モリアミンS注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モリデュスタットナトリウム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モリデュスタットナトリウム() As String
            Get
                Return ResourceManager.GetString("_モリデュスタットナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モリプロンF輸液」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モリプロンF輸液() As String
            Get
                Return ResourceManager.GetString("_モリプロンF輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モリヘパミン点滴静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モリヘパミン点滴静注() As String
            Get
                Return ResourceManager.GetString("_モリヘパミン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルダイン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルダイン() As String
            Get
                Return ResourceManager.GetString("_モルダイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルヌピラビル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルヌピラビル() As String
            Get
                Return ResourceManager.GetString("_モルヌピラビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルヒネ塩酸塩三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルヒネ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_モルヒネ塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルヒネ塩酸塩水和物三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルヒネ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_モルヒネ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルヒネ塩酸塩注三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルヒネ塩酸塩注三角() As String
            Get
                Return ResourceManager.GetString("_モルヒネ塩酸塩注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルヒネ硫酸塩三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルヒネ硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_モルヒネ硫酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルヒネ硫酸塩水和物三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルヒネ硫酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_モルヒネ硫酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モルペス三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モルペス三角() As String
            Get
                Return ResourceManager.GetString("_モルペス三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モンタルジー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モンタルジー() As String
            Get
                Return ResourceManager.GetString("_モンタルジー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モンテプラーゼ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モンテプラーゼ() As String
            Get
                Return ResourceManager.GetString("_モンテプラーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モンテルカスト」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モンテルカスト() As String
            Get
                Return ResourceManager.GetString("_モンテルカスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モンテルカストナトリウム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モンテルカストナトリウム() As String
            Get
                Return ResourceManager.GetString("_モンテルカストナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モンブルト」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モンブルト() As String
            Get
                Return ResourceManager.GetString("_モンブルト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「モンロビア」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _モンロビア() As String
            Get
                Return ResourceManager.GetString("_モンロビア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤーズフレックス配合」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤーズフレックス配合() As String
            Get
                Return ResourceManager.GetString("_ヤーズフレックス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤーズ配合」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤーズ配合() As String
            Get
                Return ResourceManager.GetString("_ヤーズ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤーボイ点滴静注三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤーボイ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ヤーボイ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤクゾール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤクゾール() As String
            Get
                Return ResourceManager.GetString("_ヤクゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤクバンテープ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤクバンテープ() As String
            Get
                Return ResourceManager.GetString("_ヤクバンテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤクモソウ益母草」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤクモソウ益母草() As String
            Get
                Return ResourceManager.GetString("_ヤクモソウ益母草", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤケヒョウダニエキス原末」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤケヒョウダニエキス原末() As String
            Get
                Return ResourceManager.GetString("_ヤケヒョウダニエキス原末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤスラミン配合静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤスラミン配合静注() As String
            Get
                Return ResourceManager.GetString("_ヤスラミン配合静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤトリップ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤトリップ() As String
            Get
                Return ResourceManager.GetString("_ヤトリップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤンヤンプラスター」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤンヤンプラスター() As String
            Get
                Return ResourceManager.GetString("_ヤンヤンプラスター", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤンヤンホット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤンヤンホット() As String
            Get
                Return ResourceManager.GetString("_ヤンヤンホット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤンヤン冷パップ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤンヤン冷パップ() As String
            Get
                Return ResourceManager.GetString("_ヤンヤン冷パップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヤンヤン温パップ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヤンヤン温パップ() As String
            Get
                Return ResourceManager.GetString("_ヤンヤン温パップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーエフティ配合三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーエフティ配合三角() As String
            Get
                Return ResourceManager.GetString("_ユーエフティ配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーゼル三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーゼル三角() As String
            Get
                Return ResourceManager.GetString("_ユーゼル三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユートロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユートロン() As String
            Get
                Return ResourceManager.GetString("_ユートロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユートロンユニバーサル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユートロンユニバーサル() As String
            Get
                Return ResourceManager.GetString("_ユートロンユニバーサル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーパスタ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーパスタ() As String
            Get
                Return ResourceManager.GetString("_ユーパスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーパン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーパン() As String
            Get
                Return ResourceManager.GetString("_ユーパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユービット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユービット() As String
            Get
                Return ResourceManager.GetString("_ユービット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユープレスドパ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユープレスドパ() As String
            Get
                Return ResourceManager.GetString("_ユープレスドパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーメトンクリーム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーメトンクリーム() As String
            Get
                Return ResourceManager.GetString("_ユーメトンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーメトン軟膏」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーメトン軟膏() As String
            Get
                Return ResourceManager.GetString("_ユーメトン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーリック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーリック() As String
            Get
                Return ResourceManager.GetString("_ユーリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーロジン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーロジン() As String
            Get
                Return ResourceManager.GetString("_ユーロジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユーワン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユーワン() As String
            Get
                Return ResourceManager.GetString("_ユーワン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユナシン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユナシン() As String
            Get
                Return ResourceManager.GetString("_ユナシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユナシンS静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユナシンS静注() As String
            Get
                Return ResourceManager.GetString("_ユナシンS静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユニコン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユニコン() As String
            Get
                Return ResourceManager.GetString("_ユニコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユニシア配合」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユニシア配合() As String
            Get
                Return ResourceManager.GetString("_ユニシア配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユニタルク胸膜腔内注入用三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユニタルク胸膜腔内注入用三角() As String
            Get
                Return ResourceManager.GetString("_ユニタルク胸膜腔内注入用三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユニツキシン点滴静注三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユニツキシン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ユニツキシン点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユニフィルＬＡ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユニフィルＬＡ() As String
            Get
                Return ResourceManager.GetString("_ユニフィルＬＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユニプロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユニプロン() As String
            Get
                Return ResourceManager.GetString("_ユニプロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユバンシ配合」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユバンシ配合() As String
            Get
                Return ResourceManager.GetString("_ユバンシ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユビデカレノン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユビデカレノン() As String
            Get
                Return ResourceManager.GetString("_ユビデカレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユピテル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユピテル() As String
            Get
                Return ResourceManager.GetString("_ユピテル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユプリズナ点滴静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユプリズナ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ユプリズナ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユベＥ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユベＥ() As String
            Get
                Return ResourceManager.GetString("_ユベＥ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユベＱ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユベＱ() As String
            Get
                Return ResourceManager.GetString("_ユベＱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユベキノン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユベキノン() As String
            Get
                Return ResourceManager.GetString("_ユベキノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユベラ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユベラ() As String
            Get
                Return ResourceManager.GetString("_ユベラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユベラＮ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユベラＮ() As String
            Get
                Return ResourceManager.GetString("_ユベラＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユリーフ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユリーフ() As String
            Get
                Return ResourceManager.GetString("_ユリーフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユリス」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユリス() As String
            Get
                Return ResourceManager.GetString("_ユリス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユリナロン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユリナロン() As String
            Get
                Return ResourceManager.GetString("_ユリナロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユリノーム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユリノーム() As String
            Get
                Return ResourceManager.GetString("_ユリノーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユリモラン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユリモラン() As String
            Get
                Return ResourceManager.GetString("_ユリモラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユリロシン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユリロシン() As String
            Get
                Return ResourceManager.GetString("_ユリロシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ユルトミリス点滴静注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ユルトミリス点滴静注() As String
            Get
                Return ResourceManager.GetString("_ユルトミリス点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウアジール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウアジール() As String
            Get
                Return ResourceManager.GetString("_ヨウアジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウアネート」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウアネート() As String
            Get
                Return ResourceManager.GetString("_ヨウアネート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウギニン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウギニン() As String
            Get
                Return ResourceManager.GetString("_ヨウギニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウコバール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウコバール() As String
            Get
                Return ResourceManager.GetString("_ヨウコバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウジクス」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウジクス() As String
            Get
                Return ResourceManager.GetString("_ヨウジクス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウズレンＧ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウズレンＧ() As String
            Get
                Return ResourceManager.GetString("_ヨウズレンＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウズレンＳ配合」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウズレンＳ配合() As String
            Get
                Return ResourceManager.GetString("_ヨウズレンＳ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウチアゼム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウチアゼム() As String
            Get
                Return ResourceManager.GetString("_ヨウチアゼム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウテチン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウテチン() As String
            Get
                Return ResourceManager.GetString("_ヨウテチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウデルゴット」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウデルゴット() As String
            Get
                Return ResourceManager.GetString("_ヨウデルゴット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウビキノン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウビキノン() As String
            Get
                Return ResourceManager.GetString("_ヨウビキノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウビスケン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウビスケン() As String
            Get
                Return ResourceManager.GetString("_ヨウビスケン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウファナート」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウファナート() As String
            Get
                Return ResourceManager.GetString("_ヨウファナート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウフェナック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウフェナック() As String
            Get
                Return ResourceManager.GetString("_ヨウフェナック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウフェナム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウフェナム() As String
            Get
                Return ResourceManager.GetString("_ヨウフェナム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウフェリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウフェリン() As String
            Get
                Return ResourceManager.GetString("_ヨウフェリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウマチール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウマチール() As String
            Get
                Return ResourceManager.GetString("_ヨウマチール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウメタジン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウメタジン() As String
            Get
                Return ResourceManager.GetString("_ヨウメタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウラーゼＥ配合顆粒」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウラーゼＥ配合顆粒() As String
            Get
                Return ResourceManager.GetString("_ヨウラーゼＥ配合顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウラーゼＦ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウラーゼＦ() As String
            Get
                Return ResourceManager.GetString("_ヨウラーゼＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウラーゼＳ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウラーゼＳ() As String
            Get
                Return ResourceManager.GetString("_ヨウラーゼＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウラクトン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウラクトン() As String
            Get
                Return ResourceManager.GetString("_ヨウラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウリターゼＡ」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウリターゼＡ() As String
            Get
                Return ResourceManager.GetString("_ヨウリターゼＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウリダモール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウリダモール() As String
            Get
                Return ResourceManager.GetString("_ヨウリダモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウレチン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウレチン() As String
            Get
                Return ResourceManager.GetString("_ヨウレチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウレバー」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウレバー() As String
            Get
                Return ResourceManager.GetString("_ヨウレバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウ化オキサピウム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウ化オキサピウム() As String
            Get
                Return ResourceManager.GetString("_ヨウ化オキサピウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウ化カリウム」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウ化カリウム() As String
            Get
                Return ResourceManager.GetString("_ヨウ化カリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウ素」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウ素() As String
            Get
                Return ResourceManager.GetString("_ヨウ素", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨウ素レシチン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨウ素レシチン() As String
            Get
                Return ResourceManager.GetString("_ヨウ素レシチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨーデルＳ糖衣」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨーデルＳ糖衣() As String
            Get
                Return ResourceManager.GetString("_ヨーデルＳ糖衣", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨードグリセリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨードグリセリン() As String
            Get
                Return ResourceManager.GetString("_ヨードグリセリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨードコート」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨードコート() As String
            Get
                Return ResourceManager.GetString("_ヨードコート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨーピス」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨーピス() As String
            Get
                Return ResourceManager.GetString("_ヨーピス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨーヤクール」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨーヤクール() As String
            Get
                Return ResourceManager.GetString("_ヨーヤクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨクイニントウ薏苡仁湯」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨクイニントウ薏苡仁湯() As String
            Get
                Return ResourceManager.GetString("_ヨクイニントウ薏苡仁湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨクイニン薏苡仁」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨクイニン薏苡仁() As String
            Get
                Return ResourceManager.GetString("_ヨクイニン薏苡仁", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨクカンサンカチンヒハンゲ抑肝散加陳皮半夏」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨクカンサンカチンヒハンゲ抑肝散加陳皮半夏() As String
            Get
                Return ResourceManager.GetString("_ヨクカンサンカチンヒハンゲ抑肝散加陳皮半夏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨクカンサン抑肝散」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨクカンサン抑肝散() As String
            Get
                Return ResourceManager.GetString("_ヨクカンサン抑肝散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨシダゲル」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨシダゲル() As String
            Get
                Return ResourceManager.GetString("_ヨシダゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨシピリン」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨシピリン() As String
            Get
                Return ResourceManager.GetString("_ヨシピリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ヨンデリス点滴静注三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ヨンデリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ヨンデリス点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ライアットMIBGI131静注三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ライアットMIBGI131静注三角() As String
            Get
                Return ResourceManager.GetString("_ライアットMIBGI131静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ライザケア輸液三角」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ライザケア輸液三角() As String
            Get
                Return ResourceManager.GetString("_ライザケア輸液三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ライセルテック」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ライセルテック() As String
            Get
                Return ResourceManager.GetString("_ライセルテック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  「ライゾデグ配合注」に類似した型指定のないリソースを検索します。
        '''</summary>
        Friend ReadOnly Property _ライゾデグ配合注() As String
            Get
                Return ResourceManager.GetString("_ライゾデグ配合注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
