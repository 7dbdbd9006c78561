Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _エンリゾ() As String
            Get
                Return ResourceManager.GetString("_エンリゾ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _エンレスト() As String
            Get
                Return ResourceManager.GetString("_エンレスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オイグルコン() As String
            Get
                Return ResourceManager.GetString("_オイグルコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オイテンシン() As String
            Get
                Return ResourceManager.GetString("_オイテンシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オイラゾンクリーム() As String
            Get
                Return ResourceManager.GetString("_オイラゾンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オイラックスＨクリーム() As String
            Get
                Return ResourceManager.GetString("_オイラックスＨクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オイラックスクリーム() As String
            Get
                Return ResourceManager.GetString("_オイラックスクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウギケンチュウトウ黄耆建中湯() As String
            Get
                Return ResourceManager.GetString("_オウギケンチュウトウ黄耆建中湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウギ黄耆() As String
            Get
                Return ResourceManager.GetString("_オウギ黄耆", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウゴントウ黄芩湯() As String
            Get
                Return ResourceManager.GetString("_オウゴントウ黄芩湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウゴン黄芩() As String
            Get
                Return ResourceManager.GetString("_オウゴン黄芩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウバク黄柏() As String
            Get
                Return ResourceManager.GetString("_オウバク黄柏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウヒ桜皮() As String
            Get
                Return ResourceManager.GetString("_オウヒ桜皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウレンゲドクトウ黄連解毒湯() As String
            Get
                Return ResourceManager.GetString("_オウレンゲドクトウ黄連解毒湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウレントウ黄連湯() As String
            Get
                Return ResourceManager.GetString("_オウレントウ黄連湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オウレン黄連() As String
            Get
                Return ResourceManager.GetString("_オウレン黄連", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーキシスタービュヘイラー() As String
            Get
                Return ResourceManager.GetString("_オーキシスタービュヘイラー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーグメンチン配合() As String
            Get
                Return ResourceManager.GetString("_オーグメンチン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オークル() As String
            Get
                Return ResourceManager.GetString("_オークル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーソ７７７() As String
            Get
                Return ResourceManager.GetString("_オーソ７７７", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーソＭ() As String
            Get
                Return ResourceManager.GetString("_オーソＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オータイロ三角() As String
            Get
                Return ResourceManager.GetString("_オータイロ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーツカMV注() As String
            Get
                Return ResourceManager.GetString("_オーツカMV注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーネスＮ配合顆粒() As String
            Get
                Return ResourceManager.GetString("_オーネスＮ配合顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーネスＳＰ配合カプセル() As String
            Get
                Return ResourceManager.GetString("_オーネスＳＰ配合カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーネスＳＴ配合錠() As String
            Get
                Return ResourceManager.GetString("_オーネスＳＴ配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーネスＳＺ配合() As String
            Get
                Return ResourceManager.GetString("_オーネスＳＺ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーネスミン() As String
            Get
                Return ResourceManager.GetString("_オーネスミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーハラキシン() As String
            Get
                Return ResourceManager.GetString("_オーハラキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーハラキシン点眼() As String
            Get
                Return ResourceManager.GetString("_オーハラキシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーファディン() As String
            Get
                Return ResourceManager.GetString("_オーファディン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーラップ() As String
            Get
                Return ResourceManager.GetString("_オーラップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーラノフィン() As String
            Get
                Return ResourceManager.GetString("_オーラノフィン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーラ注歯科用() As String
            Get
                Return ResourceManager.GetString("_オーラ注歯科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オールパールン() As String
            Get
                Return ResourceManager.GetString("_オールパールン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーレキシン() As String
            Get
                Return ResourceManager.GetString("_オーレキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オーロライド() As String
            Get
                Return ResourceManager.GetString("_オーロライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキコナール() As String
            Get
                Return ResourceManager.GetString("_オキコナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサゾラム() As String
            Get
                Return ResourceManager.GetString("_オキサゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサテクト() As String
            Get
                Return ResourceManager.GetString("_オキサテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサトーワ() As String
            Get
                Return ResourceManager.GetString("_オキサトーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサトミド() As String
            Get
                Return ResourceManager.GetString("_オキサトミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサプロジン() As String
            Get
                Return ResourceManager.GetString("_オキサプロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサリプラチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_オキサリプラチン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサロールローション() As String
            Get
                Return ResourceManager.GetString("_オキサロールローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサロール注() As String
            Get
                Return ResourceManager.GetString("_オキサロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキサロール軟膏() As String
            Get
                Return ResourceManager.GetString("_オキサロール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコドン三角() As String
            Get
                Return ResourceManager.GetString("_オキシコドン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコドン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_オキシコドン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコドン塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_オキシコドン塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコドン注三角() As String
            Get
                Return ResourceManager.GetString("_オキシコドン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("_オキシコナゾール硝酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコナゾール硝酸塩膣錠() As String
            Get
                Return ResourceManager.GetString("_オキシコナゾール硝酸塩膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシコンチン三角() As String
            Get
                Return ResourceManager.GetString("_オキシコンチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシテトラコーン歯科用挿入剤() As String
            Get
                Return ResourceManager.GetString("_オキシテトラコーン歯科用挿入剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシテトラサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_オキシテトラサイクリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシテトラサイクリン塩酸塩ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_オキシテトラサイクリン塩酸塩ヒドロコルチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシトシン注() As String
            Get
                Return ResourceManager.GetString("_オキシトシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシトロピウム臭化物() As String
            Get
                Return ResourceManager.GetString("_オキシトロピウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシブチニン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_オキシブチニン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシブプロカイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_オキシブプロカイン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシブプロカイン塩酸塩ミニムス点眼() As String
            Get
                Return ResourceManager.GetString("_オキシブプロカイン塩酸塩ミニムス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシブプロカイン塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("_オキシブプロカイン塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシペルチン() As String
            Get
                Return ResourceManager.GetString("_オキシペルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシメタゾリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_オキシメタゾリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキシメテバノール() As String
            Get
                Return ResourceManager.GetString("_オキシメテバノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキセサゼイン() As String
            Get
                Return ResourceManager.GetString("_オキセサゼイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_オキナゾールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキナゾール外用液() As String
            Get
                Return ResourceManager.GetString("_オキナゾール外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキナゾール膣錠() As String
            Get
                Return ResourceManager.GetString("_オキナゾール膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキネスジン() As String
            Get
                Return ResourceManager.GetString("_オキネスジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキノーム三角() As String
            Get
                Return ResourceManager.GetString("_オキノーム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキファスト注三角() As String
            Get
                Return ResourceManager.GetString("_オキファスト注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキミナス() As String
            Get
                Return ResourceManager.GetString("_オキミナス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オキロット() As String
            Get
                Return ResourceManager.GetString("_オキロット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オクソラレン() As String
            Get
                Return ResourceManager.GetString("_オクソラレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オクトコグベータ() As String
            Get
                Return ResourceManager.GetString("_オクトコグベータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オクトチアミン() As String
            Get
                Return ResourceManager.GetString("_オクトチアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オクトレオチド皮下注三角() As String
            Get
                Return ResourceManager.GetString("_オクトレオチド皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オクトレオチド酢酸塩皮下注三角() As String
            Get
                Return ResourceManager.GetString("_オクトレオチド酢酸塩皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オザグレル() As String
            Get
                Return ResourceManager.GetString("_オザグレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オザグレルNa静注() As String
            Get
                Return ResourceManager.GetString("_オザグレルNa静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オザグレルナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("_オザグレルナトリウム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オザグレル塩酸水和物() As String
            Get
                Return ResourceManager.GetString("_オザグレル塩酸水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オシアット() As String
            Get
                Return ResourceManager.GetString("_オシアット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オシメルチニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("_オシメルチニブメシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オシロドロスタットリン酸塩() As String
            Get
                Return ResourceManager.GetString("_オシロドロスタットリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オスタバロ皮下注() As String
            Get
                Return ResourceManager.GetString("_オスタバロ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オステラック() As String
            Get
                Return ResourceManager.GetString("_オステラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オステン() As String
            Get
                Return ResourceManager.GetString("_オステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オスノン() As String
            Get
                Return ResourceManager.GetString("_オスノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オスバン消毒() As String
            Get
                Return ResourceManager.GetString("_オスバン消毒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オスペイン() As String
            Get
                Return ResourceManager.GetString("_オスペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オスポロット() As String
            Get
                Return ResourceManager.GetString("_オスポロット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オゼックス() As String
            Get
                Return ResourceManager.GetString("_オゼックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オゼックス点眼() As String
            Get
                Return ResourceManager.GetString("_オゼックス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オゼノキサシン() As String
            Get
                Return ResourceManager.GetString("_オゼノキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オセファジン() As String
            Get
                Return ResourceManager.GetString("_オセファジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オセルタミビル() As String
            Get
                Return ResourceManager.GetString("_オセルタミビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オセルタミビルリン酸塩() As String
            Get
                Return ResourceManager.GetString("_オセルタミビルリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オゼンピック皮下注() As String
            Get
                Return ResourceManager.GetString("_オゼンピック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オゾラリズマブ() As String
            Get
                Return ResourceManager.GetString("_オゾラリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オダイン三角() As String
            Get
                Return ResourceManager.GetString("_オダイン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オタノール() As String
            Get
                Return ResourceManager.GetString("_オタノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オダノン() As String
            Get
                Return ResourceManager.GetString("_オダノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _おたふくかぜワクチン() As String
            Get
                Return ResourceManager.GetString("_おたふくかぜワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オツジトウ乙字湯() As String
            Get
                Return ResourceManager.GetString("_オツジトウ乙字湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オテズラ() As String
            Get
                Return ResourceManager.GetString("_オテズラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オデフシィ配合() As String
            Get
                Return ResourceManager.GetString("_オデフシィ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オドメール点眼() As String
            Get
                Return ResourceManager.GetString("_オドメール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オドリック() As String
            Get
                Return ResourceManager.GetString("_オドリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オニバイド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_オニバイド点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オノアクト点滴静注() As String
            Get
                Return ResourceManager.GetString("_オノアクト点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オノン() As String
            Get
                Return ResourceManager.GetString("_オノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オパイリン() As String
            Get
                Return ResourceManager.GetString("_オパイリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オパフェルミン() As String
            Get
                Return ResourceManager.GetString("_オパフェルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オパプロスモン() As String
            Get
                Return ResourceManager.GetString("_オパプロスモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オパルモン() As String
            Get
                Return ResourceManager.GetString("_オパルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オピカポン() As String
            Get
                Return ResourceManager.GetString("_オピカポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オビザー静注() As String
            Get
                Return ResourceManager.GetString("_オビザー静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オピセゾールＡ() As String
            Get
                Return ResourceManager.GetString("_オピセゾールＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オピセゾールコデイン() As String
            Get
                Return ResourceManager.GetString("_オピセゾールコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オビソート注射用() As String
            Get
                Return ResourceManager.GetString("_オビソート注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オビドレル皮下注() As String
            Get
                Return ResourceManager.GetString("_オビドレル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オビヌツズマブ三角() As String
            Get
                Return ResourceManager.GetString("_オビヌツズマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オファコル() As String
            Get
                Return ResourceManager.GetString("_オファコル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オファツムマブ() As String
            Get
                Return ResourceManager.GetString("_オファツムマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オプール点眼() As String
            Get
                Return ResourceManager.GetString("_オプール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフェブ三角() As String
            Get
                Return ResourceManager.GetString("_オフェブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフサチンクＴ() As String
            Get
                Return ResourceManager.GetString("_オフサチンクＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフサリンＰ点眼() As String
            Get
                Return ResourceManager.GetString("_オフサリンＰ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフサロン点眼() As String
            Get
                Return ResourceManager.GetString("_オフサロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オプジーボ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_オプジーボ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オプスミット() As String
            Get
                Return ResourceManager.GetString("_オプスミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オプソ内服液三角() As String
            Get
                Return ResourceManager.GetString("_オプソ内服液三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフタルギー点眼() As String
            Get
                Return ResourceManager.GetString("_オフタルギー点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフタルムＫ() As String
            Get
                Return ResourceManager.GetString("_オフタルムＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフタルムＫ配合() As String
            Get
                Return ResourceManager.GetString("_オフタルムＫ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オプチラン() As String
            Get
                Return ResourceManager.GetString("_オプチラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフテクター点眼() As String
            Get
                Return ResourceManager.GetString("_オフテクター点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフビット() As String
            Get
                Return ResourceManager.GetString("_オフビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフミック点眼() As String
            Get
                Return ResourceManager.GetString("_オフミック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オブランゼ() As String
            Get
                Return ResourceManager.GetString("_オブランゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキサシン() As String
            Get
                Return ResourceManager.GetString("_オフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("_オフロキサシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキサシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("_オフロキサシン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキサシン耳科用() As String
            Get
                Return ResourceManager.GetString("_オフロキサシン耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキサット点眼() As String
            Get
                Return ResourceManager.GetString("_オフロキサット点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキシン() As String
            Get
                Return ResourceManager.GetString("_オフロキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキシン点眼() As String
            Get
                Return ResourceManager.GetString("_オフロキシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オフロキシン眼() As String
            Get
                Return ResourceManager.GetString("_オフロキシン眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オペアミン() As String
            Get
                Return ResourceManager.GetString("_オペアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オペタール() As String
            Get
                Return ResourceManager.GetString("_オペタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オペプリム三角() As String
            Get
                Return ResourceManager.GetString("_オペプリム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オマリグリプチン() As String
            Get
                Return ResourceManager.GetString("_オマリグリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オマリズマブ() As String
            Get
                Return ResourceManager.GetString("_オマリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オミデネパグイソプロピル() As String
            Get
                Return ResourceManager.GetString("_オミデネパグイソプロピル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オムジャラ三角() As String
            Get
                Return ResourceManager.GetString("_オムジャラ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オムビタスビル水和物パリタプレビル水和物リトナビル() As String
            Get
                Return ResourceManager.GetString("_オムビタスビル水和物パリタプレビル水和物リトナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメガ３脂肪酸エチル() As String
            Get
                Return ResourceManager.GetString("_オメガ３脂肪酸エチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメガシン点滴用() As String
            Get
                Return ResourceManager.GetString("_オメガシン点滴用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメプトロール() As String
            Get
                Return ResourceManager.GetString("_オメプトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメプラール() As String
            Get
                Return ResourceManager.GetString("_オメプラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメプラゾール() As String
            Get
                Return ResourceManager.GetString("_オメプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメプラゾール注() As String
            Get
                Return ResourceManager.GetString("_オメプラゾール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメプラゾン() As String
            Get
                Return ResourceManager.GetString("_オメプラゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメプロトン() As String
            Get
                Return ResourceManager.GetString("_オメプロトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オメラップ() As String
            Get
                Return ResourceManager.GetString("_オメラップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラスポア() As String
            Get
                Return ResourceManager.GetString("_オラスポア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラセフ() As String
            Get
                Return ResourceManager.GetString("_オラセフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラデオ() As String
            Get
                Return ResourceManager.GetString("_オラデオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラドールトローチ() As String
            Get
                Return ResourceManager.GetString("_オラドールトローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラパリブ三角() As String
            Get
                Return ResourceManager.GetString("_オラパリブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラビ口腔用() As String
            Get
                Return ResourceManager.GetString("_オラビ口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オラペネム() As String
            Get
                Return ResourceManager.GetString("_オラペネム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オランザピン() As String
            Get
                Return ResourceManager.GetString("_オランザピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オリザチーム() As String
            Get
                Return ResourceManager.GetString("_オリザチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オリピス内服() As String
            Get
                Return ResourceManager.GetString("_オリピス内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オリフェン() As String
            Get
                Return ResourceManager.GetString("_オリフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オリプダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("_オリプダーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オリベート() As String
            Get
                Return ResourceManager.GetString("_オリベート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルガドロン注() As String
            Get
                Return ResourceManager.GetString("_オルガドロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルガドロン点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("_オルガドロン点眼点耳点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルカビット点眼() As String
            Get
                Return ResourceManager.GetString("_オルカビット点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルガラン静注() As String
            Get
                Return ResourceManager.GetString("_オルガラン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルカロール() As String
            Get
                Return ResourceManager.GetString("_オルカロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルケディア() As String
            Get
                Return ResourceManager.GetString("_オルケディア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルセノン軟膏() As String
            Get
                Return ResourceManager.GetString("_オルセノン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルダミン注() As String
            Get
                Return ResourceManager.GetString("_オルダミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルヂス() As String
            Get
                Return ResourceManager.GetString("_オルヂス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルツビーオ静注() As String
            Get
                Return ResourceManager.GetString("_オルツビーオ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルテクサー口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("_オルテクサー口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルドレブ点滴静注() As String
            Get
                Return ResourceManager.GetString("_オルドレブ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルプリノン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_オルプリノン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルプロリクス静注() As String
            Get
                Return ResourceManager.GetString("_オルプロリクス静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルベスコインヘラー吸入用() As String
            Get
                Return ResourceManager.GetString("_オルベスコインヘラー吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルミエント() As String
            Get
                Return ResourceManager.GetString("_オルミエント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルメサルタン() As String
            Get
                Return ResourceManager.GetString("_オルメサルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルメサルタンメドキソミル() As String
            Get
                Return ResourceManager.GetString("_オルメサルタンメドキソミル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルメサルタンメドキソミルアゼルニジピン() As String
            Get
                Return ResourceManager.GetString("_オルメサルタンメドキソミルアゼルニジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルメテック() As String
            Get
                Return ResourceManager.GetString("_オルメテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オルル() As String
            Get
                Return ResourceManager.GetString("_オルル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オレンシア注() As String
            Get
                Return ResourceManager.GetString("_オレンシア注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オロサルジン() As String
            Get
                Return ResourceManager.GetString("_オロサルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オロナイン外用() As String
            Get
                Return ResourceManager.GetString("_オロナイン外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オロパタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_オロパタジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オロパタジン点眼() As String
            Get
                Return ResourceManager.GetString("_オロパタジン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オロロックス内服() As String
            Get
                Return ResourceManager.GetString("_オロロックス内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンキャスパー点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_オンキャスパー点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オングリザ() As String
            Get
                Return ResourceManager.GetString("_オングリザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンコビン注三角() As String
            Get
                Return ResourceManager.GetString("_オンコビン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンジェンティス() As String
            Get
                Return ResourceManager.GetString("_オンジェンティス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンジ遠志() As String
            Get
                Return ResourceManager.GetString("_オンジ遠志", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンダンセトロン三角() As String
            Get
                Return ResourceManager.GetString("_オンダンセトロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンダンセトロン塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_オンダンセトロン塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンダンセトロン注三角() As String
            Get
                Return ResourceManager.GetString("_オンダンセトロン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンデキサ静注() As String
            Get
                Return ResourceManager.GetString("_オンデキサ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンパットロ点滴静注() As String
            Get
                Return ResourceManager.GetString("_オンパットロ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンフルール() As String
            Get
                Return ResourceManager.GetString("_オンフルール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンブレス吸入用() As String
            Get
                Return ResourceManager.GetString("_オンブレス吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _オンボー注() As String
            Get
                Return ResourceManager.GetString("_オンボー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _カージリン() As String
            Get
                Return ResourceManager.GetString("_カージリン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
