Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _蘇木ソボク() As String
            Get
                Return ResourceManager.GetString("_蘇木ソボク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _蘇葉ソヨウ() As String
            Get
                Return ResourceManager.GetString("_蘇葉ソヨウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _蝉退センタイ() As String
            Get
                Return ResourceManager.GetString("_蝉退センタイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _血小板() As String
            Get
                Return ResourceManager.GetString("_血小板", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _血液凝固第VIII因子() As String
            Get
                Return ResourceManager.GetString("_血液凝固第VIII因子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _血液凝固第XIII因子() As String
            Get
                Return ResourceManager.GetString("_血液凝固第XIII因子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _血漿() As String
            Get
                Return ResourceManager.GetString("_血漿", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _補中益気湯ホチュウエッキトウ() As String
            Get
                Return ResourceManager.GetString("_補中益気湯ホチュウエッキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _複合アレビアチン配合() As String
            Get
                Return ResourceManager.GetString("_複合アレビアチン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _複合エピサネートＧ() As String
            Get
                Return ResourceManager.GetString("_複合エピサネートＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _複合パンカル() As String
            Get
                Return ResourceManager.GetString("_複合パンカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _複方カンゾウ() As String
            Get
                Return ResourceManager.GetString("_複方カンゾウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _複方ヨードグリセリン() As String
            Get
                Return ResourceManager.GetString("_複方ヨードグリセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _調剤用パンビタン末() As String
            Get
                Return ResourceManager.GetString("_調剤用パンビタン末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _調胃承気湯チョウイジョウキトウ() As String
            Get
                Return ResourceManager.GetString("_調胃承気湯チョウイジョウキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _貝母バイモ() As String
            Get
                Return ResourceManager.GetString("_貝母バイモ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _赤十字アルブミン静注() As String
            Get
                Return ResourceManager.GetString("_赤十字アルブミン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _赤血球液() As String
            Get
                Return ResourceManager.GetString("_赤血球液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _越婢加朮湯エッピカジュツトウ() As String
            Get
                Return ResourceManager.GetString("_越婢加朮湯エッピカジュツトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _車前子シャゼンシ() As String
            Get
                Return ResourceManager.GetString("_車前子シャゼンシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _辛夷シンイ() As String
            Get
                Return ResourceManager.GetString("_辛夷シンイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _辛夷清肺湯シンイセイハイトウ() As String
            Get
                Return ResourceManager.GetString("_辛夷清肺湯シンイセイハイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _逆性石ケン() As String
            Get
                Return ResourceManager.GetString("_逆性石ケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _逆性石鹸() As String
            Get
                Return ResourceManager.GetString("_逆性石鹸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _通導散ツウドウサン() As String
            Get
                Return ResourceManager.GetString("_通導散ツウドウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _連翹レンギョウ() As String
            Get
                Return ResourceManager.GetString("_連翹レンギョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _過酸化ベンゾイル() As String
            Get
                Return ResourceManager.GetString("_過酸化ベンゾイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _遠志オンジ() As String
            Get
                Return ResourceManager.GetString("_遠志オンジ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酒石酸アリメマジン() As String
            Get
                Return ResourceManager.GetString("_酒石酸アリメマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酒石酸イフェンプロジル() As String
            Get
                Return ResourceManager.GetString("_酒石酸イフェンプロジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酒石酸エルゴタミン無水カフェインイソプロピルアンチピリン() As String
            Get
                Return ResourceManager.GetString("_酒石酸エルゴタミン無水カフェインイソプロピルアンチピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酒石酸ゾルピデム() As String
            Get
                Return ResourceManager.GetString("_酒石酸ゾルピデム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酒石酸トルテロジン() As String
            Get
                Return ResourceManager.GetString("_酒石酸トルテロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酒石酸メトプロロール() As String
            Get
                Return ResourceManager.GetString("_酒石酸メトプロロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸グアナベンズ() As String
            Get
                Return ResourceManager.GetString("_酢酸グアナベンズ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸クロルマジノン() As String
            Get
                Return ResourceManager.GetString("_酢酸クロルマジノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸クロルマジノンメストラノール() As String
            Get
                Return ResourceManager.GetString("_酢酸クロルマジノンメストラノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸クロルマジノン三角() As String
            Get
                Return ResourceManager.GetString("_酢酸クロルマジノン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸コルチゾン() As String
            Get
                Return ResourceManager.GetString("_酢酸コルチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸ジフロラゾン() As String
            Get
                Return ResourceManager.GetString("_酢酸ジフロラゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸デスモプレシン() As String
            Get
                Return ResourceManager.GetString("_酢酸デスモプレシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸トコフェロール() As String
            Get
                Return ResourceManager.GetString("_酢酸トコフェロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸ナファレリン() As String
            Get
                Return ResourceManager.GetString("_酢酸ナファレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸バゼドキシフェン() As String
            Get
                Return ResourceManager.GetString("_酢酸バゼドキシフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_酢酸ヒドロコルチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸ヒドロコルチゾンヒノキチオール() As String
            Get
                Return ResourceManager.GetString("_酢酸ヒドロコルチゾンヒノキチオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸ヒドロコルチゾン硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("_酢酸ヒドロコルチゾン硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸ブセレリン() As String
            Get
                Return ResourceManager.GetString("_酢酸ブセレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸フルドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_酢酸フルドロコルチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸フレカイニド() As String
            Get
                Return ResourceManager.GetString("_酢酸フレカイニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_酢酸プレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸プレドニゾロン眼軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("_酢酸プレドニゾロン眼軟膏Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸メドロキシプロゲステロン() As String
            Get
                Return ResourceManager.GetString("_酢酸メドロキシプロゲステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸メドロキシプロゲステロン三角() As String
            Get
                Return ResourceManager.GetString("_酢酸メドロキシプロゲステロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸亜鉛() As String
            Get
                Return ResourceManager.GetString("_酢酸亜鉛", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酢酸亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("_酢酸亜鉛水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酪酸クロベタゾン() As String
            Get
                Return ResourceManager.GetString("_酪酸クロベタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酪酸ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_酪酸ヒドロコルチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酪酸プロピオン酸ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("_酪酸プロピオン酸ヒドロコルチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酪酸プロピオン酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("_酪酸プロピオン酸ベタメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酪酸リボフラビン() As String
            Get
                Return ResourceManager.GetString("_酪酸リボフラビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酪酸菌() As String
            Get
                Return ResourceManager.GetString("_酪酸菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("_酸化マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酸化亜鉛() As String
            Get
                Return ResourceManager.GetString("_酸化亜鉛", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酸棗仁サンソウニン() As String
            Get
                Return ResourceManager.GetString("_酸棗仁サンソウニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _酸棗仁湯サンソウニントウ() As String
            Get
                Return ResourceManager.GetString("_酸棗仁湯サンソウニントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _重カマ() As String
            Get
                Return ResourceManager.GetString("_重カマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _重散() As String
            Get
                Return ResourceManager.GetString("_重散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _重曹() As String
            Get
                Return ResourceManager.GetString("_重曹", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _重質カマグＧ() As String
            Get
                Return ResourceManager.GetString("_重質カマグＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _重質酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("_重質酸化マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _金チオリンゴ酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("_金チオリンゴ酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _釣藤散チョウトウサン() As String
            Get
                Return ResourceManager.GetString("_釣藤散チョウトウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _釣藤鈎チョウトウコウ() As String
            Get
                Return ResourceManager.GetString("_釣藤鈎チョウトウコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _銀翹散ギンギョウサン() As String
            Get
                Return ResourceManager.GetString("_銀翹散ギンギョウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _防己ボウイ() As String
            Get
                Return ResourceManager.GetString("_防己ボウイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _防已黄耆湯ボウイオウギトウ() As String
            Get
                Return ResourceManager.GetString("_防已黄耆湯ボウイオウギトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _防風ボウフウ() As String
            Get
                Return ResourceManager.GetString("_防風ボウフウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _防風通聖散ボウフウツウセイサン() As String
            Get
                Return ResourceManager.GetString("_防風通聖散ボウフウツウセイサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _阿膠アキョウ() As String
            Get
                Return ResourceManager.GetString("_阿膠アキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _附子ブシ() As String
            Get
                Return ResourceManager.GetString("_附子ブシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _附子人参湯ブシニンジントウ() As String
            Get
                Return ResourceManager.GetString("_附子人参湯ブシニンジントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _附子理中湯ブシリチュウトウ() As String
            Get
                Return ResourceManager.GetString("_附子理中湯ブシリチュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _陳皮チンピ() As String
            Get
                Return ResourceManager.GetString("_陳皮チンピ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _陽進ビタＥ() As String
            Get
                Return ResourceManager.GetString("_陽進ビタＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _静注用フローラン() As String
            Get
                Return ResourceManager.GetString("_静注用フローラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _静注用マグネゾール() As String
            Get
                Return ResourceManager.GetString("_静注用マグネゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _静脈血管叢エキス() As String
            Get
                Return ResourceManager.GetString("_静脈血管叢エキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _風しんワクチン() As String
            Get
                Return ResourceManager.GetString("_風しんワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _香蘇散コウソサン() As String
            Get
                Return ResourceManager.GetString("_香蘇散コウソサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _香附子コウブシ() As String
            Get
                Return ResourceManager.GetString("_香附子コウブシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麦芽バクガ() As String
            Get
                Return ResourceManager.GetString("_麦芽バクガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麦門冬バクモンドウ() As String
            Get
                Return ResourceManager.GetString("_麦門冬バクモンドウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麦門冬湯バクモンドウトウ() As String
            Get
                Return ResourceManager.GetString("_麦門冬湯バクモンドウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻しんワクチン() As String
            Get
                Return ResourceManager.GetString("_麻しんワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻しん風しん混合ワクチン() As String
            Get
                Return ResourceManager.GetString("_麻しん風しん混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻子仁マシニン() As String
            Get
                Return ResourceManager.GetString("_麻子仁マシニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻子仁丸マシニンガン() As String
            Get
                Return ResourceManager.GetString("_麻子仁丸マシニンガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻杏甘石湯マキョウカンセキトウ() As String
            Get
                Return ResourceManager.GetString("_麻杏甘石湯マキョウカンセキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻杏薏甘湯マキョウヨクカントウ() As String
            Get
                Return ResourceManager.GetString("_麻杏薏甘湯マキョウヨクカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻黄マオウ() As String
            Get
                Return ResourceManager.GetString("_麻黄マオウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻黄湯マオウトウ() As String
            Get
                Return ResourceManager.GetString("_麻黄湯マオウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _麻黄附子細辛湯マオウブシサイシントウ() As String
            Get
                Return ResourceManager.GetString("_麻黄附子細辛湯マオウブシサイシントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄柏オウバク() As String
            Get
                Return ResourceManager.GetString("_黄柏オウバク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄耆オウギ() As String
            Get
                Return ResourceManager.GetString("_黄耆オウギ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄耆建中湯オウギケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("_黄耆建中湯オウギケンチュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄芩オウゴン() As String
            Get
                Return ResourceManager.GetString("_黄芩オウゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄芩湯オウゴントウ() As String
            Get
                Return ResourceManager.GetString("_黄芩湯オウゴントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄連オウレン() As String
            Get
                Return ResourceManager.GetString("_黄連オウレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄連湯オウレントウ() As String
            Get
                Return ResourceManager.GetString("_黄連湯オウレントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _黄連解毒湯オウレンゲドクトウ() As String
            Get
                Return ResourceManager.GetString("_黄連解毒湯オウレンゲドクトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ＡＺプラスＣＰＣのどスプレー() As String
            Get
                Return ResourceManager.GetString("ＡＺプラスＣＰＣのどスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property BackButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BackButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ＤＨＣ解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("ＤＨＣ解熱鎮痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ＤＳ滋養内服液Ｃ() As String
            Get
                Return ResourceManager.GetString("ＤＳ滋養内服液Ｃ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ＩＢＵ鎮痛薬ＥＸ() As String
            Get
                Return ResourceManager.GetString("ＩＢＵ鎮痛薬ＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ＩＢ鎮痛薬Ｆ() As String
            Get
                Return ResourceManager.GetString("ＩＢ鎮痛薬Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ＪＰＳ熱さまし() As String
            Get
                Return ResourceManager.GetString("ＪＰＳ熱さまし", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ＭＪリゲイン() As String
            Get
                Return ResourceManager.GetString("ＭＪリゲイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property NextButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ＮＹサニー() As String
            Get
                Return ResourceManager.GetString("ＮＹサニー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property SmallButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmallButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ＴＳ胃腸細粒() As String
            Get
                Return ResourceManager.GetString("ＴＳ胃腸細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Ｖクイック鎮痛薬() As String
            Get
                Return ResourceManager.GetString("Ｖクイック鎮痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Ｖゴールド() As String
            Get
                Return ResourceManager.GetString("Ｖゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property zoomButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zoomButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property アイストローチ() As String
            Get
                Return ResourceManager.GetString("アイストローチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アイビタエース() As String
            Get
                Return ResourceManager.GetString("アイビタエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アガラン錠() As String
            Get
                Return ResourceManager.GetString("アガラン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アクチビア軟膏() As String
            Get
                Return ResourceManager.GetString("アクチビア軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アクティビオ() As String
            Get
                Return ResourceManager.GetString("アクティビオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アクテージＡＮ錠() As String
            Get
                Return ResourceManager.GetString("アクテージＡＮ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アクテージＳＮ錠() As String
            Get
                Return ResourceManager.GetString("アクテージＳＮ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アジェンテ鎮痛薬ａ() As String
            Get
                Return ResourceManager.GetString("アジェンテ鎮痛薬ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アシノンＺ() As String
            Get
                Return ResourceManager.GetString("アシノンＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アシノンＺ胃腸内服液() As String
            Get
                Return ResourceManager.GetString("アシノンＺ胃腸内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスクロン() As String
            Get
                Return ResourceManager.GetString("アスクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスゲン錠() As String
            Get
                Return ResourceManager.GetString("アスゲン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスゲン鼻炎錠Ｓ() As String
            Get
                Return ResourceManager.GetString("アスゲン鼻炎錠Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アストフィリンＳ() As String
            Get
                Return ResourceManager.GetString("アストフィリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスパラドリンクＤＸ() As String
            Get
                Return ResourceManager.GetString("アスパラドリンクＤＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスパラドリンクＩＩＩ() As String
            Get
                Return ResourceManager.GetString("アスパラドリンクＩＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスパラドリンクα() As String
            Get
                Return ResourceManager.GetString("アスパラドリンクα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アスパラメガ() As String
            Get
                Return ResourceManager.GetString("アスパラメガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アズレアイうがい液() As String
            Get
                Return ResourceManager.GetString("アズレアイうがい液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセス() As String
            Get
                Return ResourceManager.GetString("アセス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセスＬ() As String
            Get
                Return ResourceManager.GetString("アセスＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセスメディクリーン() As String
            Get
                Return ResourceManager.GetString("アセスメディクリーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセス液() As String
            Get
                Return ResourceManager.GetString("アセス液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセトアミノフェンＫ錠() As String
            Get
                Return ResourceManager.GetString("アセトアミノフェンＫ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセトアミノフェン錠ＨＰ() As String
            Get
                Return ResourceManager.GetString("アセトアミノフェン錠ＨＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アセドリン() As String
            Get
                Return ResourceManager.GetString("アセドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アダムＡ錠() As String
            Get
                Return ResourceManager.GetString("アダムＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドレニンエース錠() As String
            Get
                Return ResourceManager.GetString("アドレニンエース錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナガリスａｓ() As String
            Get
                Return ResourceManager.GetString("アナガリスａｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニマリンＬ錠() As String
            Get
                Return ResourceManager.GetString("アニマリンＬ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネトンせき止め液() As String
            Get
                Return ResourceManager.GetString("アネトンせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネトンせき止め顆粒() As String
            Get
                Return ResourceManager.GetString("アネトンせき止め顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネロンキャップ() As String
            Get
                Return ResourceManager.GetString("アネロンキャップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネロンニスキャップ() As String
            Get
                Return ResourceManager.GetString("アネロンニスキャップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバロンＺ() As String
            Get
                Return ResourceManager.GetString("アバロンＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフタッチＡ() As String
            Get
                Return ResourceManager.GetString("アフタッチＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アベテート整腸薬ＮＡ() As String
            Get
                Return ResourceManager.GetString("アベテート整腸薬ＮＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラセナＳ() As String
            Get
                Return ResourceManager.GetString("アラセナＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナビタラインＥＸ() As String
            Get
                Return ResourceManager.GetString("アリナビタラインＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミン７() As String
            Get
                Return ResourceManager.GetString("アリナミン７", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＡ() As String
            Get
                Return ResourceManager.GetString("アリナミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＡ５０() As String
            Get
                Return ResourceManager.GetString("アリナミンＡ５０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＥＸゴールド() As String
            Get
                Return ResourceManager.GetString("アリナミンＥＸゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＥＸプラス() As String
            Get
                Return ResourceManager.GetString("アリナミンＥＸプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＲ() As String
            Get
                Return ResourceManager.GetString("アリナミンＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＶ() As String
            Get
                Return ResourceManager.GetString("アリナミンＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンＶＶＮＥＷ() As String
            Get
                Return ResourceManager.GetString("アリナミンＶＶＮＥＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリナミンゼロ７() As String
            Get
                Return ResourceManager.GetString("アリナミンゼロ７", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルガードクイックチュアブル() As String
            Get
                Return ResourceManager.GetString("アルガードクイックチュアブル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルクイックＩＰａ() As String
            Get
                Return ResourceManager.GetString("アルクイックＩＰａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルドミン錠Ａ() As String
            Get
                Return ResourceManager.GetString("アルドミン錠Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェＥＸ() As String
            Get
                Return ResourceManager.GetString("アルフェＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェＭ１() As String
            Get
                Return ResourceManager.GetString("アルフェＭ１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェＭＤ() As String
            Get
                Return ResourceManager.GetString("アルフェＭＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェＮ１() As String
            Get
                Return ResourceManager.GetString("アルフェＮ１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェエフィーアップ() As String
            Get
                Return ResourceManager.GetString("アルフェエフィーアップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェネオ() As String
            Get
                Return ResourceManager.GetString("アルフェネオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルフェミニ() As String
            Get
                Return ResourceManager.GetString("アルフェミニ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルペンこどもかぜ薬Ｊ細粒() As String
            Get
                Return ResourceManager.GetString("アルペンこどもかぜ薬Ｊ細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アルペンこどもかぜ薬Ｋ顆粒() As String
            Get
                Return ResourceManager.GetString("アルペンこどもかぜ薬Ｋ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アレギサール鼻炎() As String
            Get
                Return ResourceManager.GetString("アレギサール鼻炎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アレグラＦＸ() As String
            Get
                Return ResourceManager.GetString("アレグラＦＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アレジオン２０() As String
            Get
                Return ResourceManager.GetString("アレジオン２０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アレルギール錠() As String
            Get
                Return ResourceManager.GetString("アレルギール錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アロエＡ錠() As String
            Get
                Return ResourceManager.GetString("アロエＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アロエ錠ＭＹ() As String
            Get
                Return ResourceManager.GetString("アロエ錠ＭＹ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アロビタール錠() As String
            Get
                Return ResourceManager.GetString("アロビタール錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アロピラリンＳ() As String
            Get
                Return ResourceManager.GetString("アロピラリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アンチスタックス() As String
            Get
                Return ResourceManager.GetString("アンチスタックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アンミナイト() As String
            Get
                Return ResourceManager.GetString("アンミナイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イーナ錠() As String
            Get
                Return ResourceManager.GetString("イーナ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イスクラ冠元顆粒() As String
            Get
                Return ResourceManager.GetString("イスクラ冠元顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イチジク浣腸() As String
            Get
                Return ResourceManager.GetString("イチジク浣腸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イヅミ糖衣正露丸() As String
            Get
                Return ResourceManager.GetString("イヅミ糖衣正露丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノキュアＳ() As String
            Get
                Return ResourceManager.GetString("イノキュアＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノセアグリーン() As String
            Get
                Return ResourceManager.GetString("イノセアグリーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノセアバランス() As String
            Get
                Return ResourceManager.GetString("イノセアバランス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノセアプラス錠() As String
            Get
                Return ResourceManager.GetString("イノセアプラス錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノセアワンブロック() As String
            Get
                Return ResourceManager.GetString("イノセアワンブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノセア胃腸内服液() As String
            Get
                Return ResourceManager.GetString("イノセア胃腸内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブ() As String
            Get
                Return ResourceManager.GetString("イブ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
