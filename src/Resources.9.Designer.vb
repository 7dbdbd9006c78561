Namespace My.Resources

    Partial Module Resources

        Friend ReadOnly Property _ガーダシル水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("_ガーダシル水性懸濁筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カーバグル() As String
            Get
                Return ResourceManager.GetString("_カーバグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カーボスター透析剤() As String
            Get
                Return ResourceManager.GetString("_カーボスター透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カーマスプラスター() As String
            Get
                Return ResourceManager.GetString("_カーマスプラスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カームダン() As String
            Get
                Return ResourceManager.GetString("_カームダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガーランド() As String
            Get
                Return ResourceManager.GetString("_ガーランド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガイサール() As String
            Get
                Return ResourceManager.GetString("_ガイサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイトリル三角() As String
            Get
                Return ResourceManager.GetString("_カイトリル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイトリル注三角() As String
            Get
                Return ResourceManager.GetString("_カイトリル注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイトロン() As String
            Get
                Return ResourceManager.GetString("_カイトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイノチームクリーム() As String
            Get
                Return ResourceManager.GetString("_カイノチームクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイノチーム軟膏() As String
            Get
                Return ResourceManager.GetString("_カイノチーム軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイプロリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_カイプロリス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイマックス() As String
            Get
                Return ResourceManager.GetString("_カイマックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガイヨウ艾葉() As String
            Get
                Return ResourceManager.GetString("_ガイヨウ艾葉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガイレス() As String
            Get
                Return ResourceManager.GetString("_ガイレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カイロック() As String
            Get
                Return ResourceManager.GetString("_カイロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガウトマロン() As String
            Get
                Return ResourceManager.GetString("_ガウトマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カオルトーン() As String
            Get
                Return ResourceManager.GetString("_カオルトーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カグダリン() As String
            Get
                Return ResourceManager.GetString("_カグダリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カサールクリーム() As String
            Get
                Return ResourceManager.GetString("_カサールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガザイバ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ガザイバ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カサンミル() As String
            Get
                Return ResourceManager.GetString("_カサンミル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カシュウ何首烏() As String
            Get
                Return ResourceManager.GetString("_カシュウ何首烏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カシリビマブイムデビマブ() As String
            Get
                Return ResourceManager.GetString("_カシリビマブイムデビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カシワドール静注() As String
            Get
                Return ResourceManager.GetString("_カシワドール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスイサン() As String
            Get
                Return ResourceManager.GetString("_ガスイサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスえそ抗毒素() As String
            Get
                Return ResourceManager.GetString("_ガスえそ抗毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスオール() As String
            Get
                Return ResourceManager.GetString("_ガスオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスコン() As String
            Get
                Return ResourceManager.GetString("_ガスコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスサール() As String
            Get
                Return ResourceManager.GetString("_ガスサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスセプト() As String
            Get
                Return ResourceManager.GetString("_ガスセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスター() As String
            Get
                Return ResourceManager.GetString("_ガスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスターＤ() As String
            Get
                Return ResourceManager.GetString("_ガスターＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスター注() As String
            Get
                Return ResourceManager.GetString("_ガスター注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスチーム() As String
            Get
                Return ResourceManager.GetString("_ガスチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガステール() As String
            Get
                Return ResourceManager.GetString("_ガステール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガストシオン() As String
            Get
                Return ResourceManager.GetString("_ガストシオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスドック() As String
            Get
                Return ResourceManager.GetString("_ガスドック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガストローム() As String
            Get
                Return ResourceManager.GetString("_ガストローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガストロゼピン() As String
            Get
                Return ResourceManager.GetString("_ガストロゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガストロメット() As String
            Get
                Return ResourceManager.GetString("_ガストロメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスペラジン() As String
            Get
                Return ResourceManager.GetString("_ガスペラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスポート() As String
            Get
                Return ResourceManager.GetString("_ガスポート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カスポファンギン酢酸塩() As String
            Get
                Return ResourceManager.GetString("_カスポファンギン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カズマリン() As String
            Get
                Return ResourceManager.GetString("_カズマリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カズミランＧ() As String
            Get
                Return ResourceManager.GetString("_カズミランＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスメット() As String
            Get
                Return ResourceManager.GetString("_ガスメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスモチン() As String
            Get
                Return ResourceManager.GetString("_ガスモチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスリック() As String
            Get
                Return ResourceManager.GetString("_ガスリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスロイル() As String
            Get
                Return ResourceManager.GetString("_ガスロイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガスロンＮ() As String
            Get
                Return ResourceManager.GetString("_ガスロンＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カゼイ菌() As String
            Get
                Return ResourceManager.GetString("_カゼイ菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カセルミン() As String
            Get
                Return ResourceManager.GetString("_カセルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カソデックス三角() As String
            Get
                Return ResourceManager.GetString("_カソデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カタクロット注射液() As String
            Get
                Return ResourceManager.GetString("_カタクロット注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カタプレス() As String
            Get
                Return ResourceManager.GetString("_カタプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カタリンＫ点眼用() As String
            Get
                Return ResourceManager.GetString("_カタリンＫ点眼用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カタリン点眼用() As String
            Get
                Return ResourceManager.GetString("_カタリン点眼用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガタンプル() As String
            Get
                Return ResourceManager.GetString("_ガタンプル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カチーフＮ() As String
            Get
                Return ResourceManager.GetString("_カチーフＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガチフロキサシン水和物() As String
            Get
                Return ResourceManager.GetString("_ガチフロキサシン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガチフロ点眼() As String
            Get
                Return ResourceManager.GetString("_ガチフロ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カチレット() As String
            Get
                Return ResourceManager.GetString("_カチレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カッコンカジュツブトウ葛根加朮附湯() As String
            Get
                Return ResourceManager.GetString("_カッコンカジュツブトウ葛根加朮附湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カッコントウカセンキュウシンイ葛根湯加川芎辛夷() As String
            Get
                Return ResourceManager.GetString("_カッコントウカセンキュウシンイ葛根湯加川芎辛夷", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カッコントウ葛根湯() As String
            Get
                Return ResourceManager.GetString("_カッコントウ葛根湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カッコン葛根() As String
            Get
                Return ResourceManager.GetString("_カッコン葛根", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カッセキ滑石() As String
            Get
                Return ResourceManager.GetString("_カッセキ滑石", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カディアン三角() As String
            Get
                Return ResourceManager.GetString("_カディアン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カデチア配合() As String
            Get
                Return ResourceManager.GetString("_カデチア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カデックス() As String
            Get
                Return ResourceManager.GetString("_カデックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カテノミン() As String
            Get
                Return ResourceManager.GetString("_カテノミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カテハット() As String
            Get
                Return ResourceManager.GetString("_カテハット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カデメシン() As String
            Get
                Return ResourceManager.GetString("_カデメシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カデュエット配合() As String
            Get
                Return ResourceManager.GetString("_カデュエット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カドサイラ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_カドサイラ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カトナプロン() As String
            Get
                Return ResourceManager.GetString("_カトナプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カトプロン() As String
            Get
                Return ResourceManager.GetString("_カトプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カトラジール() As String
            Get
                Return ResourceManager.GetString("_カトラジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カトリデカコグ() As String
            Get
                Return ResourceManager.GetString("_カトリデカコグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カトレップ() As String
            Get
                Return ResourceManager.GetString("_カトレップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カトレップパップ() As String
            Get
                Return ResourceManager.GetString("_カトレップパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナキヌマブ() As String
            Get
                Return ResourceManager.GetString("_カナキヌマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナグリフロジン水和物() As String
            Get
                Return ResourceManager.GetString("_カナグリフロジン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナグル() As String
            Get
                Return ResourceManager.GetString("_カナグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガナトン() As String
            Get
                Return ResourceManager.GetString("_ガナトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナマイシン() As String
            Get
                Return ResourceManager.GetString("_カナマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナマイシン一硫酸塩() As String
            Get
                Return ResourceManager.GetString("_カナマイシン一硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_カナマイシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カナリア配合() As String
            Get
                Return ResourceManager.GetString("_カナリア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガニレスト皮下注() As String
            Get
                Return ResourceManager.GetString("_ガニレスト皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガニレリクス酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ガニレリクス酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カヌマ点滴静注() As String
            Get
                Return ResourceManager.GetString("_カヌマ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カバサール() As String
            Get
                Return ResourceManager.GetString("_カバサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カバジタキセルアセトン付加物三角() As String
            Get
                Return ResourceManager.GetString("_カバジタキセルアセトン付加物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガバペン() As String
            Get
                Return ResourceManager.GetString("_ガバペン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガバペンチン() As String
            Get
                Return ResourceManager.GetString("_ガバペンチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガバペンチンエナカルビル() As String
            Get
                Return ResourceManager.GetString("_ガバペンチンエナカルビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カピステン筋注() As String
            Get
                Return ResourceManager.GetString("_カピステン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カピバセルチブ三角() As String
            Get
                Return ResourceManager.GetString("_カピバセルチブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カフェイン() As String
            Get
                Return ResourceManager.GetString("_カフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カフェイン水和物() As String
            Get
                Return ResourceManager.GetString("_カフェイン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カフコデＮ配合() As String
            Get
                Return ResourceManager.GetString("_カフコデＮ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプシール() As String
            Get
                Return ResourceManager.GetString("_カプシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプセーフ() As String
            Get
                Return ResourceManager.GetString("_カプセーフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプテレノール() As String
            Get
                Return ResourceManager.GetString("_カプテレノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプトプリル() As String
            Get
                Return ResourceManager.GetString("_カプトプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプトリル() As String
            Get
                Return ResourceManager.GetString("_カプトリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプトリルR() As String
            Get
                Return ResourceManager.GetString("_カプトリルR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプトルナ() As String
            Get
                Return ResourceManager.GetString("_カプトルナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプマチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_カプマチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプラシズマブ() As String
            Get
                Return ResourceManager.GetString("_カプラシズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カブリビ注() As String
            Get
                Return ResourceManager.GetString("_カブリビ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カプレルサ三角() As String
            Get
                Return ResourceManager.GetString("_カプレルサ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガベキサートメシル酸塩注() As String
            Get
                Return ResourceManager.GetString("_ガベキサートメシル酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カペシタビン三角() As String
            Get
                Return ResourceManager.GetString("_カペシタビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カベルゴリン() As String
            Get
                Return ResourceManager.GetString("_カベルゴリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カボザンチニブリンゴ酸塩三角() As String
            Get
                Return ResourceManager.GetString("_カボザンチニブリンゴ酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カボテグラビルナトリウム() As String
            Get
                Return ResourceManager.GetString("_カボテグラビルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カポテック() As String
            Get
                Return ResourceManager.GetString("_カポテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カボメティクス三角() As String
            Get
                Return ResourceManager.GetString("_カボメティクス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カミキヒトウ加味帰脾湯() As String
            Get
                Return ResourceManager.GetString("_カミキヒトウ加味帰脾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カミショウヨウサン加味逍遙散() As String
            Get
                Return ResourceManager.GetString("_カミショウヨウサン加味逍遙散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カムシア配合() As String
            Get
                Return ResourceManager.GetString("_カムシア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カムリード() As String
            Get
                Return ResourceManager.GetString("_カムリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カムリトン() As String
            Get
                Return ResourceManager.GetString("_カムリトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カモエント() As String
            Get
                Return ResourceManager.GetString("_カモエント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カモスタール() As String
            Get
                Return ResourceManager.GetString("_カモスタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カモスタットメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_カモスタットメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カモステート() As String
            Get
                Return ResourceManager.GetString("_カモステート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カモストン() As String
            Get
                Return ResourceManager.GetString("_カモストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カモタット() As String
            Get
                Return ResourceManager.GetString("_カモタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガモファー() As String
            Get
                Return ResourceManager.GetString("_ガモファー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カラシミーゼ() As String
            Get
                Return ResourceManager.GetString("_カラシミーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガラフォルド() As String
            Get
                Return ResourceManager.GetString("_ガラフォルド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カラミン() As String
            Get
                Return ResourceManager.GetString("_カラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カラミンローション() As String
            Get
                Return ResourceManager.GetString("_カラミンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガランターゼ() As String
            Get
                Return ResourceManager.GetString("_ガランターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガランタミン() As String
            Get
                Return ResourceManager.GetString("_ガランタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガランタミン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("_ガランタミン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリアント() As String
            Get
                Return ResourceManager.GetString("_カリアント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリーユニ点眼() As String
            Get
                Return ResourceManager.GetString("_カリーユニ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリエード() As String
            Get
                Return ResourceManager.GetString("_カリエード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリクレイン() As String
            Get
                Return ResourceManager.GetString("_カリクレイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリクロモン() As String
            Get
                Return ResourceManager.GetString("_カリクロモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリジノゲナーゼ() As String
            Get
                Return ResourceManager.GetString("_カリジノゲナーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリセラム() As String
            Get
                Return ResourceManager.GetString("_カリセラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリセラムＮａ() As String
            Get
                Return ResourceManager.GetString("_カリセラムＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリメート() As String
            Get
                Return ResourceManager.GetString("_カリメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カリレチンＳ() As String
            Get
                Return ResourceManager.GetString("_カリレチンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルエット() As String
            Get
                Return ResourceManager.GetString("_カルエット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガルカネズマブ() As String
            Get
                Return ResourceManager.GetString("_ガルカネズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルグート() As String
            Get
                Return ResourceManager.GetString("_カルグート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルグルミン酸() As String
            Get
                Return ResourceManager.GetString("_カルグルミン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルケンス三角() As String
            Get
                Return ResourceManager.GetString("_カルケンス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルコーパ配合() As String
            Get
                Return ResourceManager.GetString("_カルコーパ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルジール() As String
            Get
                Return ResourceManager.GetString("_カルジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルジオルフトＬ() As String
            Get
                Return ResourceManager.GetString("_カルジオルフトＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシオロール() As String
            Get
                Return ResourceManager.GetString("_カルシオロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシタミン() As String
            Get
                Return ResourceManager.GetString("_カルシタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシタロール() As String
            Get
                Return ResourceManager.GetString("_カルシタロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシトラン注() As String
            Get
                Return ResourceManager.GetString("_カルシトラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシトリオール() As String
            Get
                Return ResourceManager.GetString("_カルシトリオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシトリオール静注() As String
            Get
                Return ResourceManager.GetString("_カルシトリオール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシポトリオール() As String
            Get
                Return ResourceManager.GetString("_カルシポトリオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルシポトリオール水和物ベタメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_カルシポトリオール水和物ベタメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガルスルファーゼ() As String
            Get
                Return ResourceManager.GetString("_ガルスルファーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルスロット() As String
            Get
                Return ResourceManager.GetString("_カルスロット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルセド注三角() As String
            Get
                Return ResourceManager.GetString("_カルセド注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルソント() As String
            Get
                Return ResourceManager.GetString("_カルソント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルタゴン() As String
            Get
                Return ResourceManager.GetString("_カルタゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルタゾン() As String
            Get
                Return ResourceManager.GetString("_カルタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルタレチン() As String
            Get
                Return ResourceManager.GetString("_カルタレチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルタン() As String
            Get
                Return ResourceManager.GetString("_カルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルチコール末() As String
            Get
                Return ResourceManager.GetString("_カルチコール末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルチコール注() As String
            Get
                Return ResourceManager.GetString("_カルチコール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルテオロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_カルテオロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルテオロール塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("_カルテオロール塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルテオロール点眼() As String
            Get
                Return ResourceManager.GetString("_カルテオロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルデナリン() As String
            Get
                Return ResourceManager.GetString("_カルデナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルデミン() As String
            Get
                Return ResourceManager.GetString("_カルデミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルテロール() As String
            Get
                Return ResourceManager.GetString("_カルテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルトール() As String
            Get
                Return ResourceManager.GetString("_カルトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルドナン() As String
            Get
                Return ResourceManager.GetString("_カルドナン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルトラン() As String
            Get
                Return ResourceManager.GetString("_カルトラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルナクリン() As String
            Get
                Return ResourceManager.GetString("_カルナクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルナコール() As String
            Get
                Return ResourceManager.GetString("_カルナコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルナタールＴＰ() As String
            Get
                Return ResourceManager.GetString("_カルナタールＴＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルニアチン() As String
            Get
                Return ResourceManager.GetString("_カルニアチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルネート() As String
            Get
                Return ResourceManager.GetString("_カルネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルノノン() As String
            Get
                Return ResourceManager.GetString("_カルノノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルノマチン() As String
            Get
                Return ResourceManager.GetString("_カルノマチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバジャスト() As String
            Get
                Return ResourceManager.GetString("_カルバジャスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバジン() As String
            Get
                Return ResourceManager.GetString("_カルバジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバゾクロムスルホン酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("_カルバゾクロムスルホン酸Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバゾクロムスルホン酸Ｎａ静注() As String
            Get
                Return ResourceManager.GetString("_カルバゾクロムスルホン酸Ｎａ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバゾクロムスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_カルバゾクロムスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバゾクロムスルホン酸ナトリウム静注() As String
            Get
                Return ResourceManager.GetString("_カルバゾクロムスルホン酸ナトリウム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバドゲン() As String
            Get
                Return ResourceManager.GetString("_カルバドゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバマゼピン() As String
            Get
                Return ResourceManager.GetString("_カルバマゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバミン酸クロルフェネシン() As String
            Get
                Return ResourceManager.GetString("_カルバミン酸クロルフェネシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルバン() As String
            Get
                Return ResourceManager.GetString("_カルバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルビキノン() As String
            Get
                Return ResourceManager.GetString("_カルビキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルビスケン() As String
            Get
                Return ResourceManager.GetString("_カルビスケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルピプラミン() As String
            Get
                Return ResourceManager.GetString("_カルピプラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルピプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_カルピプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルフィーナ() As String
            Get
                Return ResourceManager.GetString("_カルフィーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルフィルゾミブ三角() As String
            Get
                Return ResourceManager.GetString("_カルフィルゾミブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルフェニール() As String
            Get
                Return ResourceManager.GetString("_カルフェニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルブタン() As String
            Get
                Return ResourceManager.GetString("_カルブタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルプラニン外用液() As String
            Get
                Return ResourceManager.GetString("_カルプラニン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルブロック() As String
            Get
                Return ResourceManager.GetString("_カルブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルプロニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_カルプロニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルベジロール() As String
            Get
                Return ResourceManager.GetString("_カルベジロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルベニン点滴用() As String
            Get
                Return ResourceManager.GetString("_カルベニン点滴用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルペリチド() As String
            Get
                Return ResourceManager.GetString("_カルペリチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルボカイン注() As String
            Get
                Return ResourceManager.GetString("_カルボカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルボキシマルトース第二鉄() As String
            Get
                Return ResourceManager.GetString("_カルボキシマルトース第二鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルボクリン末三角() As String
            Get
                Return ResourceManager.GetString("_カルボクリン末三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルボシステイン() As String
            Get
                Return ResourceManager.GetString("_カルボシステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルボプラチン注三角() As String
            Get
                Return ResourceManager.GetString("_カルボプラチン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルミサール() As String
            Get
                Return ResourceManager.GetString("_カルミサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルムスチン三角() As String
            Get
                Return ResourceManager.GetString("_カルムスチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルメゾシン() As String
            Get
                Return ResourceManager.GetString("_カルメゾシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルメロースナトリウム() As String
            Get
                Return ResourceManager.GetString("_カルメロースナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルモザシン() As String
            Get
                Return ResourceManager.GetString("_カルモザシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カルヨン() As String
            Get
                Return ResourceManager.GetString("_カルヨン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ガレシロール点眼() As String
            Get
                Return ResourceManager.GetString("_ガレシロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カレトラ配合() As String
            Get
                Return ResourceManager.GetString("_カレトラ配合", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
