Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _クリノリル() As String
            Get
                Return ResourceManager.GetString("_クリノリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリパスＣ() As String
            Get
                Return ResourceManager.GetString("_グリパスＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリピナート() As String
            Get
                Return ResourceManager.GetString("_グリピナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリベック三角() As String
            Get
                Return ResourceManager.GetString("_グリベック三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリベンクラミド() As String
            Get
                Return ResourceManager.GetString("_グリベンクラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリマーゲン() As String
            Get
                Return ResourceManager.GetString("_クリマーゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリマック配合() As String
            Get
                Return ResourceManager.GetString("_グリマック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリミクロン() As String
            Get
                Return ResourceManager.GetString("_グリミクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリミクロンＨＡ() As String
            Get
                Return ResourceManager.GetString("_グリミクロンＨＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリミラン() As String
            Get
                Return ResourceManager.GetString("_グリミラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリメサゾン() As String
            Get
                Return ResourceManager.GetString("_グリメサゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリメピリド() As String
            Get
                Return ResourceManager.GetString("_グリメピリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリメラン懸濁用配合() As String
            Get
                Return ResourceManager.GetString("_クリメラン懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリモール() As String
            Get
                Return ResourceManager.GetString("_グリモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリレール() As String
            Get
                Return ResourceManager.GetString("_クリレール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グリンクール() As String
            Get
                Return ResourceManager.GetString("_グリンクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリンダマイシン() As String
            Get
                Return ResourceManager.GetString("_クリンダマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリンダマイシンゲル() As String
            Get
                Return ResourceManager.GetString("_クリンダマイシンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリンダマイシンリン酸エステルゲル() As String
            Get
                Return ResourceManager.GetString("_クリンダマイシンリン酸エステルゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クリンダマイシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クリンダマイシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルカゴンGノボ注() As String
            Get
                Return ResourceManager.GetString("_グルカゴンGノボ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルカゴン注() As String
            Get
                Return ResourceManager.GetString("_グルカゴン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルカルピダーゼ三角() As String
            Get
                Return ResourceManager.GetString("_グルカルピダーゼ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルカロン三角() As String
            Get
                Return ResourceManager.GetString("_グルカロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルコバイ() As String
            Get
                Return ResourceManager.GetString("_グルコバイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルコンサンＫ() As String
            Get
                Return ResourceManager.GetString("_グルコンサンＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルコン酸カリウム() As String
            Get
                Return ResourceManager.GetString("_グルコン酸カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルコン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_グルコン酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルタチオン() As String
            Get
                Return ResourceManager.GetString("_グルタチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルタチオンＴ点眼() As String
            Get
                Return ResourceManager.GetString("_グルタチオンＴ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルタチオン注射用() As String
            Get
                Return ResourceManager.GetString("_グルタチオン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルタミール() As String
            Get
                Return ResourceManager.GetString("_グルタミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルトパ注() As String
            Get
                Return ResourceManager.GetString("_グルトパ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルファスト() As String
            Get
                Return ResourceManager.GetString("_グルファスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルベス配合() As String
            Get
                Return ResourceManager.GetString("_グルベス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グルミン() As String
            Get
                Return ResourceManager.GetString("_グルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グレースビット() As String
            Get
                Return ResourceManager.GetString("_グレースビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グレカプレビル水和物ピブレンタスビル() As String
            Get
                Return ResourceManager.GetString("_グレカプレビル水和物ピブレンタスビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレキサン皮下注() As String
            Get
                Return ResourceManager.GetString("_クレキサン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレスエパ() As String
            Get
                Return ResourceManager.GetString("_クレスエパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレスチン三角() As String
            Get
                Return ResourceManager.GetString("_クレスチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレストール() As String
            Get
                Return ResourceManager.GetString("_クレストール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレセンバ() As String
            Get
                Return ResourceManager.GetString("_クレセンバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレセンバ点滴静注() As String
            Get
                Return ResourceManager.GetString("_クレセンバ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレチール三角() As String
            Get
                Return ResourceManager.GetString("_クレチール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレナフィン爪外用液() As String
            Get
                Return ResourceManager.GetString("_クレナフィン爪外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレマスチン() As String
            Get
                Return ResourceManager.GetString("_クレマスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレマスチンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_クレマスチンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレマニル() As String
            Get
                Return ResourceManager.GetString("_クレマニル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレママレット() As String
            Get
                Return ResourceManager.GetString("_クレママレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレミール() As String
            Get
                Return ResourceManager.GetString("_クレミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレミン() As String
            Get
                Return ResourceManager.GetString("_クレミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレメジン() As String
            Get
                Return ResourceManager.GetString("_クレメジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレメジン速崩() As String
            Get
                Return ResourceManager.GetString("_クレメジン速崩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グレリース() As String
            Get
                Return ResourceManager.GetString("_グレリース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレルモン() As String
            Get
                Return ResourceManager.GetString("_クレルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレンブテロール() As String
            Get
                Return ResourceManager.GetString("_クレンブテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クレンブテロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クレンブテロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グロウジェクト皮下注() As String
            Get
                Return ResourceManager.GetString("_グロウジェクト皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロカプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クロカプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロカプラミン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("_クロカプラミン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロキサゾラム() As String
            Get
                Return ResourceManager.GetString("_クロキサゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロキナン() As String
            Get
                Return ResourceManager.GetString("_クロキナン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロキナン三角() As String
            Get
                Return ResourceManager.GetString("_クロキナン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロコデミン配合() As String
            Get
                Return ResourceManager.GetString("_クロコデミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロザピン() As String
            Get
                Return ResourceManager.GetString("_クロザピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロザリル() As String
            Get
                Return ResourceManager.GetString("_クロザリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロスエイトMC静注() As String
            Get
                Return ResourceManager.GetString("_クロスエイトMC静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロストリン() As String
            Get
                Return ResourceManager.GetString("_クロストリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グロスパール() As String
            Get
                Return ResourceManager.GetString("_グロスパール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロタミトン() As String
            Get
                Return ResourceManager.GetString("_クロタミトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロタミトンクリーム() As String
            Get
                Return ResourceManager.GetString("_クロタミトンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロタミトン軟膏() As String
            Get
                Return ResourceManager.GetString("_クロタミトン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロダミン() As String
            Get
                Return ResourceManager.GetString("_クロダミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロダミン注() As String
            Get
                Return ResourceManager.GetString("_クロダミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロチアゼパム() As String
            Get
                Return ResourceManager.GetString("_クロチアゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロトリマゾール() As String
            Get
                Return ResourceManager.GetString("_クロトリマゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロトリマゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_クロトリマゾールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロトリマゾール外用液() As String
            Get
                Return ResourceManager.GetString("_クロトリマゾール外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロナゼパム() As String
            Get
                Return ResourceManager.GetString("_クロナゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロニジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クロニジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロバザム() As String
            Get
                Return ResourceManager.GetString("_クロバザム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロバリマブ() As String
            Get
                Return ResourceManager.GetString("_クロバリマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロピドグレル() As String
            Get
                Return ResourceManager.GetString("_クロピドグレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロピドグレル硫酸塩() As String
            Get
                Return ResourceManager.GetString("_クロピドグレル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロピドグレル硫酸塩アスピリン() As String
            Get
                Return ResourceManager.GetString("_クロピドグレル硫酸塩アスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロファジミン() As String
            Get
                Return ResourceManager.GetString("_クロファジミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロファラビン三角() As String
            Get
                Return ResourceManager.GetString("_クロファラビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロフィブラート() As String
            Get
                Return ResourceManager.GetString("_クロフィブラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロフェクトン() As String
            Get
                Return ResourceManager.GetString("_クロフェクトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロフェダノール塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クロフェダノール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロフェドリンＳ() As String
            Get
                Return ResourceManager.GetString("_クロフェドリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グロブリン筋注() As String
            Get
                Return ResourceManager.GetString("_グロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロベート() As String
            Get
                Return ResourceManager.GetString("_クロベート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロベタゾールプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("_クロベタゾールプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロベタゾールプロピオン酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("_クロベタゾールプロピオン酸エステル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロベタゾン酪酸エステル() As String
            Get
                Return ResourceManager.GetString("_クロベタゾン酪酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロベタゾン酪酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("_クロベタゾン酪酸エステル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロベタポロン軟膏() As String
            Get
                Return ResourceManager.GetString("_クロベタポロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロペラスチン() As String
            Get
                Return ResourceManager.GetString("_クロペラスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロポリジン() As String
            Get
                Return ResourceManager.GetString("_クロポリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロマイＰ軟膏() As String
            Get
                Return ResourceManager.GetString("_クロマイＰ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロマイ膣錠() As String
            Get
                Return ResourceManager.GetString("_クロマイ膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロミッド() As String
            Get
                Return ResourceManager.GetString("_クロミッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロミフェンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_クロミフェンクエン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロミプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クロミプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモグリク酸Ｎａ吸入液() As String
            Get
                Return ResourceManager.GetString("_クロモグリク酸Ｎａ吸入液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモグリク酸Ｎａ点眼() As String
            Get
                Return ResourceManager.GetString("_クロモグリク酸Ｎａ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモグリク酸Ｎａ点鼻() As String
            Get
                Return ResourceManager.GetString("_クロモグリク酸Ｎａ点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモグリク酸Ｎａ細粒() As String
            Get
                Return ResourceManager.GetString("_クロモグリク酸Ｎａ細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモグリク酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_クロモグリク酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモフェロン点眼() As String
            Get
                Return ResourceManager.GetString("_クロモフェロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロモリーク点眼() As String
            Get
                Return ResourceManager.GetString("_クロモリーク点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロラゼプ酸二カリウム() As String
            Get
                Return ResourceManager.GetString("_クロラゼプ酸二カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロラムフェニコール() As String
            Get
                Return ResourceManager.GetString("_クロラムフェニコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロラムフェニコールコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("_クロラムフェニコールコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロラムフェニコールコリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_クロラムフェニコールコリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロラムフェニコール点眼() As String
            Get
                Return ResourceManager.GetString("_クロラムフェニコール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロラムフェニコール硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("_クロラムフェニコール硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グロリアミン配合() As String
            Get
                Return ResourceManager.GetString("_グロリアミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルジアゼポキシド() As String
            Get
                Return ResourceManager.GetString("_クロルジアゼポキシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルゾキサゾン() As String
            Get
                Return ResourceManager.GetString("_クロルゾキサゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルフェニラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("_クロルフェニラミンマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルフェネシンカルバミン酸エステル() As String
            Get
                Return ResourceManager.GetString("_クロルフェネシンカルバミン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルプロパミド() As String
            Get
                Return ResourceManager.GetString("_クロルプロパミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルプロマジン() As String
            Get
                Return ResourceManager.GetString("_クロルプロマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルプロマジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クロルプロマジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルヘキシジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("_クロルヘキシジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルマジノン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("_クロルマジノン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルマジノン酢酸エステルメストラノール() As String
            Get
                Return ResourceManager.GetString("_クロルマジノン酢酸エステルメストラノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロルマジノン酢酸エステル三角() As String
            Get
                Return ResourceManager.GetString("_クロルマジノン酢酸エステル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロロマイセチンサクシネート静注() As String
            Get
                Return ResourceManager.GetString("_クロロマイセチンサクシネート静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロロマイセチンパルミテート() As String
            Get
                Return ResourceManager.GetString("_クロロマイセチンパルミテート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロロマイセチン局所用液() As String
            Get
                Return ResourceManager.GetString("_クロロマイセチン局所用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロロマイセチン耳科用() As String
            Get
                Return ResourceManager.GetString("_クロロマイセチン耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロロマイセチン軟膏() As String
            Get
                Return ResourceManager.GetString("_クロロマイセチン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロロマイセチン錠() As String
            Get
                Return ResourceManager.GetString("_クロロマイセチン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _グロント() As String
            Get
                Return ResourceManager.GetString("_グロント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _クロンモリン() As String
            Get
                Return ResourceManager.GetString("_クロンモリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケアラム() As String
            Get
                Return ResourceManager.GetString("_ケアラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケアロードＬＡ() As String
            Get
                Return ResourceManager.GetString("_ケアロードＬＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイガイレンギョウトウ荊芥連翹湯() As String
            Get
                Return ResourceManager.GetString("_ケイガイレンギョウトウ荊芥連翹湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイガイ荊芥() As String
            Get
                Return ResourceManager.GetString("_ケイガイ荊芥", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイキサレート() As String
            Get
                Return ResourceManager.GetString("_ケイキサレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイサミン() As String
            Get
                Return ResourceManager.GetString("_ケイサミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカオウギョウトウ桂枝加黄耆湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカオウギョウトウ桂枝加黄耆湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカカッコントウ桂枝加葛根湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカカッコントウ桂枝加葛根湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカコウボクキョウニントウ桂枝加厚朴杏仁湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカコウボクキョウニントウ桂枝加厚朴杏仁湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカシャクヤクダイオウトウ桂枝加芍薬大黄湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカシャクヤクダイオウトウ桂枝加芍薬大黄湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカシャクヤクトウ桂枝加芍薬湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカシャクヤクトウ桂枝加芍薬湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカジュツブトウ桂枝加朮附湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカジュツブトウ桂枝加朮附湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカリュウコツボレイトウ桂枝加竜骨牡蛎湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカリュウコツボレイトウ桂枝加竜骨牡蛎湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシカリョウジュツブトウ桂枝加苓朮附湯() As String
            Get
                Return ResourceManager.GetString("_ケイシカリョウジュツブトウ桂枝加苓朮附湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシトウ桂枝湯() As String
            Get
                Return ResourceManager.GetString("_ケイシトウ桂枝湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシニンジントウ桂枝人参湯() As String
            Get
                Return ResourceManager.GetString("_ケイシニンジントウ桂枝人参湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシブクリョウガンカヨクイニン桂枝茯苓丸加薏苡仁() As String
            Get
                Return ResourceManager.GetString("_ケイシブクリョウガンカヨクイニン桂枝茯苓丸加薏苡仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシブクリョウガンリョウカヨクイニン桂枝茯苓丸料加薏苡仁() As String
            Get
                Return ResourceManager.GetString("_ケイシブクリョウガンリョウカヨクイニン桂枝茯苓丸料加薏苡仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシブクリョウガンリョウ桂枝茯苓丸料() As String
            Get
                Return ResourceManager.GetString("_ケイシブクリョウガンリョウ桂枝茯苓丸料", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシャクチモトウ桂芍知母湯() As String
            Get
                Return ResourceManager.GetString("_ケイシャクチモトウ桂芍知母湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイシ桂枝() As String
            Get
                Return ResourceManager.GetString("_ケイシ桂枝", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイセントラ静注() As String
            Get
                Return ResourceManager.GetString("_ケイセントラ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイチール() As String
            Get
                Return ResourceManager.GetString("_ケイチール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイツー() As String
            Get
                Return ResourceManager.GetString("_ケイツー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイツーN静注() As String
            Get
                Return ResourceManager.GetString("_ケイツーN静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイビスケン() As String
            Get
                Return ResourceManager.GetString("_ケイビスケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイヒトウ啓脾湯() As String
            Get
                Return ResourceManager.GetString("_ケイヒトウ啓脾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイヒ桂皮() As String
            Get
                Return ResourceManager.GetString("_ケイヒ桂皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイマカクハントウ桂麻各半湯() As String
            Get
                Return ResourceManager.GetString("_ケイマカクハントウ桂麻各半湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイラーゼＡT配合カプセル() As String
            Get
                Return ResourceManager.GetString("_ケイラーゼＡT配合カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイラーゼＡカプセル() As String
            Get
                Return ResourceManager.GetString("_ケイラーゼＡカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイラーゼＳA配合顆粒() As String
            Get
                Return ResourceManager.GetString("_ケイラーゼＳA配合顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケイラーゼＳ顆粒() As String
            Get
                Return ResourceManager.GetString("_ケイラーゼＳ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケーサプライ() As String
            Get
                Return ResourceManager.GetString("_ケーサプライ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲースベン() As String
            Get
                Return ResourceManager.GetString("_ゲースベン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケーテー() As String
            Get
                Return ResourceManager.GetString("_ケーテー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲーファピキサントクエン酸塩() As String
            Get
                Return ResourceManager.GetString("_ゲーファピキサントクエン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲーベンクリーム() As String
            Get
                Return ResourceManager.GetString("_ゲーベンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケーワン() As String
            Get
                Return ResourceManager.GetString("_ケーワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケサンラ点滴静注() As String
            Get
                Return ResourceManager.GetString("_ケサンラ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲシュウル配合() As String
            Get
                Return ResourceManager.GetString("_ゲシュウル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲシン() As String
            Get
                Return ResourceManager.GetString("_ゲシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケシンプタ皮下注() As String
            Get
                Return ResourceManager.GetString("_ケシンプタ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲシン三角() As String
            Get
                Return ResourceManager.GetString("_ゲシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ゲストノロンカプロン酸エステル() As String
            Get
                Return ResourceManager.GetString("_ゲストノロンカプロン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケタス() As String
            Get
                Return ResourceManager.GetString("_ケタス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケタス点眼() As String
            Get
                Return ResourceManager.GetString("_ケタス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトコナゾール() As String
            Get
                Return ResourceManager.GetString("_ケトコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトコナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("_ケトコナゾールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトコナゾールローション() As String
            Get
                Return ResourceManager.GetString("_ケトコナゾールローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトコナゾール外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("_ケトコナゾール外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトタックス() As String
            Get
                Return ResourceManager.GetString("_ケトタックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチフェン() As String
            Get
                Return ResourceManager.GetString("_ケトチフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチフェンＰＦ点眼() As String
            Get
                Return ResourceManager.GetString("_ケトチフェンＰＦ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチフェンネーザル() As String
            Get
                Return ResourceManager.GetString("_ケトチフェンネーザル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチフェンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("_ケトチフェンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチフェン点眼() As String
            Get
                Return ResourceManager.GetString("_ケトチフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチフェン点鼻() As String
            Get
                Return ResourceManager.GetString("_ケトチフェン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトチロン() As String
            Get
                Return ResourceManager.GetString("_ケトチロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトテン() As String
            Get
                Return ResourceManager.GetString("_ケトテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトテン点眼() As String
            Get
                Return ResourceManager.GetString("_ケトテン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトテン点鼻() As String
            Get
                Return ResourceManager.GetString("_ケトテン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトパミンクリーム() As String
            Get
                Return ResourceManager.GetString("_ケトパミンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトパミン外用スプレー() As String
            Get
                Return ResourceManager.GetString("_ケトパミン外用スプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトパミン外用液() As String
            Get
                Return ResourceManager.GetString("_ケトパミン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトプロフェンＸＲ() As String
            Get
                Return ResourceManager.GetString("_ケトプロフェンＸＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトプロフェンテープ() As String
            Get
                Return ResourceManager.GetString("_ケトプロフェンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _ケトプロフェンパップ() As String
            Get
                Return ResourceManager.GetString("_ケトプロフェンパップ", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
