Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ダオニール() As String
            Get
                Return ResourceManager.GetString("_ダオニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タオンクリーム() As String
            Get
                Return ResourceManager.GetString("_タオンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タオンゲル() As String
            Get
                Return ResourceManager.GetString("_タオンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タオン外用液() As String
            Get
                Return ResourceManager.GetString("_タオン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカタゲル() As String
            Get
                Return ResourceManager.GetString("_タカタゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカヂアスターゼ() As String
            Get
                Return ResourceManager.GetString("_タカヂアスターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカナルミン() As String
            Get
                Return ResourceManager.GetString("_タカナルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカプレックス() As String
            Get
                Return ResourceManager.GetString("_タカプレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカプレックス配合() As String
            Get
                Return ResourceManager.GetString("_タカプレックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカベタン() As String
            Get
                Return ResourceManager.GetString("_タカベタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカベンス() As String
            Get
                Return ResourceManager.GetString("_タカベンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカミジン() As String
            Get
                Return ResourceManager.GetString("_タカミジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タガメット() As String
            Get
                Return ResourceManager.GetString("_タガメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タガメット注() As String
            Get
                Return ResourceManager.GetString("_タガメット注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカルシトール() As String
            Get
                Return ResourceManager.GetString("_タカルシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカルシトール水和物() As String
            Get
                Return ResourceManager.GetString("_タカルシトール水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タカルシトール軟膏() As String
            Get
                Return ResourceManager.GetString("_タカルシトール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダカルバジン注三角() As String
            Get
                Return ResourceManager.GetString("_ダカルバジン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タキソール注三角() As String
            Get
                Return ResourceManager.GetString("_タキソール注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タキソテール点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_タキソテール点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タクザイロ皮下注() As String
            Get
                Return ResourceManager.GetString("_タクザイロ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タクシャ沢瀉() As String
            Get
                Return ResourceManager.GetString("_タクシャ沢瀉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダクチラン() As String
            Get
                Return ResourceManager.GetString("_ダクチラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダクチル() As String
            Get
                Return ResourceManager.GetString("_ダクチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダクラタスビル塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ダクラタスビル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タグリッソ三角() As String
            Get
                Return ResourceManager.GetString("_タグリッソ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダクルインザ() As String
            Get
                Return ResourceManager.GetString("_ダクルインザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タクロリムス() As String
            Get
                Return ResourceManager.GetString("_タクロリムス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タクロリムス水和物() As String
            Get
                Return ResourceManager.GetString("_タクロリムス水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タクロリムス軟膏() As String
            Get
                Return ResourceManager.GetString("_タクロリムス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タケキャブ() As String
            Get
                Return ResourceManager.GetString("_タケキャブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タケプロン() As String
            Get
                Return ResourceManager.GetString("_タケプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タケプロン静注() As String
            Get
                Return ResourceManager.GetString("_タケプロン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タケルダ配合() As String
            Get
                Return ResourceManager.GetString("_タケルダ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タコシール組織接着用シート() As String
            Get
                Return ResourceManager.GetString("_タコシール組織接着用シート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダコミチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ダコミチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダサチニブ三角() As String
            Get
                Return ResourceManager.GetString("_ダサチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダサチニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("_ダサチニブ水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タシグナ三角() As String
            Get
                Return ResourceManager.GetString("_タシグナ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タジン() As String
            Get
                Return ResourceManager.GetString("_タジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タスオミン三角() As String
            Get
                Return ResourceManager.GetString("_タスオミン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タスフィゴ三角() As String
            Get
                Return ResourceManager.GetString("_タスフィゴ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タズベリク三角() As String
            Get
                Return ResourceManager.GetString("_タズベリク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タスモリン() As String
            Get
                Return ResourceManager.GetString("_タスモリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タスルグラチニブコハク酸塩三角() As String
            Get
                Return ResourceManager.GetString("_タスルグラチニブコハク酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タゼメトスタット臭化水素酸塩三角() As String
            Get
                Return ResourceManager.GetString("_タゼメトスタット臭化水素酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タダラフィル() As String
            Get
                Return ResourceManager.GetString("_タダラフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タチオン() As String
            Get
                Return ResourceManager.GetString("_タチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タチオン注射用() As String
            Get
                Return ResourceManager.GetString("_タチオン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タチオン点眼用() As String
            Get
                Return ResourceManager.GetString("_タチオン点眼用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タックミント() As String
            Get
                Return ResourceManager.GetString("_タックミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツジピン() As String
            Get
                Return ResourceManager.GetString("_タツジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツゾシン() As String
            Get
                Return ResourceManager.GetString("_タツゾシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タッチロンテープ() As String
            Get
                Return ResourceManager.GetString("_タッチロンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タッチロンパップ() As String
            Get
                Return ResourceManager.GetString("_タッチロンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダットリール() As String
            Get
                Return ResourceManager.GetString("_ダットリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツピルジン() As String
            Get
                Return ResourceManager.GetString("_タツピルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツプラミン() As String
            Get
                Return ResourceManager.GetString("_タツプラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツミキシン() As String
            Get
                Return ResourceManager.GetString("_タツミキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツモール() As String
            Get
                Return ResourceManager.GetString("_タツモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タツレキシン() As String
            Get
                Return ResourceManager.GetString("_タツレキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダナゾール() As String
            Get
                Return ResourceManager.GetString("_ダナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タナドーパ() As String
            Get
                Return ResourceManager.GetString("_タナドーパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タナトリル() As String
            Get
                Return ResourceManager.GetString("_タナトリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダナパロイドナトリウム() As String
            Get
                Return ResourceManager.GetString("_ダナパロイドナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダニコパン() As String
            Get
                Return ResourceManager.GetString("_ダニコパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダパグリフロジンプロピレングリコール() As String
            Get
                Return ResourceManager.GetString("_ダパグリフロジンプロピレングリコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タバリス() As String
            Get
                Return ResourceManager.GetString("_タバリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダビガトランエテキシラートメタンスルホン酸塩() As String
            Get
                Return ResourceManager.GetString("_ダビガトランエテキシラートメタンスルホン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タピゾール() As String
            Get
                Return ResourceManager.GetString("_タピゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タピナロフ() As String
            Get
                Return ResourceManager.GetString("_タピナロフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タビロン() As String
            Get
                Return ResourceManager.GetString("_タビロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タファミジス() As String
            Get
                Return ResourceManager.GetString("_タファミジス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タファミジスメグルミン() As String
            Get
                Return ResourceManager.GetString("_タファミジスメグルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タフィンラー三角() As String
            Get
                Return ResourceManager.GetString("_タフィンラー三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダフクリア() As String
            Get
                Return ResourceManager.GetString("_ダフクリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タプコム配合点眼() As String
            Get
                Return ResourceManager.GetString("_タプコム配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タフチモ配合点眼() As String
            Get
                Return ResourceManager.GetString("_タフチモ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダプトマイシン静注() As String
            Get
                Return ResourceManager.GetString("_ダプトマイシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タブネオス() As String
            Get
                Return ResourceManager.GetString("_タブネオス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タフマックＥ配合() As String
            Get
                Return ResourceManager.GetString("_タフマックＥ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダブラフェニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ダブラフェニブメシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タフルプロスト() As String
            Get
                Return ResourceManager.GetString("_タフルプロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タフルプロストチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_タフルプロストチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タフルプロスト点眼() As String
            Get
                Return ResourceManager.GetString("_タフルプロスト点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タブレクタ三角() As String
            Get
                Return ResourceManager.GetString("_タブレクタ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タプロス点眼() As String
            Get
                Return ResourceManager.GetString("_タプロス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダプロデュスタット() As String
            Get
                Return ResourceManager.GetString("_ダプロデュスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タベジール() As String
            Get
                Return ResourceManager.GetString("_タベジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タペンタドール塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_タペンタドール塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タペンタ三角() As String
            Get
                Return ResourceManager.GetString("_タペンタ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タミバロテン三角() As String
            Get
                Return ResourceManager.GetString("_タミバロテン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タミフル() As String
            Get
                Return ResourceManager.GetString("_タミフル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タムスロシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_タムスロシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タムスロン() As String
            Get
                Return ResourceManager.GetString("_タムスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダムゼール() As String
            Get
                Return ResourceManager.GetString("_ダムゼール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タモキシフェンクエン酸塩三角() As String
            Get
                Return ResourceManager.GetString("_タモキシフェンクエン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タモキシフェン三角() As String
            Get
                Return ResourceManager.GetString("_タモキシフェン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダモクトコグアルファペゴル() As String
            Get
                Return ResourceManager.GetString("_ダモクトコグアルファペゴル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラキューロ配合皮下注三角() As String
            Get
                Return ResourceManager.GetString("_ダラキューロ配合皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラザレックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ダラザレックス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラシン() As String
            Get
                Return ResourceManager.GetString("_ダラシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラシンS注() As String
            Get
                Return ResourceManager.GetString("_ダラシンS注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラシンＴゲル() As String
            Get
                Return ResourceManager.GetString("_ダラシンＴゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タラゾパリブトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_タラゾパリブトシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラツムマブボルヒアルロニダーゼ_アルファ三角() As String
            Get
                Return ResourceManager.GetString("_ダラツムマブボルヒアルロニダーゼ_アルファ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダラツムマブ三角() As String
            Get
                Return ResourceManager.GetString("_ダラツムマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タラポルフィンナトリウム三角() As String
            Get
                Return ResourceManager.GetString("_タラポルフィンナトリウム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリージェ() As String
            Get
                Return ResourceManager.GetString("_タリージェ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリオン() As String
            Get
                Return ResourceManager.GetString("_タリオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_タリキサシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリザート() As String
            Get
                Return ResourceManager.GetString("_タリザート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリザート点眼() As String
            Get
                Return ResourceManager.GetString("_タリザート点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリザート耳科用() As String
            Get
                Return ResourceManager.GetString("_タリザート耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダリドレキサント塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ダリドレキサント塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダリナパルシン三角() As String
            Get
                Return ResourceManager.GetString("_ダリナパルシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリビッド() As String
            Get
                Return ResourceManager.GetString("_タリビッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリビット点眼() As String
            Get
                Return ResourceManager.GetString("_タリビット点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリビット眼() As String
            Get
                Return ResourceManager.GetString("_タリビット眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリビッド耳科用() As String
            Get
                Return ResourceManager.GetString("_タリビッド耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリフロン() As String
            Get
                Return ResourceManager.GetString("_タリフロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリフロン点眼() As String
            Get
                Return ResourceManager.GetString("_タリフロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリペキソール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_タリペキソール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タリムス点眼() As String
            Get
                Return ResourceManager.GetString("_タリムス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タルグレチン三角() As String
            Get
                Return ResourceManager.GetString("_タルグレチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タルセバ三角() As String
            Get
                Return ResourceManager.GetString("_タルセバ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルダノン() As String
            Get
                Return ResourceManager.GetString("_ダルダノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タルチレリン() As String
            Get
                Return ResourceManager.GetString("_タルチレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タルチレリン水和物() As String
            Get
                Return ResourceManager.GetString("_タルチレリン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルテパリンNa静注() As String
            Get
                Return ResourceManager.GetString("_ダルテパリンNa静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルテパリンナトリウム() As String
            Get
                Return ResourceManager.GetString("_ダルテパリンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルナビルエタノール付加物() As String
            Get
                Return ResourceManager.GetString("_ダルナビルエタノール付加物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルビアス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ダルビアス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルベポエチンアルファ注() As String
            Get
                Return ResourceManager.GetString("_ダルベポエチンアルファ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タルメア軟膏() As String
            Get
                Return ResourceManager.GetString("_タルメア軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダルメート() As String
            Get
                Return ResourceManager.GetString("_ダルメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タルロング() As String
            Get
                Return ResourceManager.GetString("_タルロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダレン() As String
            Get
                Return ResourceManager.GetString("_ダレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダロルタミド三角() As String
            Get
                Return ResourceManager.GetString("_ダロルタミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダンスール() As String
            Get
                Return ResourceManager.GetString("_ダンスール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンタリック() As String
            Get
                Return ResourceManager.GetString("_タンタリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンチパン配合() As String
            Get
                Return ResourceManager.GetString("_タンチパン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンドスピロンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_タンドスピロンクエン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダントリウム() As String
            Get
                Return ResourceManager.GetString("_ダントリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダントリウム静注用() As String
            Get
                Return ResourceManager.GetString("_ダントリウム静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダントロレンナトリウム() As String
            Get
                Return ResourceManager.GetString("_ダントロレンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ダントロレンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_ダントロレンナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンナルビン() As String
            Get
                Return ResourceManager.GetString("_タンナルビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンニン酸アルブミン() As String
            Get
                Return ResourceManager.GetString("_タンニン酸アルブミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンニン酸アルブミンＯＹ() As String
            Get
                Return ResourceManager.GetString("_タンニン酸アルブミンＯＹ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンボコール() As String
            Get
                Return ResourceManager.GetString("_タンボコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _タンボコール静注() As String
            Get
                Return ResourceManager.GetString("_タンボコール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアトン() As String
            Get
                Return ResourceManager.GetString("_チアトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアパストン() As String
            Get
                Return ResourceManager.GetString("_チアパストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアブート点眼() As String
            Get
                Return ResourceManager.GetString("_チアブート点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアプリド() As String
            Get
                Return ResourceManager.GetString("_チアプリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアプリド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_チアプリド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアプリム() As String
            Get
                Return ResourceManager.GetString("_チアプリム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアプロフェン酸() As String
            Get
                Return ResourceManager.GetString("_チアプロフェン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヂアベトース() As String
            Get
                Return ResourceManager.GetString("_ヂアベトース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアマゾール() As String
            Get
                Return ResourceManager.GetString("_チアマゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヂアミトール() As String
            Get
                Return ResourceManager.GetString("_ヂアミトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアミラールナトリウム注射用() As String
            Get
                Return ResourceManager.GetString("_チアミラールナトリウム注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアミンジスルフィド() As String
            Get
                Return ResourceManager.GetString("_チアミンジスルフィド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアミン塩化物塩酸塩アスコルビン酸() As String
            Get
                Return ResourceManager.GetString("_チアミン塩化物塩酸塩アスコルビン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアミン塩化物塩酸塩ニコチン酸アミド() As String
            Get
                Return ResourceManager.GetString("_チアミン塩化物塩酸塩ニコチン酸アミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアミン塩化物塩酸塩散() As String
            Get
                Return ResourceManager.GetString("_チアミン塩化物塩酸塩散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアミン塩化物塩酸塩注() As String
            Get
                Return ResourceManager.GetString("_チアミン塩化物塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアメロン() As String
            Get
                Return ResourceManager.GetString("_チアメロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアラミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("_チアラミド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアラリード() As String
            Get
                Return ResourceManager.GetString("_チアラリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チアリール() As String
            Get
                Return ResourceManager.GetString("_チアリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チーカプト() As String
            Get
                Return ResourceManager.GetString("_チーカプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チウラジール() As String
            Get
                Return ResourceManager.GetString("_チウラジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チエクール点滴用() As String
            Get
                Return ResourceManager.GetString("_チエクール点滴用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チエナム注() As String
            Get
                Return ResourceManager.GetString("_チエナム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオガム() As String
            Get
                Return ResourceManager.GetString("_チオガム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオキネート() As String
            Get
                Return ResourceManager.GetString("_チオキネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオグール() As String
            Get
                Return ResourceManager.GetString("_チオグール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオクト酸注() As String
            Get
                Return ResourceManager.GetString("_チオクト酸注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオスター() As String
            Get
                Return ResourceManager.GetString("_チオスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオスターゼ() As String
            Get
                Return ResourceManager.GetString("_チオスターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオスペン() As String
            Get
                Return ResourceManager.GetString("_チオスペン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオデニン() As String
            Get
                Return ResourceManager.GetString("_チオデニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオテパ_三角() As String
            Get
                Return ResourceManager.GetString("_チオテパ_三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオデロン() As String
            Get
                Return ResourceManager.GetString("_チオデロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオデロン三角() As String
            Get
                Return ResourceManager.GetString("_チオデロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオトロピウム臭化物水和物() As String
            Get
                Return ResourceManager.GetString("_チオトロピウム臭化物水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオプロニン() As String
            Get
                Return ResourceManager.GetString("_チオプロニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオペンタールナトリウム注射用() As String
            Get
                Return ResourceManager.GetString("_チオペンタールナトリウム注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオラ() As String
            Get
                Return ResourceManager.GetString("_チオラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオレスチン三角() As String
            Get
                Return ResourceManager.GetString("_チオレスチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チオ硫酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_チオ硫酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チカグレロル() As String
            Get
                Return ResourceManager.GetString("_チカグレロル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チガソン() As String
            Get
                Return ResourceManager.GetString("_チガソン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チカタレン() As String
            Get
                Return ResourceManager.GetString("_チカタレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チキサゲビマブシルガビマブ() As String
            Get
                Return ResourceManager.GetString("_チキサゲビマブシルガビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チキジウム臭化物() As String
            Get
                Return ResourceManager.GetString("_チキジウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チクジョウンタントウ竹筎温胆湯() As String
            Get
                Return ResourceManager.GetString("_チクジョウンタントウ竹筎温胆湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チクジョ竹筎() As String
            Get
                Return ResourceManager.GetString("_チクジョ竹筎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チクピロン() As String
            Get
                Return ResourceManager.GetString("_チクピロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チクロピジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_チクロピジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チゲサイクリン() As String
            Get
                Return ResourceManager.GetString("_チゲサイクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チコカロール() As String
            Get
                Return ResourceManager.GetString("_チコカロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チザニジン() As String
            Get
                Return ResourceManager.GetString("_チザニジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チザニジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_チザニジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チザニン() As String
            Get
                Return ResourceManager.GetString("_チザニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チザネリン() As String
            Get
                Return ResourceManager.GetString("_チザネリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チザノン() As String
            Get
                Return ResourceManager.GetString("_チザノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チスタニン() As String
            Get
                Return ResourceManager.GetString("_チスタニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チスタニン糖衣() As String
            Get
                Return ResourceManager.GetString("_チスタニン糖衣", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チスタメット() As String
            Get
                Return ResourceManager.GetString("_チスタメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チスタロール() As String
            Get
                Return ResourceManager.GetString("_チスタロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チスボン() As String
            Get
                Return ResourceManager.GetString("_チスボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヂダボクイッポウ治打撲一方() As String
            Get
                Return ResourceManager.GetString("_ヂダボクイッポウ治打撲一方", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ヂヅソウイッポウ治頭瘡一方() As String
            Get
                Return ResourceManager.GetString("_ヂヅソウイッポウ治頭瘡一方", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チトゾール注用() As String
            Get
                Return ResourceManager.GetString("_チトゾール注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チニダゾール() As String
            Get
                Return ResourceManager.GetString("_チニダゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チニダゾール膣錠() As String
            Get
                Return ResourceManager.GetString("_チニダゾール膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チノ() As String
            Get
                Return ResourceManager.GetString("_チノ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チバセン() As String
            Get
                Return ResourceManager.GetString("_チバセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チフス菌Vi多糖体() As String
            Get
                Return ResourceManager.GetString("_チフス菌Vi多糖体", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チペピジンヒベンズ酸塩() As String
            Get
                Return ResourceManager.GetString("_チペピジンヒベンズ酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チボリン() As String
            Get
                Return ResourceManager.GetString("_チボリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _チマバック点眼() As String
            Get
                Return ResourceManager.GetString("_チマバック点眼", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
