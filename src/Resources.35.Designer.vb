Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _ライトゲン配合() As String
            Get
                Return ResourceManager.GetString("_ライトゲン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ライドラース() As String
            Get
                Return ResourceManager.GetString("_ライドラース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ライブリバント点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ライブリバント点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ライペック() As String
            Get
                Return ResourceManager.GetString("_ライペック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ライラ() As String
            Get
                Return ResourceManager.GetString("_ライラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラインタット() As String
            Get
                Return ResourceManager.GetString("_ラインタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラウリル硫酸ジフェンヒドラミン() As String
            Get
                Return ResourceManager.GetString("_ラウリル硫酸ジフェンヒドラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラキソデート内用() As String
            Get
                Return ResourceManager.GetString("_ラキソデート内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラキソベロン() As String
            Get
                Return ResourceManager.GetString("_ラキソベロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクール冷シップ() As String
            Get
                Return ResourceManager.GetString("_ラクール冷シップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクール温シップ() As String
            Get
                Return ResourceManager.GetString("_ラクール温シップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクスパン() As String
            Get
                Return ResourceManager.GetString("_ラクスパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクチーム() As String
            Get
                Return ResourceManager.GetString("_ラクチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクチトール水和物() As String
            Get
                Return ResourceManager.GetString("_ラクチトール水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクツロース() As String
            Get
                Return ResourceManager.GetString("_ラクツロース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクティオンパップ() As String
            Get
                Return ResourceManager.GetString("_ラクティオンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクデーン() As String
            Get
                Return ResourceManager.GetString("_ラクデーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクトビオン酸エリスロマイシンコリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_ラクトビオン酸エリスロマイシンコリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクトミン() As String
            Get
                Return ResourceManager.GetString("_ラクトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラグノス() As String
            Get
                Return ResourceManager.GetString("_ラグノス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクボン() As String
            Get
                Return ResourceManager.GetString("_ラクボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクマーゼ() As String
            Get
                Return ResourceManager.GetString("_ラクマーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラクリミン点眼() As String
            Get
                Return ResourceManager.GetString("_ラクリミン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラゲブリオ() As String
            Get
                Return ResourceManager.GetString("_ラゲブリオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラコール() As String
            Get
                Return ResourceManager.GetString("_ラコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラコサミド() As String
            Get
                Return ResourceManager.GetString("_ラコサミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラコビール() As String
            Get
                Return ResourceManager.GetString("_ラコビール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラサギリンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_ラサギリンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラジカット() As String
            Get
                Return ResourceManager.GetString("_ラジカット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラジカット点滴静注() As String
            Get
                Return ResourceManager.GetString("_ラジカット点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラジストミン() As String
            Get
                Return ResourceManager.GetString("_ラジストミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラシックス() As String
            Get
                Return ResourceManager.GetString("_ラシックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラシックス注() As String
            Get
                Return ResourceManager.GetString("_ラシックス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラジレス() As String
            Get
                Return ResourceManager.GetString("_ラジレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスクフロキサシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ラスクフロキサシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラステットＳ三角() As String
            Get
                Return ResourceManager.GetString("_ラステットＳ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラステット注三角() As String
            Get
                Return ResourceManager.GetString("_ラステット注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスビック() As String
            Get
                Return ResourceManager.GetString("_ラスビック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスビック点滴静注() As String
            Get
                Return ResourceManager.GetString("_ラスビック点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスプジン() As String
            Get
                Return ResourceManager.GetString("_ラスプジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスブリカーゼ三角() As String
            Get
                Return ResourceManager.GetString("_ラスブリカーゼ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスミジタンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("_ラスミジタンコハク酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラスリテック点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_ラスリテック点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラセナマイシン() As String
            Get
                Return ResourceManager.GetString("_ラセナマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラソプラン() As String
            Get
                Return ResourceManager.GetString("_ラソプラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラタチモ配合点眼() As String
            Get
                Return ResourceManager.GetString("_ラタチモ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラタノプロスト() As String
            Get
                Return ResourceManager.GetString("_ラタノプロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラタノプロストチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_ラタノプロストチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラタノプロストマレイン酸チモロール() As String
            Get
                Return ResourceManager.GetString("_ラタノプロストマレイン酸チモロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラタノプロスト点眼() As String
            Get
                Return ResourceManager.GetString("_ラタノプロスト点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラタモキセフナトリウム() As String
            Get
                Return ResourceManager.GetString("_ラタモキセフナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラツーダ() As String
            Get
                Return ResourceManager.GetString("_ラツーダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラッカルミン() As String
            Get
                Return ResourceManager.GetString("_ラッカルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラックビー() As String
            Get
                Return ResourceManager.GetString("_ラックビー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラックビーＲ() As String
            Get
                Return ResourceManager.GetString("_ラックビーＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラックビー微粒Ｎ() As String
            Get
                Return ResourceManager.GetString("_ラックビー微粒Ｎ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラックメロン() As String
            Get
                Return ResourceManager.GetString("_ラックメロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラディオガルダーゼ() As String
            Get
                Return ResourceManager.GetString("_ラディオガルダーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラデン() As String
            Get
                Return ResourceManager.GetString("_ラデン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラトボレール() As String
            Get
                Return ResourceManager.GetString("_ラトボレール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラドリッド() As String
            Get
                Return ResourceManager.GetString("_ラドリッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラナデルマブ() As String
            Get
                Return ResourceManager.GetString("_ラナデルマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニザック() As String
            Get
                Return ResourceManager.GetString("_ラニザック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニタック() As String
            Get
                Return ResourceManager.GetString("_ラニタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニチザン() As String
            Get
                Return ResourceManager.GetString("_ラニチザン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニチジン() As String
            Get
                Return ResourceManager.GetString("_ラニチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニチジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ラニチジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニナミビルオクタン酸エステル水和物() As String
            Get
                Return ResourceManager.GetString("_ラニナミビルオクタン酸エステル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニビズマブ() As String
            Get
                Return ResourceManager.GetString("_ラニビズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニビズマブBS硝子体内注() As String
            Get
                Return ResourceManager.GetString("_ラニビズマブBS硝子体内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニムスチン三角() As String
            Get
                Return ResourceManager.GetString("_ラニムスチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニメルク() As String
            Get
                Return ResourceManager.GetString("_ラニメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラニラピッド() As String
            Get
                Return ResourceManager.GetString("_ラニラピッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラノコナゾール() As String
            Get
                Return ResourceManager.GetString("_ラノコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラノビ() As String
            Get
                Return ResourceManager.GetString("_ラノビ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラノフェン() As String
            Get
                Return ResourceManager.GetString("_ラノフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラノミン() As String
            Get
                Return ResourceManager.GetString("_ラノミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラパチニブトシル酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("_ラパチニブトシル酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラバミコム配合() As String
            Get
                Return ResourceManager.GetString("_ラバミコム配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラパリムス() As String
            Get
                Return ResourceManager.GetString("_ラパリムス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラパリムスゲル() As String
            Get
                Return ResourceManager.GetString("_ラパリムスゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラピアクタ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ラピアクタ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラビピュール筋注() As String
            Get
                Return ResourceManager.GetString("_ラビピュール筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラピフォートワイプ() As String
            Get
                Return ResourceManager.GetString("_ラピフォートワイプ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラビン() As String
            Get
                Return ResourceManager.GetString("_ラビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラフェンタテープ三角() As String
            Get
                Return ResourceManager.GetString("_ラフェンタテープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラフセジン() As String
            Get
                Return ResourceManager.GetString("_ラフセジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラブチーム() As String
            Get
                Return ResourceManager.GetString("_ラブチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラフチジン() As String
            Get
                Return ResourceManager.GetString("_ラフチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラブリズマブ() As String
            Get
                Return ResourceManager.GetString("_ラブリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベキュアパック() As String
            Get
                Return ResourceManager.GetString("_ラベキュアパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベタロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ラベタロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベファインパック() As String
            Get
                Return ResourceManager.GetString("_ラベファインパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベプラゾールＮａ() As String
            Get
                Return ResourceManager.GetString("_ラベプラゾールＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベプラゾールＮａ塩() As String
            Get
                Return ResourceManager.GetString("_ラベプラゾールＮａ塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベプラゾールナトリウム() As String
            Get
                Return ResourceManager.GetString("_ラベプラゾールナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラベルフィーユ() As String
            Get
                Return ResourceManager.GetString("_ラベルフィーユ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラボナ() As String
            Get
                Return ResourceManager.GetString("_ラボナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラボナール注射用() As String
            Get
                Return ResourceManager.GetString("_ラボナール注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラマトロバン() As String
            Get
                Return ResourceManager.GetString("_ラマトロバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミアン() As String
            Get
                Return ResourceManager.GetString("_ラミアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミクタール() As String
            Get
                Return ResourceManager.GetString("_ラミクタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミシール() As String
            Get
                Return ResourceManager.GetString("_ラミシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミシールクリーム() As String
            Get
                Return ResourceManager.GetString("_ラミシールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミシール外用() As String
            Get
                Return ResourceManager.GetString("_ラミシール外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミセンス() As String
            Get
                Return ResourceManager.GetString("_ラミセンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミタレート() As String
            Get
                Return ResourceManager.GetString("_ラミタレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミテクト() As String
            Get
                Return ResourceManager.GetString("_ラミテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミブジン() As String
            Get
                Return ResourceManager.GetString("_ラミブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミブジンアバカビル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_ラミブジンアバカビル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラミブジン硫酸アバカビル() As String
            Get
                Return ResourceManager.GetString("_ラミブジン硫酸アバカビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラムシルマブ三角() As String
            Get
                Return ResourceManager.GetString("_ラムシルマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラメルテオン() As String
            Get
                Return ResourceManager.GetString("_ラメルテオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラモセトロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ラモセトロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラモセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ラモセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラモトリギン() As String
            Get
                Return ResourceManager.GetString("_ラモトリギン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラリキシン() As String
            Get
                Return ResourceManager.GetString("_ラリキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラリルドン() As String
            Get
                Return ResourceManager.GetString("_ラリルドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラルテグラビルカリウム() As String
            Get
                Return ResourceManager.GetString("_ラルテグラビルカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラルビル() As String
            Get
                Return ResourceManager.GetString("_ラルビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラロキシフェン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_ラロキシフェン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラロトレクチニブ硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("_ラロトレクチニブ硫酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ラロニダーゼ() As String
            Get
                Return ResourceManager.GetString("_ラロニダーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランクリック() As String
            Get
                Return ResourceManager.GetString("_ランクリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランサップ() As String
            Get
                Return ResourceManager.GetString("_ランサップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランジオロール塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("_ランジオロール塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランソプラゾール() As String
            Get
                Return ResourceManager.GetString("_ランソプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランソラール() As String
            Get
                Return ResourceManager.GetString("_ランソラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランタス注() As String
            Get
                Return ResourceManager.GetString("_ランタス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランダ注三角() As String
            Get
                Return ResourceManager.GetString("_ランダ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランツジールコーワ() As String
            Get
                Return ResourceManager.GetString("_ランツジールコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランデールチオン() As String
            Get
                Return ResourceManager.GetString("_ランデールチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランデールチオンＳ() As String
            Get
                Return ResourceManager.GetString("_ランデールチオンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランデールン() As String
            Get
                Return ResourceManager.GetString("_ランデールン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランデル() As String
            Get
                Return ResourceManager.GetString("_ランデル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランテロール() As String
            Get
                Return ResourceManager.GetString("_ランテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランドセン() As String
            Get
                Return ResourceManager.GetString("_ランドセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランピオンパック() As String
            Get
                Return ResourceManager.GetString("_ランピオンパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランプレン() As String
            Get
                Return ResourceManager.GetString("_ランプレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランマーク皮下注() As String
            Get
                Return ResourceManager.GetString("_ランマーク皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ランレオチド酢酸塩() As String
            Get
                Return ResourceManager.GetString("_ランレオチド酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リアメット配合() As String
            Get
                Return ResourceManager.GetString("_リアメット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リアルダ() As String
            Get
                Return ResourceManager.GetString("_リアルダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーゼ() As String
            Get
                Return ResourceManager.GetString("_リーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーダイＭＭ配合() As String
            Get
                Return ResourceManager.GetString("_リーダイＭＭ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーダイ配合() As String
            Get
                Return ResourceManager.GetString("_リーダイ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーダイ配合錠() As String
            Get
                Return ResourceManager.GetString("_リーダイ配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーナック() As String
            Get
                Return ResourceManager.GetString("_リーナック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーバクト配合() As String
            Get
                Return ResourceManager.GetString("_リーバクト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーマス() As String
            Get
                Return ResourceManager.GetString("_リーマス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リーメント() As String
            Get
                Return ResourceManager.GetString("_リーメント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リウマトレックス() As String
            Get
                Return ResourceManager.GetString("_リウマトレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リエントン点眼() As String
            Get
                Return ResourceManager.GetString("_リエントン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リオシグアト() As String
            Get
                Return ResourceManager.GetString("_リオシグアト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リオチロニンナトリウム() As String
            Get
                Return ResourceManager.GetString("_リオチロニンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リオナ() As String
            Get
                Return ResourceManager.GetString("_リオナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リオハード() As String
            Get
                Return ResourceManager.GetString("_リオハード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リオベル配合() As String
            Get
                Return ResourceManager.GetString("_リオベル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リオレサール() As String
            Get
                Return ResourceManager.GetString("_リオレサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リカバリン() As String
            Get
                Return ResourceManager.GetString("_リカバリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リカマイシン() As String
            Get
                Return ResourceManager.GetString("_リカマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リカムビス水懸筋注() As String
            Get
                Return ResourceManager.GetString("_リカムビス水懸筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リカルボン() As String
            Get
                Return ResourceManager.GetString("_リカルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リキシセナチド() As String
            Get
                Return ResourceManager.GetString("_リキシセナチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リキスミア皮下注() As String
            Get
                Return ResourceManager.GetString("_リキスミア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リクシアナ() As String
            Get
                Return ResourceManager.GetString("_リクシアナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リクモース() As String
            Get
                Return ResourceManager.GetString("_リクモース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リクラスト点滴静注() As String
            Get
                Return ResourceManager.GetString("_リクラスト点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リグロス歯科用液() As String
            Get
                Return ResourceManager.GetString("_リグロス歯科用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リコチオン() As String
            Get
                Return ResourceManager.GetString("_リコチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リコモジュリン点滴静注() As String
            Get
                Return ResourceManager.GetString("_リコモジュリン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リサイオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_リサイオ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リザスト() As String
            Get
                Return ResourceManager.GetString("_リザスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リサチーフ() As String
            Get
                Return ResourceManager.GetString("_リサチーフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リザトリプタン() As String
            Get
                Return ResourceManager.GetString("_リザトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リザトリプタン安息香酸塩() As String
            Get
                Return ResourceManager.GetString("_リザトリプタン安息香酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リザベン() As String
            Get
                Return ResourceManager.GetString("_リザベン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リザベン点眼() As String
            Get
                Return ResourceManager.GetString("_リザベン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リザラスト() As String
            Get
                Return ResourceManager.GetString("_リザラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リサンキズマブ() As String
            Get
                Return ResourceManager.GetString("_リサンキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リシトリル() As String
            Get
                Return ResourceManager.GetString("_リシトリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リシノプリル() As String
            Get
                Return ResourceManager.GetString("_リシノプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リシノプリル水和物() As String
            Get
                Return ResourceManager.GetString("_リシノプリル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスジプラム() As String
            Get
                Return ResourceManager.GetString("_リスジプラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスティーゴ皮下注() As String
            Get
                Return ResourceManager.GetString("_リスティーゴ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスデキサンフェタミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("_リスデキサンフェタミンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リストール() As String
            Get
                Return ResourceManager.GetString("_リストール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リストリーム() As String
            Get
                Return ResourceManager.GetString("_リストリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスパダール() As String
            Get
                Return ResourceManager.GetString("_リスパダール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスパダールコンスタ筋注用() As String
            Get
                Return ResourceManager.GetString("_リスパダールコンスタ筋注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスピン() As String
            Get
                Return ResourceManager.GetString("_リスピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスペリドン() As String
            Get
                Return ResourceManager.GetString("_リスペリドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズマイル() As String
            Get
                Return ResourceManager.GetString("_リズマイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスミー() As String
            Get
                Return ResourceManager.GetString("_リスミー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズミック() As String
            Get
                Return ResourceManager.GetString("_リズミック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズミラート() As String
            Get
                Return ResourceManager.GetString("_リズミラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズムコート() As String
            Get
                Return ResourceManager.GetString("_リズムコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズムサット() As String
            Get
                Return ResourceManager.GetString("_リズムサット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズメリック() As String
            Get
                Return ResourceManager.GetString("_リズメリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスモダン() As String
            Get
                Return ResourceManager.GetString("_リスモダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスモダンP静注() As String
            Get
                Return ResourceManager.GetString("_リスモダンP静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスモリース() As String
            Get
                Return ResourceManager.GetString("_リスモリース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズモンＴＧ点眼() As String
            Get
                Return ResourceManager.GetString("_リズモンＴＧ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リズモン点眼() As String
            Get
                Return ResourceManager.GetString("_リズモン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リスラミドＲ() As String
            Get
                Return ResourceManager.GetString("_リスラミドＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リセドロン酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("_リセドロン酸Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リセドロン酸Ｎａ塩() As String
            Get
                Return ResourceManager.GetString("_リセドロン酸Ｎａ塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リセドロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_リセドロン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リセドロン酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("_リセドロン酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リゾスミン() As String
            Get
                Return ResourceManager.GetString("_リゾスミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リゾチーム塩酸塩() As String
            Get
                Return ResourceManager.GetString("_リゾチーム塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リゾチオーゼ() As String
            Get
                Return ResourceManager.GetString("_リゾチオーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リゾティア点眼() As String
            Get
                Return ResourceManager.GetString("_リゾティア点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リゾラミド() As String
            Get
                Return ResourceManager.GetString("_リゾラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リタアルミン() As String
            Get
                Return ResourceManager.GetString("_リタアルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リダスロン() As String
            Get
                Return ResourceManager.GetString("_リダスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リタセンド() As String
            Get
                Return ResourceManager.GetString("_リタセンド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リダックＭ() As String
            Get
                Return ResourceManager.GetString("_リダックＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リタリン() As String
            Get
                Return ResourceManager.GetString("_リタリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リタロクス懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_リタロクス懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リチーム() As String
            Get
                Return ResourceManager.GetString("_リチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リチオマール() As String
            Get
                Return ResourceManager.GetString("_リチオマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リチゲーン() As String
            Get
                Return ResourceManager.GetString("_リチゲーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リツキサン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_リツキサン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リツキシマブBS点滴静注三角() As String
            Get
                Return ResourceManager.GetString("_リツキシマブBS点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リックル配合() As String
            Get
                Return ResourceManager.GetString("_リックル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _リックンシトウ六君子湯() As String
            Get
                Return ResourceManager.GetString("_リックンシトウ六君子湯", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
