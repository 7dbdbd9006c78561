Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  イブＡ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブＡ錠() As String
            Get
                Return ResourceManager.GetString("イブＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イブＡ錠ＥＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブＡ錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("イブＡ錠ＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イブクイック頭痛薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブクイック頭痛薬() As String
            Get
                Return ResourceManager.GetString("イブクイック頭痛薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イブクイック頭痛薬ＤＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブクイック頭痛薬ＤＸ() As String
            Get
                Return ResourceManager.GetString("イブクイック頭痛薬ＤＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イブトレックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブトレックス() As String
            Get
                Return ResourceManager.GetString("イブトレックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イブプロフェンソフトカプセル２００キョーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブプロフェンソフトカプセル２００キョーワ() As String
            Get
                Return ResourceManager.GetString("イブプロフェンソフトカプセル２００キョーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イブメルト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イブメルト() As String
            Get
                Return ResourceManager.GetString("イブメルト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イボコロリ内服錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イボコロリ内服錠() As String
            Get
                Return ResourceManager.GetString("イボコロリ内服錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イララック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イララック() As String
            Get
                Return ResourceManager.GetString("イララック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  インテタームＩＢ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property インテタームＩＢ() As String
            Get
                Return ResourceManager.GetString("インテタームＩＢ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  イントウェル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イントウェル() As String
            Get
                Return ResourceManager.GetString("イントウェル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウィズワンα に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウィズワンα() As String
            Get
                Return ResourceManager.GetString("ウィズワンα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウィズワンエル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウィズワンエル() As String
            Get
                Return ResourceManager.GetString("ウィズワンエル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウィズワンプラス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウィズワンプラス() As String
            Get
                Return ResourceManager.GetString("ウィズワンプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヴィックスヴェポラップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヴィックスヴェポラップ() As String
            Get
                Return ResourceManager.GetString("ヴィックスヴェポラップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ヴィックスメディケイテッドドロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヴィックスメディケイテッドドロップ() As String
            Get
                Return ResourceManager.GetString("ヴィックスメディケイテッドドロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウイルクエストＩＰａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウイルクエストＩＰａ() As String
            Get
                Return ResourceManager.GetString("ウイルクエストＩＰａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウエストンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウエストンＳ() As String
            Get
                Return ResourceManager.GetString("ウエストンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウエストンサラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウエストンサラ() As String
            Get
                Return ResourceManager.GetString("ウエストンサラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウエストンピンク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウエストンピンク() As String
            Get
                Return ResourceManager.GetString("ウエストンピンク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ウット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ウット() As String
            Get
                Return ResourceManager.GetString("ウット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エアスロートニスキャップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エアスロートニスキャップ() As String
            Get
                Return ResourceManager.GetString("エアスロートニスキャップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エアミットサットＦ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エアミットサットＦ() As String
            Get
                Return ResourceManager.GetString("エアミットサットＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エーアイプレミアム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エーアイプレミアム() As String
            Get
                Return ResourceManager.GetString("エーアイプレミアム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エキセドリンＡ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エキセドリンＡ錠() As String
            Get
                Return ResourceManager.GetString("エキセドリンＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エキセドリンＬＯＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エキセドリンＬＯＸ() As String
            Get
                Return ResourceManager.GetString("エキセドリンＬＯＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エキセドリンカプセル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エキセドリンカプセル() As String
            Get
                Return ResourceManager.GetString("エキセドリンカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エキセドリンプラスＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エキセドリンプラスＳ() As String
            Get
                Return ResourceManager.GetString("エキセドリンプラスＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エクトール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エクトール() As String
            Get
                Return ResourceManager.GetString("エクトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エクトールＤＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エクトールＤＸ() As String
            Get
                Return ResourceManager.GetString("エクトールＤＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エクトール赤玉 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エクトール赤玉() As String
            Get
                Return ResourceManager.GetString("エクトール赤玉", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エクドランＩＢ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エクドランＩＢ錠() As String
            Get
                Return ResourceManager.GetString("エクドランＩＢ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスエスブロン液Ｌ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスエスブロン液Ｌ() As String
            Get
                Return ResourceManager.GetString("エスエスブロン液Ｌ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスエスブロン錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスエスブロン錠() As String
            Get
                Return ResourceManager.GetString("エスエスブロン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスエス胃腸顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスエス胃腸顆粒() As String
            Get
                Return ResourceManager.GetString("エスエス胃腸顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスカップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスカップ() As String
            Get
                Return ResourceManager.GetString("エスカップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスカップＣ１０００ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスカップＣ１０００() As String
            Get
                Return ResourceManager.GetString("エスカップＣ１０００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスカップＥ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスカップＥ() As String
            Get
                Return ResourceManager.GetString("エスカップＥ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックＥＶＥ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックＥＶＥ錠() As String
            Get
                Return ResourceManager.GetString("エスタックＥＶＥ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックＧＴ有核 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックＧＴ有核() As String
            Get
                Return ResourceManager.GetString("エスタックＧＴ有核", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックイブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックイブ() As String
            Get
                Return ResourceManager.GetString("エスタックイブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックイブＦＴ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックイブＦＴ() As String
            Get
                Return ResourceManager.GetString("エスタックイブＦＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックイブＮＴ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックイブＮＴ() As String
            Get
                Return ResourceManager.GetString("エスタックイブＮＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックイブファイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックイブファイン() As String
            Get
                Return ResourceManager.GetString("エスタックイブファイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックイブファインＥＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックイブファインＥＸ() As String
            Get
                Return ResourceManager.GetString("エスタックイブファインＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックゴールドＡ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックゴールドＡ錠() As String
            Get
                Return ResourceManager.GetString("エスタックゴールドＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタックゴールド顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタックゴールド顆粒() As String
            Get
                Return ResourceManager.GetString("エスタックゴールド顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタック滋養液ＳＩＩＩ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタック滋養液ＳＩＩＩ() As String
            Get
                Return ResourceManager.GetString("エスタック滋養液ＳＩＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタック滋養液ＶＣ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタック滋養液ＶＣ() As String
            Get
                Return ResourceManager.GetString("エスタック滋養液ＶＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタック総合感冒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタック総合感冒() As String
            Get
                Return ResourceManager.GetString("エスタック総合感冒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタック鼻炎カプセル１２ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタック鼻炎カプセル１２() As String
            Get
                Return ResourceManager.GetString("エスタック鼻炎カプセル１２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタック鼻炎ソフトニスキャップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタック鼻炎ソフトニスキャップ() As String
            Get
                Return ResourceManager.GetString("エスタック鼻炎ソフトニスキャップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタロンモカ１２ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタロンモカ１２() As String
            Get
                Return ResourceManager.GetString("エスタロンモカ１２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタロンモカ内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタロンモカ内服液() As String
            Get
                Return ResourceManager.GetString("エスタロンモカ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスタロンモカ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスタロンモカ錠() As String
            Get
                Return ResourceManager.GetString("エスタロンモカ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスファイトゴールド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスファイトゴールド() As String
            Get
                Return ResourceManager.GetString("エスファイトゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスファイトゴールドＤＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスファイトゴールドＤＸ() As String
            Get
                Return ResourceManager.GetString("エスファイトゴールドＤＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エスファイトゴールドエース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エスファイトゴールドエース() As String
            Get
                Return ResourceManager.GetString("エスファイトゴールドエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エナジー睡眠改善薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エナジー睡眠改善薬() As String
            Get
                Return ResourceManager.GetString("エナジー睡眠改善薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エバステルＡＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エバステルＡＬ() As String
            Get
                Return ResourceManager.GetString("エバステルＡＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エパデールＴ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エパデールＴ() As String
            Get
                Return ResourceManager.GetString("エパデールＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エバユーススリムＦ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エバユーススリムＦ() As String
            Get
                Return ResourceManager.GetString("エバユーススリムＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エバユースホワイトＥＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エバユースホワイトＥＸ() As String
            Get
                Return ResourceManager.GetString("エバユースホワイトＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エビオス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エビオス錠() As String
            Get
                Return ResourceManager.GetString("エビオス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エフコート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エフコート() As String
            Get
                Return ResourceManager.GetString("エフコート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  エルペインコーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property エルペインコーワ() As String
            Get
                Return ResourceManager.GetString("エルペインコーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  オイルデル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property オイルデル() As String
            Get
                Return ResourceManager.GetString("オイルデル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  オートノーピン錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property オートノーピン錠() As String
            Get
                Return ResourceManager.GetString("オートノーピン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  オシリア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property オシリア() As String
            Get
                Return ResourceManager.GetString("オシリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  オノフェ口内炎軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property オノフェ口内炎軟膏() As String
            Get
                Return ResourceManager.GetString("オノフェ口内炎軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  オピス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property オピス錠() As String
            Get
                Return ResourceManager.GetString("オピス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  カーフェソフト錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カーフェソフト錠() As String
            Get
                Return ResourceManager.GetString("カーフェソフト錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンＬＴカプセル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンＬＴカプセル() As String
            Get
                Return ResourceManager.GetString("カイゲンＬＴカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンかぜシロップ小児用Ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンかぜシロップ小児用Ｓ() As String
            Get
                Return ResourceManager.GetString("カイゲンかぜシロップ小児用Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンかぜ内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンかぜ内服液() As String
            Get
                Return ResourceManager.GetString("カイゲンかぜ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンゴールドカリュー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンゴールドカリュー() As String
            Get
                Return ResourceManager.GetString("カイゲンゴールドカリュー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンこどもシロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンこどもシロップ() As String
            Get
                Return ResourceManager.GetString("カイゲンこどもシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンせき止め液Ｗ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンせき止め液Ｗ() As String
            Get
                Return ResourceManager.GetString("カイゲンせき止め液Ｗ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲンパックＩＢ顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲンパックＩＢ顆粒() As String
            Get
                Return ResourceManager.GetString("カイゲンパックＩＢ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲン咳止錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲン咳止錠() As String
            Get
                Return ResourceManager.GetString("カイゲン咳止錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲン感冒錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲン感冒錠() As String
            Get
                Return ResourceManager.GetString("カイゲン感冒錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲン顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲン顆粒() As String
            Get
                Return ResourceManager.GetString("カイゲン顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイゲン鼻炎カプセル１２ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイゲン鼻炎カプセル１２() As String
            Get
                Return ResourceManager.GetString("カイゲン鼻炎カプセル１２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイテキＩＰ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイテキＩＰ錠() As String
            Get
                Return ResourceManager.GetString("カイテキＩＰ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイテキＺプラス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイテキＺプラス() As String
            Get
                Return ResourceManager.GetString("カイテキＺプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイテキＺプラスＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイテキＺプラスＡ() As String
            Get
                Return ResourceManager.GetString("カイテキＺプラスＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイプレン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイプレン() As String
            Get
                Return ResourceManager.GetString("カイプレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイベールＣ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイベールＣ() As String
            Get
                Return ResourceManager.GetString("カイベールＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイベールアロエプラス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイベールアロエプラス() As String
            Get
                Return ResourceManager.GetString("カイベールアロエプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイホー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイホー() As String
            Get
                Return ResourceManager.GetString("カイホー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カイミール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カイミール() As String
            Get
                Return ResourceManager.GetString("カイミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナール() As String
            Get
                Return ResourceManager.GetString("カコナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナール２ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナール２() As String
            Get
                Return ResourceManager.GetString("カコナール２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナール２Ｖ顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナール２Ｖ顆粒() As String
            Get
                Return ResourceManager.GetString("カコナール２Ｖ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナール２はちみつジンジャーフレーバー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナール２はちみつジンジャーフレーバー() As String
            Get
                Return ResourceManager.GetString("カコナール２はちみつジンジャーフレーバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナール２葛根湯顆粒満量処方 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナール２葛根湯顆粒満量処方() As String
            Get
                Return ResourceManager.GetString("カコナール２葛根湯顆粒満量処方", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナールかぜパップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナールかぜパップ() As String
            Get
                Return ResourceManager.GetString("カコナールかぜパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナールカゼブロックＵＰ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナールカゼブロックＵＰ錠() As String
            Get
                Return ResourceManager.GetString("カコナールカゼブロックＵＰ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナールゴールドＵＰ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナールゴールドＵＰ錠() As String
            Get
                Return ResourceManager.GetString("カコナールゴールドＵＰ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナールこどもかぜシロップａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナールこどもかぜシロップａ() As String
            Get
                Return ResourceManager.GetString("カコナールこどもかぜシロップａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カコナールこどもかぜパップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カコナールこどもかぜパップ() As String
            Get
                Return ResourceManager.GetString("カコナールこどもかぜパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ガスター１０ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ガスター１０() As String
            Get
                Return ResourceManager.GetString("ガスター１０", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ガスター１０Ｓ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ガスター１０Ｓ錠() As String
            Get
                Return ResourceManager.GetString("ガスター１０Ｓ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ガスター１０内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ガスター１０内服液() As String
            Get
                Return ResourceManager.GetString("ガスター１０内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ガストール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ガストール() As String
            Get
                Return ResourceManager.GetString("ガストール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ガストールアクティブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ガストールアクティブ() As String
            Get
                Return ResourceManager.GetString("ガストールアクティブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ガスピタンａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ガスピタンａ() As String
            Get
                Return ResourceManager.GetString("ガスピタンａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カゼコール内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カゼコール内服液() As String
            Get
                Return ResourceManager.GetString("カゼコール内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カタセ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カタセ錠() As String
            Get
                Return ResourceManager.GetString("カタセ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カタセ錠Ａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カタセ錠Ａ() As String
            Get
                Return ResourceManager.GetString("カタセ錠Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カタセ錠Ｄ３ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カタセ錠Ｄ３() As String
            Get
                Return ResourceManager.GetString("カタセ錠Ｄ３", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カツリュウゴールド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カツリュウゴールド() As String
            Get
                Return ResourceManager.GetString("カツリュウゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カツリュウロイヤル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カツリュウロイヤル() As String
            Get
                Return ResourceManager.GetString("カツリュウロイヤル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カナコＳＰ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カナコＳＰ() As String
            Get
                Return ResourceManager.GetString("カナコＳＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カフェクール２００ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カフェクール２００() As String
            Get
                Return ResourceManager.GetString("カフェクール２００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カフェクール５００ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カフェクール５００() As String
            Get
                Return ResourceManager.GetString("カフェクール５００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カフェロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カフェロップ() As String
            Get
                Return ResourceManager.GetString("カフェロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カルシウムＬ錠クニヒロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カルシウムＬ錠クニヒロ() As String
            Get
                Return ResourceManager.GetString("カルシウムＬ錠クニヒロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カルミン頭痛歯痛 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カルミン頭痛歯痛() As String
            Get
                Return ResourceManager.GetString("カルミン頭痛歯痛", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カルリラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カルリラ() As String
            Get
                Return ResourceManager.GetString("カルリラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カローミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カローミン() As String
            Get
                Return ResourceManager.GetString("カローミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カワイ肝油ドロップＣ２０ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カワイ肝油ドロップＣ２０() As String
            Get
                Return ResourceManager.GetString("カワイ肝油ドロップＣ２０", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カワイ肝油ドロップＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カワイ肝油ドロップＳ() As String
            Get
                Return ResourceManager.GetString("カワイ肝油ドロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カンピオーネα に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カンピオーネα() As String
            Get
                Return ResourceManager.GetString("カンピオーネα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  カンポアズマ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property カンポアズマ() As String
            Get
                Return ResourceManager.GetString("カンポアズマ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キオフィーバ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キオフィーバ() As String
            Get
                Return ResourceManager.GetString("キオフィーバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キオリトル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キオリトル() As String
            Get
                Return ResourceManager.GetString("キオリトル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キクヒラル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キクヒラル() As String
            Get
                Return ResourceManager.GetString("キクヒラル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キクマルキン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キクマルキン() As String
            Get
                Return ResourceManager.GetString("キクマルキン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キッズバファリンかぜシロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キッズバファリンかぜシロップ() As String
            Get
                Return ResourceManager.GetString("キッズバファリンかぜシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キッズバファリンシロップＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キッズバファリンシロップＳ() As String
            Get
                Return ResourceManager.GetString("キッズバファリンシロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キッズバファリンせきどめシロップＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キッズバファリンせきどめシロップＳ() As String
            Get
                Return ResourceManager.GetString("キッズバファリンせきどめシロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キッズバファリン鼻炎シロップＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キッズバファリン鼻炎シロップＳ() As String
            Get
                Return ResourceManager.GetString("キッズバファリン鼻炎シロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キミエホワイト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キミエホワイト() As String
            Get
                Return ResourceManager.GetString("キミエホワイト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キャベジンコーワα に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キャベジンコーワα() As String
            Get
                Return ResourceManager.GetString("キャベジンコーワα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キャベジンコーワ細粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キャベジンコーワ細粒() As String
            Get
                Return ResourceManager.GetString("キャベジンコーワ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キャベジンコーワ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キャベジンコーワ錠() As String
            Get
                Return ResourceManager.GetString("キャベジンコーワ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キャメロットA に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キャメロットA() As String
            Get
                Return ResourceManager.GetString("キャメロットA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キューピーコーワｉプラス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キューピーコーワｉプラス() As String
            Get
                Return ResourceManager.GetString("キューピーコーワｉプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キューピーコーワゴールドＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キューピーコーワゴールドＡ() As String
            Get
                Return ResourceManager.GetString("キューピーコーワゴールドＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キューピーコーワゴールドα に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キューピーコーワゴールドα() As String
            Get
                Return ResourceManager.GetString("キューピーコーワゴールドα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キューピーコーワゴールドαプラス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キューピーコーワゴールドαプラス() As String
            Get
                Return ResourceManager.GetString("キューピーコーワゴールドαプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キューピーコーワコンドロイザー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キューピーコーワコンドロイザー() As String
            Get
                Return ResourceManager.GetString("キューピーコーワコンドロイザー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キョーレオピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キョーレオピン() As String
            Get
                Return ResourceManager.GetString("キョーレオピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キョーレオピンキャブレットＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キョーレオピンキャブレットＳ() As String
            Get
                Return ResourceManager.GetString("キョーレオピンキャブレットＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キョーレバ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キョーレバ() As String
            Get
                Return ResourceManager.GetString("キョーレバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キレイキレイうがい薬フルーツミント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property キレイキレイうがい薬フルーツミント() As String
            Get
                Return ResourceManager.GetString("キレイキレイうがい薬フルーツミント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クイックロコ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クイックロコ錠() As String
            Get
                Return ResourceManager.GetString("クイックロコ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クールワンせき止め に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クールワンせき止め() As String
            Get
                Return ResourceManager.GetString("クールワンせき止め", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クールワンせき止めＧＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クールワンせき止めＧＸ() As String
            Get
                Return ResourceManager.GetString("クールワンせき止めＧＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クールワン去たんソフトカプセル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クールワン去たんソフトカプセル() As String
            Get
                Return ResourceManager.GetString("クールワン去たんソフトカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グスリーＰ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グスリーＰ() As String
            Get
                Return ResourceManager.GetString("グスリーＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グッドエイドＥＶｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グッドエイドＥＶｓ() As String
            Get
                Return ResourceManager.GetString("グッドエイドＥＶｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クミアイいたみどめカプセル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クミアイいたみどめカプセル() As String
            Get
                Return ResourceManager.GetString("クミアイいたみどめカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クミアイ新頭痛錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クミアイ新頭痛錠() As String
            Get
                Return ResourceManager.GetString("クミアイ新頭痛錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クミアイ解熱鎮痛錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クミアイ解熱鎮痛錠() As String
            Get
                Return ResourceManager.GetString("クミアイ解熱鎮痛錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クミアイ鎮痛薬細粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クミアイ鎮痛薬細粒() As String
            Get
                Return ResourceManager.GetString("クミアイ鎮痛薬細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエペルエムピＫ葛根湯加川芎辛夷エキス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエペルエムピＫ葛根湯加川芎辛夷エキス錠() As String
            Get
                Return ResourceManager.GetString("クラシエペルエムピＫ葛根湯加川芎辛夷エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエヨクイニンタブレト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエヨクイニンタブレト() As String
            Get
                Return ResourceManager.GetString("クラシエヨクイニンタブレト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ七物降下湯エキス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ七物降下湯エキス錠() As String
            Get
                Return ResourceManager.GetString("クラシエ七物降下湯エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ柴胡桂枝湯液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ柴胡桂枝湯液() As String
            Get
                Return ResourceManager.GetString("クラシエ柴胡桂枝湯液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ漢方八味地黄丸料エキス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ漢方八味地黄丸料エキス錠() As String
            Get
                Return ResourceManager.GetString("クラシエ漢方八味地黄丸料エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ漢方大柴胡湯エキス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ漢方大柴胡湯エキス錠() As String
            Get
                Return ResourceManager.GetString("クラシエ漢方大柴胡湯エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ漢方柴胡加竜骨牡蠣湯エキス顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ漢方柴胡加竜骨牡蠣湯エキス顆粒() As String
            Get
                Return ResourceManager.GetString("クラシエ漢方柴胡加竜骨牡蠣湯エキス顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ漢方牛車腎気丸料エキス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ漢方牛車腎気丸料エキス錠() As String
            Get
                Return ResourceManager.GetString("クラシエ漢方牛車腎気丸料エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ漢方猪苓湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ漢方猪苓湯() As String
            Get
                Return ResourceManager.GetString("クラシエ漢方猪苓湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ漢方防風通聖散エキスＦＣ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ漢方防風通聖散エキスＦＣ錠() As String
            Get
                Return ResourceManager.GetString("クラシエ漢方防風通聖散エキスＦＣ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ葛根湯液ＩＩ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ葛根湯液ＩＩ() As String
            Get
                Return ResourceManager.GetString("クラシエ葛根湯液ＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ薬草便秘薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ薬草便秘薬() As String
            Get
                Return ResourceManager.GetString("クラシエ薬草便秘薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラシエ釣藤散料エキス錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラシエ釣藤散料エキス錠() As String
            Get
                Return ResourceManager.GetString("クラシエ釣藤散料エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クラリチンＥＸ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クラリチンＥＸ() As String
            Get
                Return ResourceManager.GetString("クラリチンＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クリーンデンタルＮ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クリーンデンタルＮ() As String
            Get
                Return ResourceManager.GetString("クリーンデンタルＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グリーン胃腸薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グリーン胃腸薬() As String
            Get
                Return ResourceManager.GetString("グリーン胃腸薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グリセリン浣腸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グリセリン浣腸() As String
            Get
                Return ResourceManager.GetString("グリセリン浣腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クレーモアＩＰａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クレーモアＩＰａ() As String
            Get
                Return ResourceManager.GetString("クレーモアＩＰａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クレーモアファースト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クレーモアファースト() As String
            Get
                Return ResourceManager.GetString("クレーモアファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グレランエース錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グレランエース錠() As String
            Get
                Return ResourceManager.GetString("グレランエース錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  クレンジル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property クレンジル() As String
            Get
                Return ResourceManager.GetString("クレンジル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グローアルファ鎮痛薬ａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グローアルファ鎮痛薬ａ() As String
            Get
                Return ResourceManager.GetString("グローアルファ鎮痛薬ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グロンサンゴールド錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グロンサンゴールド錠() As String
            Get
                Return ResourceManager.GetString("グロンサンゴールド錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グロンサン内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グロンサン内服液() As String
            Get
                Return ResourceManager.GetString("グロンサン内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  グロンサン強力内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property グロンサン強力内服液() As String
            Get
                Return ResourceManager.GetString("グロンサン強力内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property けしごむ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("けしごむ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  ケロイチ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロイチ() As String
            Get
                Return ResourceManager.GetString("ケロイチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロール() As String
            Get
                Return ResourceManager.GetString("ケロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロゲン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロゲン() As String
            Get
                Return ResourceManager.GetString("ケロゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロミーン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロミーン() As String
            Get
                Return ResourceManager.GetString("ケロミーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロリン() As String
            Get
                Return ResourceManager.GetString("ケロリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロリンＡ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロリンＡ錠() As String
            Get
                Return ResourceManager.GetString("ケロリンＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロリンＩＢカプレット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロリンＩＢカプレット() As String
            Get
                Return ResourceManager.GetString("ケロリンＩＢカプレット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロリンＴ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロリンＴ() As String
            Get
                Return ResourceManager.GetString("ケロリンＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロリンチュアブル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロリンチュアブル() As String
            Get
                Return ResourceManager.GetString("ケロリンチュアブル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケロリン錠Ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケロリン錠Ｓ() As String
            Get
                Return ResourceManager.GetString("ケロリン錠Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケンエーうがい薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケンエーうがい薬() As String
            Get
                Return ResourceManager.GetString("ケンエーうがい薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケンエーうがい薬キッズ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケンエーうがい薬キッズ() As String
            Get
                Return ResourceManager.GetString("ケンエーうがい薬キッズ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ケンエー浣腸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ケンエー浣腸() As String
            Get
                Return ResourceManager.GetString("ケンエー浣腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  コーラック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コーラック() As String
            Get
                Return ResourceManager.GetString("コーラック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  コーラックII に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コーラックII() As String
            Get
                Return ResourceManager.GetString("コーラックII", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  コーラックハーブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コーラックハーブ() As String
            Get
                Return ResourceManager.GetString("コーラックハーブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  コーラックファースト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コーラックファースト() As String
            Get
                Return ResourceManager.GetString("コーラックファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  コーラックファイバー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コーラックファイバー() As String
            Get
                Return ResourceManager.GetString("コーラックファイバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  コーラック坐薬タイプ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property コーラック坐薬タイプ() As String
            Get
                Return ResourceManager.GetString("コーラック坐薬タイプ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ゴールドユニーＬＶ液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゴールドユニーＬＶ液() As String
            Get
                Return ResourceManager.GetString("ゴールドユニーＬＶ液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ココスリム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ココスリム() As String
            Get
                Return ResourceManager.GetString("ココスリム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ゴシレスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ゴシレスト() As String
            Get
                Return ResourceManager.GetString("ゴシレスト", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
