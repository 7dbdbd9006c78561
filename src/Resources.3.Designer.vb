Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _アトラント軟膏() As String
            Get
                Return ResourceManager.GetString("_アトラント軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アドリアシン注三角() As String
            Get
                Return ResourceManager.GetString("_アドリアシン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトルバスタチン() As String
            Get
                Return ResourceManager.GetString("_アトルバスタチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトルバスタチンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_アトルバスタチンカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アドレナリン注() As String
            Get
                Return ResourceManager.GetString("_アドレナリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アドレノクロムモノアミノグアニジンメシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_アドレノクロムモノアミノグアニジンメシル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトロピン注() As String
            Get
                Return ResourceManager.GetString("_アトロピン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトロピン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_アトロピン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトロピン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_アトロピン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトロベントエロゾル() As String
            Get
                Return ResourceManager.GetString("_アトロベントエロゾル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アトワゴリバース静注() As String
            Get
                Return ResourceManager.GetString("_アトワゴリバース静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナクトC() As String
            Get
                Return ResourceManager.GetString("_アナクトC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナグリプチン() As String
            Get
                Return ResourceManager.GetString("_アナグリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナグリプチンメトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アナグリプチンメトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナグレリド塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_アナグレリド塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナシロール() As String
            Get
                Return ResourceManager.GetString("_アナシロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナストロゾール三角() As String
            Get
                Return ResourceManager.GetString("_アナストロゾール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナチフェン() As String
            Get
                Return ResourceManager.GetString("_アナチフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナバン() As String
            Get
                Return ResourceManager.GetString("_アナバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナフラニール() As String
            Get
                Return ResourceManager.GetString("_アナフラニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナフラニール点滴静注() As String
            Get
                Return ResourceManager.GetString("_アナフラニール点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナペイン注() As String
            Get
                Return ResourceManager.GetString("_アナペイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナポレット() As String
            Get
                Return ResourceManager.GetString("_アナポレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナミドール() As String
            Get
                Return ResourceManager.GetString("_アナミドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナモレリン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アナモレリン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アナロック() As String
            Get
                Return ResourceManager.GetString("_アナロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニスーマ坐剤() As String
            Get
                Return ResourceManager.GetString("_アニスーマ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニスタジン() As String
            Get
                Return ResourceManager.GetString("_アニスタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニスト() As String
            Get
                Return ResourceManager.GetString("_アニスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニトラール() As String
            Get
                Return ResourceManager.GetString("_アニトラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニフロルマブ() As String
            Get
                Return ResourceManager.GetString("_アニフロルマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニベソールＳＲ() As String
            Get
                Return ResourceManager.GetString("_アニベソールＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニミング() As String
            Get
                Return ResourceManager.GetString("_アニミング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニュイティエリプタ() As String
            Get
                Return ResourceManager.GetString("_アニュイティエリプタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アニルーメ() As String
            Get
                Return ResourceManager.GetString("_アニルーメ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネオール() As String
            Get
                Return ResourceManager.GetString("_アネオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネキセート注() As String
            Get
                Return ResourceManager.GetString("_アネキセート注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネスタ() As String
            Get
                Return ResourceManager.GetString("_アネスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネステジン() As String
            Get
                Return ResourceManager.GetString("_アネステジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネトールトリチオン() As String
            Get
                Return ResourceManager.GetString("_アネトールトリチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネメトロ点滴静注() As String
            Get
                Return ResourceManager.GetString("_アネメトロ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アネレム静注用() As String
            Get
                Return ResourceManager.GetString("_アネレム静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アノーロエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("_アノーロエリプタ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アノプロリン() As String
            Get
                Return ResourceManager.GetString("_アノプロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アノレキシノン() As String
            Get
                Return ResourceManager.GetString("_アノレキシノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバカビル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_アバカビル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバコパン() As String
            Get
                Return ResourceManager.GetString("_アバコパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバスチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_アバスチン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバタセプト注() As String
            Get
                Return ResourceManager.GetString("_アバタセプト注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アパダムターゼアルファシナキサダムターゼアルファ() As String
            Get
                Return ResourceManager.GetString("_アパダムターゼアルファシナキサダムターゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アパティア() As String
            Get
                Return ResourceManager.GetString("_アパティア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバトロンボパグマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_アバトロンボパグマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバプロ() As String
            Get
                Return ResourceManager.GetString("_アバプロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバルグルコシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_アバルグルコシダーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アパルタミド三角() As String
            Get
                Return ResourceManager.GetString("_アパルタミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバルナート() As String
            Get
                Return ResourceManager.GetString("_アバルナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アバロパラチド酢酸塩() As String
            Get
                Return ResourceManager.GetString("_アバロパラチド酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アビガン() As String
            Get
                Return ResourceManager.GetString("_アビガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アピキサバン() As String
            Get
                Return ResourceManager.GetString("_アピキサバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アビショット() As String
            Get
                Return ResourceManager.GetString("_アビショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アピドラ注() As String
            Get
                Return ResourceManager.GetString("_アピドラ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アビバクタムナトリウムセフタジジム水和物() As String
            Get
                Return ResourceManager.GetString("_アビバクタムナトリウムセフタジジム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アビラテロン酢酸エステル三角() As String
            Get
                Return ResourceManager.GetString("_アビラテロン酢酸エステル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アビリット() As String
            Get
                Return ResourceManager.GetString("_アビリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アファチニブマレイン酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アファチニブマレイン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフィニトール() As String
            Get
                Return ResourceManager.GetString("_アフィニトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフィニトール三角() As String
            Get
                Return ResourceManager.GetString("_アフィニトール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフィニトール分散() As String
            Get
                Return ResourceManager.GetString("_アフィニトール分散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプシード() As String
            Get
                Return ResourceManager.GetString("_アプシード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アブストラル舌下三角() As String
            Get
                Return ResourceManager.GetString("_アブストラル舌下三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフゾナ軟膏() As String
            Get
                Return ResourceManager.GetString("_アフゾナ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプタコール() As String
            Get
                Return ResourceManager.GetString("_アプタコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフタシール() As String
            Get
                Return ResourceManager.GetString("_アフタシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフタゾロン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_アフタゾロン口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフタッチ() As String
            Get
                Return ResourceManager.GetString("_アフタッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフタッチ口腔用() As String
            Get
                Return ResourceManager.GetString("_アフタッチ口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプテシン() As String
            Get
                Return ResourceManager.GetString("_アプテシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプニション静注() As String
            Get
                Return ResourceManager.GetString("_アプニション静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプネカット() As String
            Get
                Return ResourceManager.GetString("_アプネカット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アブラキサン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_アブラキサン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプラクロニジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アプラクロニジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプラチン() As String
            Get
                Return ResourceManager.GetString("_アプラチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アブリスボ筋注() As String
            Get
                Return ResourceManager.GetString("_アブリスボ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプリトーン() As String
            Get
                Return ResourceManager.GetString("_アプリトーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフリベルセプト() As String
            Get
                Return ResourceManager.GetString("_アフリベルセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフリベルセプトベータ三角() As String
            Get
                Return ResourceManager.GetString("_アフリベルセプトベータ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプリンジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アプリンジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプルウェイ() As String
            Get
                Return ResourceManager.GetString("_アプルウェイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプレース() As String
            Get
                Return ResourceManager.GetString("_アプレース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプレゾリン() As String
            Get
                Return ResourceManager.GetString("_アプレゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプレゾリン注射用() As String
            Get
                Return ResourceManager.GetString("_アプレゾリン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプレピタント三角() As String
            Get
                Return ResourceManager.GetString("_アプレピタント三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アプレミラスト() As String
            Get
                Return ResourceManager.GetString("_アプレミラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフロギス() As String
            Get
                Return ResourceManager.GetString("_アフロギス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフロクアロン() As String
            Get
                Return ResourceManager.GetString("_アフロクアロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アブロシチニブ() As String
            Get
                Return ResourceManager.GetString("_アブロシチニブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アフロゾン() As String
            Get
                Return ResourceManager.GetString("_アフロゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アベマイド() As String
            Get
                Return ResourceManager.GetString("_アベマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アベマシクリブ三角() As String
            Get
                Return ResourceManager.GetString("_アベマシクリブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アペリール() As String
            Get
                Return ResourceManager.GetString("_アペリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アベルマブ三角() As String
            Get
                Return ResourceManager.GetString("_アベルマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アベロックス() As String
            Get
                Return ResourceManager.GetString("_アベロックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アヘン() As String
            Get
                Return ResourceManager.GetString("_アヘン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アヘンチンキ() As String
            Get
                Return ResourceManager.GetString("_アヘンチンキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポカイン皮下注() As String
            Get
                Return ResourceManager.GetString("_アポカイン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アボコート軟膏() As String
            Get
                Return ResourceManager.GetString("_アボコート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポジピン() As String
            Get
                Return ResourceManager.GetString("_アポジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アボダース() As String
            Get
                Return ResourceManager.GetString("_アボダース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アボダースうがい() As String
            Get
                Return ResourceManager.GetString("_アボダースうがい", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アボネックス筋注() As String
            Get
                Return ResourceManager.GetString("_アボネックス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポノール() As String
            Get
                Return ResourceManager.GetString("_アポノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポハイドローション() As String
            Get
                Return ResourceManager.GetString("_アポハイドローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アボビス() As String
            Get
                Return ResourceManager.GetString("_アボビス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポプリール() As String
            Get
                Return ResourceManager.GetString("_アポプリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポプロン() As String
            Get
                Return ResourceManager.GetString("_アポプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポモルヒネ塩酸塩皮下注() As String
            Get
                Return ResourceManager.GetString("_アポモルヒネ塩酸塩皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポラキート() As String
            Get
                Return ResourceManager.GetString("_アポラキート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アポラスノン() As String
            Get
                Return ResourceManager.GetString("_アポラスノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アボルブ() As String
            Get
                Return ResourceManager.GetString("_アボルブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アマージ() As String
            Get
                Return ResourceManager.GetString("_アマージ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アマゾロン() As String
            Get
                Return ResourceManager.GetString("_アマゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アマドラ() As String
            Get
                Return ResourceManager.GetString("_アマドラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アマリール() As String
            Get
                Return ResourceManager.GetString("_アマリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アマルエット配合() As String
            Get
                Return ResourceManager.GetString("_アマルエット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アマンタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アマンタジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミヴィッド静注() As String
            Get
                Return ResourceManager.GetString("_アミヴィッド静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミオダロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アミオダロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミオダロン塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("_アミオダロン塩酸塩静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミカシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("_アミカシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミカシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("_アミカシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミサリン() As String
            Get
                Return ResourceManager.GetString("_アミサリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミサリン注() As String
            Get
                Return ResourceManager.GetString("_アミサリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミゼットB輸液() As String
            Get
                Return ResourceManager.GetString("_アミゼットB輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミティーザ() As String
            Get
                Return ResourceManager.GetString("_アミティーザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミトリプチリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アミトリプチリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミニック輸液() As String
            Get
                Return ResourceManager.GetString("_アミニック輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノバクト配合() As String
            Get
                Return ResourceManager.GetString("_アミノバクト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノフィリン() As String
            Get
                Return ResourceManager.GetString("_アミノフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノフィリン注() As String
            Get
                Return ResourceManager.GetString("_アミノフィリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノマイラン配合() As String
            Get
                Return ResourceManager.GetString("_アミノマイラン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノメルク() As String
            Get
                Return ResourceManager.GetString("_アミノメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノレバンＥＮ配合() As String
            Get
                Return ResourceManager.GetString("_アミノレバンＥＮ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノレバン点滴静注() As String
            Get
                Return ResourceManager.GetString("_アミノレバン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノレブリン酸塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アミノレブリン酸塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノ安息香酸エチル() As String
            Get
                Return ResourceManager.GetString("_アミノ安息香酸エチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミノ安息香酸エチル軟膏() As String
            Get
                Return ResourceManager.GetString("_アミノ安息香酸エチル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミパレン輸液() As String
            Get
                Return ResourceManager.GetString("_アミパレン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミバンタマブ三角() As String
            Get
                Return ResourceManager.GetString("_アミバンタマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミファンプリジンリン酸塩() As String
            Get
                Return ResourceManager.GetString("_アミファンプリジンリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミプリン() As String
            Get
                Return ResourceManager.GetString("_アミプリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アミユー配合() As String
            Get
                Return ResourceManager.GetString("_アミユー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムヴトラ皮下注() As String
            Get
                Return ResourceManager.GetString("_アムヴトラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムシノニド() As String
            Get
                Return ResourceManager.GetString("_アムシノニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムネゾン() As String
            Get
                Return ResourceManager.GetString("_アムネゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムノレイク三角() As String
            Get
                Return ResourceManager.GetString("_アムノレイク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムバロ配合() As String
            Get
                Return ResourceManager.GetString("_アムバロ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムビゾーム点滴静注() As String
            Get
                Return ResourceManager.GetString("_アムビゾーム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムホテリシンＢ() As String
            Get
                Return ResourceManager.GetString("_アムホテリシンＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムリードクリーム() As String
            Get
                Return ResourceManager.GetString("_アムリードクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_アムルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムロジピン() As String
            Get
                Return ResourceManager.GetString("_アムロジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("_アムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムロジピンベシル酸塩アトルバスタチンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("_アムロジピンベシル酸塩アトルバスタチンカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムロジピンベシル酸塩カンデサルタンシレキセチル() As String
            Get
                Return ResourceManager.GetString("_アムロジピンベシル酸塩カンデサルタンシレキセチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アムロジン() As String
            Get
                Return ResourceManager.GetString("_アムロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメジール() As String
            Get
                Return ResourceManager.GetString("_アメジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメジニウムメチル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_アメジニウムメチル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメジニン() As String
            Get
                Return ResourceManager.GetString("_アメジニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメナメビル() As String
            Get
                Return ResourceManager.GetString("_アメナメビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメナリーフ() As String
            Get
                Return ResourceManager.GetString("_アメナリーフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメパロモ() As String
            Get
                Return ResourceManager.GetString("_アメパロモ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アメルＳ() As String
            Get
                Return ResourceManager.GetString("_アメルＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキサピン() As String
            Get
                Return ResourceManager.GetString("_アモキサピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキサン() As String
            Get
                Return ResourceManager.GetString("_アモキサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリン() As String
            Get
                Return ResourceManager.GetString("_アモキシシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリンクラリスロマイシンラベプラゾール() As String
            Get
                Return ResourceManager.GetString("_アモキシシリンクラリスロマイシンラベプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリンクラリスロマイシンランソプラゾール() As String
            Get
                Return ResourceManager.GetString("_アモキシシリンクラリスロマイシンランソプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリンボノプラザンフマル酸塩メトロニダゾール() As String
            Get
                Return ResourceManager.GetString("_アモキシシリンボノプラザンフマル酸塩メトロニダゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリンメトロニダゾールラベプラゾール() As String
            Get
                Return ResourceManager.GetString("_アモキシシリンメトロニダゾールラベプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリンメトロニダゾールランソプラゾール() As String
            Get
                Return ResourceManager.GetString("_アモキシシリンメトロニダゾールランソプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリン水和物クラブラン酸カリウム() As String
            Get
                Return ResourceManager.GetString("_アモキシシリン水和物クラブラン酸カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモキシシリン水和物クラリスロマイシンボノプラザンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_アモキシシリン水和物クラリスロマイシンボノプラザンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモスラロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アモスラロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモセパシン() As String
            Get
                Return ResourceManager.GetString("_アモセパシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモバルビタール() As String
            Get
                Return ResourceManager.GetString("_アモバルビタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモバン() As String
            Get
                Return ResourceManager.GetString("_アモバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモバンテス() As String
            Get
                Return ResourceManager.GetString("_アモバンテス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモペニキシン() As String
            Get
                Return ResourceManager.GetString("_アモペニキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモリン() As String
            Get
                Return ResourceManager.GetString("_アモリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アモロルフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_アモロルフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラーゼ() As String
            Get
                Return ResourceManager.GetString("_アラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラエビン() As String
            Get
                Return ResourceManager.GetString("_アラエビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラグリオ三角() As String
            Get
                Return ResourceManager.GetString("_アラグリオ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラジオフ点眼() As String
            Get
                Return ResourceManager.GetString("_アラジオフ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラセナＡクリーム() As String
            Get
                Return ResourceManager.GetString("_アラセナＡクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラセナA点滴静注() As String
            Get
                Return ResourceManager.GetString("_アラセナA点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラセナＡ軟膏() As String
            Get
                Return ResourceManager.GetString("_アラセナＡ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラセプリル() As String
            Get
                Return ResourceManager.GetString("_アラセプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラセプル() As String
            Get
                Return ResourceManager.GetString("_アラセプル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラニジピン() As String
            Get
                Return ResourceManager.GetString("_アラニジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラノンジー静注三角() As String
            Get
                Return ResourceManager.GetString("_アラノンジー静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラバ() As String
            Get
                Return ResourceManager.GetString("_アラバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラベル三角() As String
            Get
                Return ResourceManager.GetString("_アラベル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アラミスト点鼻噴霧用() As String
            Get
                Return ResourceManager.GetString("_アラミスト点鼻噴霧用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アランタ() As String
            Get
                Return ResourceManager.GetString("_アランタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アランダール() As String
            Get
                Return ResourceManager.GetString("_アランダール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリアロンＦ() As String
            Get
                Return ResourceManager.GetString("_アリアロンＦ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリーゼＮ() As String
            Get
                Return ResourceManager.GetString("_アリーゼＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリーゼＳ配合() As String
            Get
                Return ResourceManager.GetString("_アリーゼＳ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリカンテ() As String
            Get
                Return ResourceManager.GetString("_アリカンテ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリクストラ皮下注() As String
            Get
                Return ResourceManager.GetString("_アリクストラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリケイス() As String
            Get
                Return ResourceManager.GetString("_アリケイス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリスキレンフマル酸() As String
            Get
                Return ResourceManager.GetString("_アリスキレンフマル酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリスメット() As String
            Get
                Return ResourceManager.GetString("_アリスメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリスリズム() As String
            Get
                Return ResourceManager.GetString("_アリスリズム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリセプト() As String
            Get
                Return ResourceManager.GetString("_アリセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリチア配合() As String
            Get
                Return ResourceManager.GetString("_アリチア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリッサ配合() As String
            Get
                Return ResourceManager.GetString("_アリッサ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリドネ() As String
            Get
                Return ResourceManager.GetString("_アリドネ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリナミンＦ注() As String
            Get
                Return ResourceManager.GetString("_アリナミンＦ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _アリナミンＦ糖衣() As String
            Get
                Return ResourceManager.GetString("_アリナミンＦ糖衣", resourceCulture)
            End Get
        End Property

    End Module

End Namespace
