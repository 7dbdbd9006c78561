Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _アリナミン注() As String
            Get
                Return ResourceManager.GetString("_アリナミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリピプラゾール() As String
            Get
                Return ResourceManager.GetString("_アリピプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリプロイド() As String
            Get
                Return ResourceManager.GetString("_アリプロイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリマン() As String
            Get
                Return ResourceManager.GetString("_アリマン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリミデックス三角() As String
            Get
                Return ResourceManager.GetString("_アリミデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリムタ注三角() As String
            Get
                Return ResourceManager.GetString("_アリムタ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリメジン() As String
            Get
                Return ResourceManager.GetString("_アリメジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリメマジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("_アリメマジン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリルエストレノール() As String
            Get
                Return ResourceManager.GetString("_アリルエストレノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルカドール() As String
            Get
                Return ResourceManager.GetString("_アルカドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルガトロバン注() As String
            Get
                Return ResourceManager.GetString("_アルガトロバン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルカルロール() As String
            Get
                Return ResourceManager.GetString("_アルカルロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルギＵ配合() As String
            Get
                Return ResourceManager.GetString("_アルギＵ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルキオーネ() As String
            Get
                Return ResourceManager.GetString("_アルキオーネ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルキサ軟膏() As String
            Get
                Return ResourceManager.GetString("_アルキサ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルキサ錠() As String
            Get
                Return ResourceManager.GetString("_アルキサ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルギスタット() As String
            Get
                Return ResourceManager.GetString("_アルギスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルギノン点眼() As String
            Get
                Return ResourceManager.GetString("_アルギノン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルギメート点滴静注() As String
            Get
                Return ResourceManager.GetString("_アルギメート点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルギン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_アルギン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルグルコシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_アルグルコシダーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルクレイン内用() As String
            Get
                Return ResourceManager.GetString("_アルクレイン内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルクロキサ() As String
            Get
                Return ResourceManager.GetString("_アルクロキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルクロメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_アルクロメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルケラン三角() As String
            Get
                Return ResourceManager.GetString("_アルケラン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルケラン静注三角() As String
            Get
                Return ResourceManager.GetString("_アルケラン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルゲルミン配合() As String
            Get
                Return ResourceManager.GetString("_アルゲルミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルサ() As String
            Get
                Return ResourceManager.GetString("_アルサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルサズレン() As String
            Get
                Return ResourceManager.GetString("_アルサズレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルサルミン() As String
            Get
                Return ResourceManager.GetString("_アルサルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルジオキサ() As String
            Get
                Return ResourceManager.GetString("_アルジオキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルシオドール() As String
            Get
                Return ResourceManager.GetString("_アルシオドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルジキサール() As String
            Get
                Return ResourceManager.GetString("_アルジキサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルセチン() As String
            Get
                Return ResourceManager.GetString("_アルセチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルセノール() As String
            Get
                Return ResourceManager.GetString("_アルセノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルゾナユニバーサルクリーム() As String
            Get
                Return ResourceManager.GetString("_アルゾナユニバーサルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルゾナ軟膏() As String
            Get
                Return ResourceManager.GetString("_アルゾナ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルダクトンＡ() As String
            Get
                Return ResourceManager.GetString("_アルダクトンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルタット() As String
            Get
                Return ResourceManager.GetString("_アルタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルタット静注() As String
            Get
                Return ResourceManager.GetString("_アルタット静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルチバ静注用() As String
            Get
                Return ResourceManager.GetString("_アルチバ静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルツディスポ関節注() As String
            Get
                Return ResourceManager.GetString("_アルツディスポ関節注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルデイン() As String
            Get
                Return ResourceManager.GetString("_アルデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルデシンＡＱネーザル() As String
            Get
                Return ResourceManager.GetString("_アルデシンＡＱネーザル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルテプラーゼ() As String
            Get
                Return ResourceManager.GetString("_アルテプラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルテメテルルメファントリン() As String
            Get
                Return ResourceManager.GetString("_アルテメテルルメファントリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルトサミン() As String
            Get
                Return ResourceManager.GetString("_アルトサミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルドメット() As String
            Get
                Return ResourceManager.GetString("_アルドメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルト原末() As String
            Get
                Return ResourceManager.GetString("_アルト原末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルバプロール() As String
            Get
                Return ResourceManager.GetString("_アルバプロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルピード() As String
            Get
                Return ResourceManager.GetString("_アルピード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルピニー() As String
            Get
                Return ResourceManager.GetString("_アルピニー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルビラック() As String
            Get
                Return ResourceManager.GetString("_アルビラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルファカルシドール() As String
            Get
                Return ResourceManager.GetString("_アルファカルシドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルファスリー() As String
            Get
                Return ResourceManager.GetString("_アルファスリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルファタカシルクリーム() As String
            Get
                Return ResourceManager.GetString("_アルファタカシルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルファタカシル軟膏() As String
            Get
                Return ResourceManager.GetString("_アルファタカシル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルファロール() As String
            Get
                Return ResourceManager.GetString("_アルファロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルブトレペノナコグアルファ() As String
            Get
                Return ResourceManager.GetString("_アルブトレペノナコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルブミナー静注() As String
            Get
                Return ResourceManager.GetString("_アルブミナー静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルブミンベーリング静注() As String
            Get
                Return ResourceManager.GetString("_アルブミンベーリング静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルプラゾラム() As String
            Get
                Return ResourceManager.GetString("_アルプラゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルプレノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アルプレノロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルフロシン() As String
            Get
                Return ResourceManager.GetString("_アルフロシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルプロスタジルアルファデクス() As String
            Get
                Return ResourceManager.GetString("_アルプロスタジルアルファデクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルプロスタジルアルファデクス注() As String
            Get
                Return ResourceManager.GetString("_アルプロスタジルアルファデクス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルプロスタジル注() As String
            Get
                Return ResourceManager.GetString("_アルプロスタジル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルベカシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_アルベカシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルベゾン点鼻() As String
            Get
                Return ResourceManager.GetString("_アルベゾン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルベンダゾール() As String
            Get
                Return ResourceManager.GetString("_アルベンダゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルボ() As String
            Get
                Return ResourceManager.GetString("_アルボ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルマール() As String
            Get
                Return ResourceManager.GetString("_アルマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルマイラー() As String
            Get
                Return ResourceManager.GetString("_アルマイラー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルマトール() As String
            Get
                Return ResourceManager.GetString("_アルマトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルミゲル() As String
            Get
                Return ResourceManager.GetString("_アルミゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルミノニッパスカルシウム() As String
            Get
                Return ResourceManager.GetString("_アルミノニッパスカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルミノパラアミノサリチル酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_アルミノパラアミノサリチル酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルミワイス() As String
            Get
                Return ResourceManager.GetString("_アルミワイス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルメタ軟膏() As String
            Get
                Return ResourceManager.GetString("_アルメタ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルラント() As String
            Get
                Return ResourceManager.GetString("_アルラント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルロイドＧ() As String
            Get
                Return ResourceManager.GetString("_アルロイドＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルロイヤーネーザル() As String
            Get
                Return ResourceManager.GetString("_アルロイヤーネーザル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルロイヤー点鼻() As String
            Get
                Return ResourceManager.GetString("_アルロイヤー点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アルンブリグ三角() As String
            Get
                Return ResourceManager.GetString("_アルンブリグ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレギサール() As String
            Get
                Return ResourceManager.GetString("_アレギサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレギサール点眼() As String
            Get
                Return ResourceManager.GetString("_アレギサール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレキサン() As String
            Get
                Return ResourceManager.GetString("_アレキサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレクチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アレクチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレグラ() As String
            Get
                Return ResourceManager.GetString("_アレグラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレゲイン() As String
            Get
                Return ResourceManager.GetString("_アレゲイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレサガテープ() As String
            Get
                Return ResourceManager.GetString("_アレサガテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレジオテック() As String
            Get
                Return ResourceManager.GetString("_アレジオテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレジオン() As String
            Get
                Return ResourceManager.GetString("_アレジオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレジオン点眼() As String
            Get
                Return ResourceManager.GetString("_アレジオン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレステン() As String
            Get
                Return ResourceManager.GetString("_アレステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレセンサ三角() As String
            Get
                Return ResourceManager.GetString("_アレセンサ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレックスビー筋注() As String
            Get
                Return ResourceManager.GetString("_アレックスビー筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレトン() As String
            Get
                Return ResourceManager.GetString("_アレトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレナピオン() As String
            Get
                Return ResourceManager.GetString("_アレナピオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレニスト点眼() As String
            Get
                Return ResourceManager.GetString("_アレニスト点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレビアチン() As String
            Get
                Return ResourceManager.GetString("_アレビアチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレビアチン注() As String
            Get
                Return ResourceManager.GetString("_アレビアチン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレファリン() As String
            Get
                Return ResourceManager.GetString("_アレファリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレベール吸入用溶解液() As String
            Get
                Return ResourceManager.GetString("_アレベール吸入用溶解液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレムツズマブ三角() As String
            Get
                Return ResourceManager.GetString("_アレムツズマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレモ皮下注() As String
            Get
                Return ResourceManager.GetString("_アレモ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレリックス() As String
            Get
                Return ResourceManager.GetString("_アレリックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレルオフ() As String
            Get
                Return ResourceManager.GetString("_アレルオフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレルギン() As String
            Get
                Return ResourceManager.GetString("_アレルギン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレルナート() As String
            Get
                Return ResourceManager.GetString("_アレルナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレルナート点鼻() As String
            Get
                Return ResourceManager.GetString("_アレルナート点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレルナシン微粒状軟() As String
            Get
                Return ResourceManager.GetString("_アレルナシン微粒状軟", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレロック() As String
            Get
                Return ResourceManager.GetString("_アレロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレンドロン酸() As String
            Get
                Return ResourceManager.GetString("_アレンドロン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレンドロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_アレンドロン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレンドロン酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_アレンドロン酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレンドロン酸点滴静注() As String
            Get
                Return ResourceManager.GetString("_アレンドロン酸点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アレンフラール() As String
            Get
                Return ResourceManager.GetString("_アレンフラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アローゼン() As String
            Get
                Return ResourceManager.GetString("_アローゼン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロートール() As String
            Get
                Return ResourceManager.GetString("_アロートール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロカリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_アロカリス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロキシ静注三角() As String
            Get
                Return ResourceManager.GetString("_アロキシ静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アログリセム() As String
            Get
                Return ResourceManager.GetString("_アログリセム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アログリプチン安息香酸塩() As String
            Get
                Return ResourceManager.GetString("_アログリプチン安息香酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アログリプチン安息香酸塩ピオグリタゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アログリプチン安息香酸塩ピオグリタゾン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アログリプチン安息香酸塩メトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アログリプチン安息香酸塩メトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロシトール() As String
            Get
                Return ResourceManager.GetString("_アロシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロストーワ() As String
            Get
                Return ResourceManager.GetString("_アロストーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロチーム() As String
            Get
                Return ResourceManager.GetString("_アロチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロチノイル() As String
            Get
                Return ResourceManager.GetString("_アロチノイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロチノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アロチノロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロチノン() As String
            Get
                Return ResourceManager.GetString("_アロチノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロビックス外用液() As String
            Get
                Return ResourceManager.GetString("_アロビックス外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロファルム() As String
            Get
                Return ResourceManager.GetString("_アロファルム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロフト() As String
            Get
                Return ResourceManager.GetString("_アロフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロプリノール() As String
            Get
                Return ResourceManager.GetString("_アロプリノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロマシン三角() As String
            Get
                Return ResourceManager.GetString("_アロマシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロミドンクリーム() As String
            Get
                Return ResourceManager.GetString("_アロミドンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロミドン軟膏() As String
            Get
                Return ResourceManager.GetString("_アロミドン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロリン() As String
            Get
                Return ResourceManager.GetString("_アロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アロング() As String
            Get
                Return ResourceManager.GetString("_アロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンカロン() As String
            Get
                Return ResourceManager.GetString("_アンカロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンカロン注() As String
            Get
                Return ResourceManager.GetString("_アンカロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンギクロメン() As String
            Get
                Return ResourceManager.GetString("_アンギクロメン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンキソール() As String
            Get
                Return ResourceManager.GetString("_アンキソール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンギナール() As String
            Get
                Return ResourceManager.GetString("_アンギナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンコチル() As String
            Get
                Return ResourceManager.GetString("_アンコチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンサー皮下注() As String
            Get
                Return ResourceManager.GetString("_アンサー皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンサチュール() As String
            Get
                Return ResourceManager.GetString("_アンサチュール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンジュ() As String
            Get
                Return ResourceManager.GetString("_アンジュ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンタゴスチン() As String
            Get
                Return ResourceManager.GetString("_アンタゴスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンタップテープ() As String
            Get
                Return ResourceManager.GetString("_アンタップテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンチトロンビンガンマ() As String
            Get
                Return ResourceManager.GetString("_アンチトロンビンガンマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンチュウサン安中散() As String
            Get
                Return ResourceManager.GetString("_アンチュウサン安中散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンチレクス静注() As String
            Get
                Return ResourceManager.GetString("_アンチレクス静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンツール() As String
            Get
                Return ResourceManager.GetString("_アンツール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンデキサネットアルファ() As String
            Get
                Return ResourceManager.GetString("_アンデキサネットアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンデプレ() As String
            Get
                Return ResourceManager.GetString("_アンデプレ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンテベート() As String
            Get
                Return ResourceManager.GetString("_アンテベート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アントブロン() As String
            Get
                Return ResourceManager.GetString("_アントブロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アントベックス() As String
            Get
                Return ResourceManager.GetString("_アントベックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンナカ() As String
            Get
                Return ResourceManager.GetString("_アンナカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンピシリン() As String
            Get
                Return ResourceManager.GetString("_アンピシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンピシリンナトリウムスルバクタムナトリウム() As String
            Get
                Return ResourceManager.GetString("_アンピシリンナトリウムスルバクタムナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンピシリン水和物クロキサシリンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_アンピシリン水和物クロキサシリンナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンヒバ() As String
            Get
                Return ResourceManager.GetString("_アンヒバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンピローム() As String
            Get
                Return ResourceManager.GetString("_アンピローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンピロキシカム() As String
            Get
                Return ResourceManager.GetString("_アンピロキシカム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンフェナクナトリウム() As String
            Get
                Return ResourceManager.GetString("_アンフェナクナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンブジール() As String
            Get
                Return ResourceManager.GetString("_アンブジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンプラーグ() As String
            Get
                Return ResourceManager.GetString("_アンプラーグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンフラベート() As String
            Get
                Return ResourceManager.GetString("_アンフラベート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンブリセンタン() As String
            Get
                Return ResourceManager.GetString("_アンブリセンタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンプリット() As String
            Get
                Return ResourceManager.GetString("_アンプリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンブロキソール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アンブロキソール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンブロン() As String
            Get
                Return ResourceManager.GetString("_アンブロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンペック坐剤三角() As String
            Get
                Return ResourceManager.GetString("_アンペック坐剤三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンペック注三角() As String
            Get
                Return ResourceManager.GetString("_アンペック注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンベノニウム塩化物() As String
            Get
                Return ResourceManager.GetString("_アンベノニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンメタリン() As String
            Get
                Return ResourceManager.GetString("_アンメタリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アンレキサノクス() As String
            Get
                Return ResourceManager.GetString("_アンレキサノクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イーケプラ() As String
            Get
                Return ResourceManager.GetString("_イーケプラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イーケプラ点滴静注() As String
            Get
                Return ResourceManager.GetString("_イーケプラ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イーシードパール配合() As String
            Get
                Return ResourceManager.GetString("_イーシードパール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イージプラスタ() As String
            Get
                Return ResourceManager.GetString("_イージプラスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イーフェンバッカル三角() As String
            Get
                Return ResourceManager.GetString("_イーフェンバッカル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イエスタミン() As String
            Get
                Return ResourceManager.GetString("_イエスタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イオダイン() As String
            Get
                Return ResourceManager.GetString("_イオダイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イカチバント() As String
            Get
                Return ResourceManager.GetString("_イカチバント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イカルス三角() As String
            Get
                Return ResourceManager.GetString("_イカルス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イキサゾミブクエン酸エステル三角() As String
            Get
                Return ResourceManager.GetString("_イキサゾミブクエン酸エステル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イキセキズマブ() As String
            Get
                Return ResourceManager.GetString("_イキセキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イグザレルト() As String
            Get
                Return ResourceManager.GetString("_イグザレルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イクスタンジ三角() As String
            Get
                Return ResourceManager.GetString("_イクスタンジ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イクセロンパッチ() As String
            Get
                Return ResourceManager.GetString("_イクセロンパッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イグラチモド() As String
            Get
                Return ResourceManager.GetString("_イグラチモド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イクロール() As String
            Get
                Return ResourceManager.GetString("_イクロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イコサペント酸エチル() As String
            Get
                Return ResourceManager.GetString("_イコサペント酸エチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イコサペント酸エチル粒状() As String
            Get
                Return ResourceManager.GetString("_イコサペント酸エチル粒状", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イコサペント酸顆粒状() As String
            Get
                Return ResourceManager.GetString("_イコサペント酸顆粒状", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イコペント() As String
            Get
                Return ResourceManager.GetString("_イコペント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イサツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("_イサツキシマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イサブコナゾニウム硫酸塩() As String
            Get
                Return ResourceManager.GetString("_イサブコナゾニウム硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イサロパン外用() As String
            Get
                Return ResourceManager.GetString("_イサロパン外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イサロン() As String
            Get
                Return ResourceManager.GetString("_イサロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イジュド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_イジュド点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イズカーゴ点滴静注() As String
            Get
                Return ResourceManager.GetString("_イズカーゴ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスキア配合() As String
            Get
                Return ResourceManager.GetString("_イスキア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスキア配合Ａ３３０() As String
            Get
                Return ResourceManager.GetString("_イスキア配合Ａ３３０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスコチン() As String
            Get
                Return ResourceManager.GetString("_イスコチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスコチン注() As String
            Get
                Return ResourceManager.GetString("_イスコチン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスツリサ() As String
            Get
                Return ResourceManager.GetString("_イスツリサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イストダックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_イストダックス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イストラデフィリン() As String
            Get
                Return ResourceManager.GetString("_イストラデフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスハート() As String
            Get
                Return ResourceManager.GetString("_イスハート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イスパロクト静注() As String
            Get
                Return ResourceManager.GetString("_イスパロクト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イセジピール() As String
            Get
                Return ResourceManager.GetString("_イセジピール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イセパマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_イセパマイシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソクスプリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_イソクスプリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソクリン() As String
            Get
                Return ResourceManager.GetString("_イソクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソクリン糖衣() As String
            Get
                Return ResourceManager.GetString("_イソクリン糖衣", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("_イソコナゾール硝酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソコナゾール硝酸塩膣錠() As String
            Get
                Return ResourceManager.GetString("_イソコナゾール硝酸塩膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソコロナールＲ() As String
            Get
                Return ResourceManager.GetString("_イソコロナールＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソジン() As String
            Get
                Return ResourceManager.GetString("_イソジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _イソジンシュガーパスタ() As String
            Get
                Return ResourceManager.GetString("_イソジンシュガーパスタ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
