Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _塩酸メトホルミン() As String
            Get
                Return ResourceManager.GetString("_塩酸メトホルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸メピバカイン注() As String
            Get
                Return ResourceManager.GetString("_塩酸メピバカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸メフロキン() As String
            Get
                Return ResourceManager.GetString("_塩酸メフロキン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸メマンチン() As String
            Get
                Return ResourceManager.GetString("_塩酸メマンチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸モキシフロキサシン() As String
            Get
                Return ResourceManager.GetString("_塩酸モキシフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸モサプラミン() As String
            Get
                Return ResourceManager.GetString("_塩酸モサプラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸モルヒネ三角() As String
            Get
                Return ResourceManager.GetString("_塩酸モルヒネ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ラニチジン() As String
            Get
                Return ResourceManager.GetString("_塩酸ラニチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ラベタロール() As String
            Get
                Return ResourceManager.GetString("_塩酸ラベタロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ラモセトロン() As String
            Get
                Return ResourceManager.GetString("_塩酸ラモセトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ラモセトロン三角() As String
            Get
                Return ResourceManager.GetString("_塩酸ラモセトロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ラロキシフェン() As String
            Get
                Return ResourceManager.GetString("_塩酸ラロキシフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸リトドリン() As String
            Get
                Return ResourceManager.GetString("_塩酸リトドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸リルマザホン() As String
            Get
                Return ResourceManager.GetString("_塩酸リルマザホン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸リンコマイシン() As String
            Get
                Return ResourceManager.GetString("_塩酸リンコマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸レボカバスチン() As String
            Get
                Return ResourceManager.GetString("_塩酸レボカバスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸レボセチリジン() As String
            Get
                Return ResourceManager.GetString("_塩酸レボセチリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸レボブノロール() As String
            Get
                Return ResourceManager.GetString("_塩酸レボブノロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ロキサチジンアセタート() As String
            Get
                Return ResourceManager.GetString("_塩酸ロキサチジンアセタート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ロフェプラミン() As String
            Get
                Return ResourceManager.GetString("_塩酸ロフェプラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ロペラミド() As String
            Get
                Return ResourceManager.GetString("_塩酸ロペラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ロメフロキサシン() As String
            Get
                Return ResourceManager.GetString("_塩酸ロメフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _塩酸ロメリジン() As String
            Get
                Return ResourceManager.GetString("_塩酸ロメリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大原胃腸薬() As String
            Get
                Return ResourceManager.GetString("_大原胃腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大塚糖液() As String
            Get
                Return ResourceManager.GetString("_大塚糖液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大建中湯ダイケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("_大建中湯ダイケンチュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大承気湯ダイジョウキトウ() As String
            Get
                Return ResourceManager.GetString("_大承気湯ダイジョウキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大柴胡湯ダイサイコトウ() As String
            Get
                Return ResourceManager.GetString("_大柴胡湯ダイサイコトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大柴胡湯去大黄ダイサイコトウキョダイオウ() As String
            Get
                Return ResourceManager.GetString("_大柴胡湯去大黄ダイサイコトウキョダイオウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大棗タイソウ() As String
            Get
                Return ResourceManager.GetString("_大棗タイソウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大腸菌死菌() As String
            Get
                Return ResourceManager.GetString("_大腸菌死菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大防風湯ダイボウフウトウ() As String
            Get
                Return ResourceManager.GetString("_大防風湯ダイボウフウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大黄ダイオウ() As String
            Get
                Return ResourceManager.GetString("_大黄ダイオウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大黄牡丹皮湯ダイオウボタンピトウ() As String
            Get
                Return ResourceManager.GetString("_大黄牡丹皮湯ダイオウボタンピトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _大黄甘草湯ダイオウカンゾウトウ() As String
            Get
                Return ResourceManager.GetString("_大黄甘草湯ダイオウカンゾウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _天南星テンナンショウ() As String
            Get
                Return ResourceManager.GetString("_天南星テンナンショウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _天然ケイ酸アルミニウム() As String
            Get
                Return ResourceManager.GetString("_天然ケイ酸アルミニウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _天門冬テンモンドウ() As String
            Get
                Return ResourceManager.GetString("_天門冬テンモンドウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _天麻テンマ() As String
            Get
                Return ResourceManager.GetString("_天麻テンマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _女神散ニョシンサン() As String
            Get
                Return ResourceManager.GetString("_女神散ニョシンサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _威霊仙イレイセン() As String
            Get
                Return ResourceManager.GetString("_威霊仙イレイセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _安中散アンチュウサン() As String
            Get
                Return ResourceManager.GetString("_安中散アンチュウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _安息香酸Naカフェイン() As String
            Get
                Return ResourceManager.GetString("_安息香酸Naカフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _安息香酸アログリプチン() As String
            Get
                Return ResourceManager.GetString("_安息香酸アログリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _安息香酸ナトリウムカフェイン() As String
            Get
                Return ResourceManager.GetString("_安息香酸ナトリウムカフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _安息香酸リザトリプタン() As String
            Get
                Return ResourceManager.GetString("_安息香酸リザトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小半夏加茯苓湯ショウハンゲカブクリョウトウ() As String
            Get
                Return ResourceManager.GetString("_小半夏加茯苓湯ショウハンゲカブクリョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小建中湯ショウケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("_小建中湯ショウケンチュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小林糖液() As String
            Get
                Return ResourceManager.GetString("_小林糖液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小柴胡湯ショウサイコトウ() As String
            Get
                Return ResourceManager.GetString("_小柴胡湯ショウサイコトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小柴胡湯加桔梗石膏ショウサイコトウカキキョウセッコウ() As String
            Get
                Return ResourceManager.GetString("_小柴胡湯加桔梗石膏ショウサイコトウカキキョウセッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小池笑気() As String
            Get
                Return ResourceManager.GetString("_小池笑気", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _小青竜湯ショウセイリュウトウ() As String
            Get
                Return ResourceManager.GetString("_小青竜湯ショウセイリュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _尿素() As String
            Get
                Return ResourceManager.GetString("_尿素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _尿素クリーム() As String
            Get
                Return ResourceManager.GetString("_尿素クリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _山査子サンザシ() As String
            Get
                Return ResourceManager.GetString("_山査子サンザシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _山梔子サンシシ() As String
            Get
                Return ResourceManager.GetString("_山梔子サンシシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _山椒サンショウ() As String
            Get
                Return ResourceManager.GetString("_山椒サンショウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _山茱萸サンシュユ() As String
            Get
                Return ResourceManager.GetString("_山茱萸サンシュユ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _山薬サンヤク() As String
            Get
                Return ResourceManager.GetString("_山薬サンヤク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _川芎センキュウ() As String
            Get
                Return ResourceManager.GetString("_川芎センキュウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _川芎茶調散センキュウチャチョウサン() As String
            Get
                Return ResourceManager.GetString("_川芎茶調散センキュウチャチョウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _川骨センコツ() As String
            Get
                Return ResourceManager.GetString("_川骨センコツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _帯状疱疹ワクチン() As String
            Get
                Return ResourceManager.GetString("_帯状疱疹ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _帰脾湯キヒトウ() As String
            Get
                Return ResourceManager.GetString("_帰脾湯キヒトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _平胃散ヘイイサン() As String
            Get
                Return ResourceManager.GetString("_平胃散ヘイイサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _幼児用ＰＬ配合顆粒() As String
            Get
                Return ResourceManager.GetString("_幼児用ＰＬ配合顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _幼牛血液抽出物() As String
            Get
                Return ResourceManager.GetString("_幼牛血液抽出物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _延胡索エンゴサク() As String
            Get
                Return ResourceManager.GetString("_延胡索エンゴサク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _弱毒生インフルエンザウイルス() As String
            Get
                Return ResourceManager.GetString("_弱毒生インフルエンザウイルス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _強力アデロキシン末() As String
            Get
                Return ResourceManager.GetString("_強力アデロキシン末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _強力セキール() As String
            Get
                Return ResourceManager.GetString("_強力セキール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _強力ネオミノファーゲンシー静注() As String
            Get
                Return ResourceManager.GetString("_強力ネオミノファーゲンシー静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _強力ビスラーゼ末() As String
            Get
                Return ResourceManager.GetString("_強力ビスラーゼ末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _強力ポステリザン軟膏() As String
            Get
                Return ResourceManager.GetString("_強力ポステリザン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _強力レスタミンコーチゾンコーワ軟膏() As String
            Get
                Return ResourceManager.GetString("_強力レスタミンコーチゾンコーワ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰トウキ() As String
            Get
                Return ResourceManager.GetString("_当帰トウキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰四逆加呉茱萸生姜湯トウキシギャクカゴシュユショウキョウトウ() As String
            Get
                Return ResourceManager.GetString("_当帰四逆加呉茱萸生姜湯トウキシギャクカゴシュユショウキョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰建中湯トウキケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("_当帰建中湯トウキケンチュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰湯トウキトウ() As String
            Get
                Return ResourceManager.GetString("_当帰湯トウキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰芍薬散トウキシャクヤクサン() As String
            Get
                Return ResourceManager.GetString("_当帰芍薬散トウキシャクヤクサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰芍薬散加附子トウキシャクヤクサンカブシ() As String
            Get
                Return ResourceManager.GetString("_当帰芍薬散加附子トウキシャクヤクサンカブシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _当帰飲子トウキインシ() As String
            Get
                Return ResourceManager.GetString("_当帰飲子トウキインシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _忍冬ニンドウ() As String
            Get
                Return ResourceManager.GetString("_忍冬ニンドウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抑肝散ヨクカンサン() As String
            Get
                Return ResourceManager.GetString("_抑肝散ヨクカンサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抑肝散加陳皮半夏ヨクカンサンカチンヒハンゲ() As String
            Get
                Return ResourceManager.GetString("_抑肝散加陳皮半夏ヨクカンサンカチンヒハンゲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抗Dグロブリン筋注() As String
            Get
                Return ResourceManager.GetString("_抗Dグロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抗D人免疫グロブリン筋注() As String
            Get
                Return ResourceManager.GetString("_抗D人免疫グロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抗HBs人免疫グロブリン筋注() As String
            Get
                Return ResourceManager.GetString("_抗HBs人免疫グロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抗ヒト胸腺細胞ウサギ免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("_抗ヒト胸腺細胞ウサギ免疫グロブリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抗ヒト胸腺細胞ウマ免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("_抗ヒト胸腺細胞ウマ免疫グロブリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _抱水クロラール() As String
            Get
                Return ResourceManager.GetString("_抱水クロラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _排膿散及湯() As String
            Get
                Return ResourceManager.GetString("_排膿散及湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _新レシカルボン坐剤() As String
            Get
                Return ResourceManager.GetString("_新レシカルボン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _日本脳炎ワクチン() As String
            Get
                Return ResourceManager.GetString("_日本脳炎ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _日点ＤＭゾロン点眼() As String
            Get
                Return ResourceManager.GetString("_日点ＤＭゾロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _日点ＦＡ点眼() As String
            Get
                Return ResourceManager.GetString("_日点ＦＡ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _日点アトロピン点眼() As String
            Get
                Return ResourceManager.GetString("_日点アトロピン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _有胞子性乳酸菌() As String
            Get
                Return ResourceManager.GetString("_有胞子性乳酸菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _木通モクツウ() As String
            Get
                Return ResourceManager.GetString("_木通モクツウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _木防已湯モクボウイトウ() As String
            Get
                Return ResourceManager.GetString("_木防已湯モクボウイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _木香モッコウ() As String
            Get
                Return ResourceManager.GetString("_木香モッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _杏仁キョウニン() As String
            Get
                Return ResourceManager.GetString("_杏仁キョウニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _杜仲トチュウ() As String
            Get
                Return ResourceManager.GetString("_杜仲トチュウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _枇杷葉ビワヨウ() As String
            Get
                Return ResourceManager.GetString("_枇杷葉ビワヨウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _果糖注() As String
            Get
                Return ResourceManager.GetString("_果糖注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _枳実キジツ() As String
            Get
                Return ResourceManager.GetString("_枳実キジツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴朴湯サイボクトウ() As String
            Get
                Return ResourceManager.GetString("_柴朴湯サイボクトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴胡サイコ() As String
            Get
                Return ResourceManager.GetString("_柴胡サイコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴胡加竜骨牡蛎湯サイコカリュウコツボレイトウ() As String
            Get
                Return ResourceManager.GetString("_柴胡加竜骨牡蛎湯サイコカリュウコツボレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴胡桂枝乾姜湯サイコケイシカンキョウトウ() As String
            Get
                Return ResourceManager.GetString("_柴胡桂枝乾姜湯サイコケイシカンキョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴胡桂枝湯サイコケイシトウ() As String
            Get
                Return ResourceManager.GetString("_柴胡桂枝湯サイコケイシトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴胡清肝湯サイコセイカントウ() As String
            Get
                Return ResourceManager.GetString("_柴胡清肝湯サイコセイカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴苓湯サイレイトウ() As String
            Get
                Return ResourceManager.GetString("_柴苓湯サイレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _柴陥湯サイカントウ() As String
            Get
                Return ResourceManager.GetString("_柴陥湯サイカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _栝楼仁カロニン() As String
            Get
                Return ResourceManager.GetString("_栝楼仁カロニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _栝楼根カロコン() As String
            Get
                Return ResourceManager.GetString("_栝楼根カロコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝ケイシ() As String
            Get
                Return ResourceManager.GetString("_桂枝ケイシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝人参湯ケイシニンジントウ() As String
            Get
                Return ResourceManager.GetString("_桂枝人参湯ケイシニンジントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加厚朴杏仁湯ケイシカコウボクキョウニントウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加厚朴杏仁湯ケイシカコウボクキョウニントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加朮附湯ケイシカジュツブトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加朮附湯ケイシカジュツブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加竜骨牡蛎湯ケイシカリュウコツボレイトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加竜骨牡蛎湯ケイシカリュウコツボレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加芍薬大黄湯ケイシカシャクヤクダイオウトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加芍薬大黄湯ケイシカシャクヤクダイオウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加芍薬湯ケイシカシャクヤクトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加芍薬湯ケイシカシャクヤクトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加苓朮附湯ケイシカリョウジュツブトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加苓朮附湯ケイシカリョウジュツブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加葛根湯ケイシカカッコントウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加葛根湯ケイシカカッコントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝加黄耆湯ケイシカオウギョウトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝加黄耆湯ケイシカオウギョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝湯ケイシトウ() As String
            Get
                Return ResourceManager.GetString("_桂枝湯ケイシトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝茯苓丸加薏苡仁ケイシブクリョウガンカヨクイニン() As String
            Get
                Return ResourceManager.GetString("_桂枝茯苓丸加薏苡仁ケイシブクリョウガンカヨクイニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝茯苓丸料ケイシブクリョウガンリョウ() As String
            Get
                Return ResourceManager.GetString("_桂枝茯苓丸料ケイシブクリョウガンリョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂枝茯苓丸料加薏苡仁ケイシブクリョウガンリョウカヨクイニン() As String
            Get
                Return ResourceManager.GetString("_桂枝茯苓丸料加薏苡仁ケイシブクリョウガンリョウカヨクイニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂皮ケイヒ() As String
            Get
                Return ResourceManager.GetString("_桂皮ケイヒ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂芍知母湯ケイシャクチモトウ() As String
            Get
                Return ResourceManager.GetString("_桂芍知母湯ケイシャクチモトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桂麻各半湯ケイマカクハントウ() As String
            Get
                Return ResourceManager.GetString("_桂麻各半湯ケイマカクハントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桃仁トウニン() As String
            Get
                Return ResourceManager.GetString("_桃仁トウニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桃核承気湯トウカクジョウキトウ() As String
            Get
                Return ResourceManager.GetString("_桃核承気湯トウカクジョウキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桑白皮ソウハクヒ() As String
            Get
                Return ResourceManager.GetString("_桑白皮ソウハクヒ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桔梗キキョウ() As String
            Get
                Return ResourceManager.GetString("_桔梗キキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桔梗湯キキョウトウ() As String
            Get
                Return ResourceManager.GetString("_桔梗湯キキョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桔梗石膏キキョウセッコウ() As String
            Get
                Return ResourceManager.GetString("_桔梗石膏キキョウセッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桜皮エキス() As String
            Get
                Return ResourceManager.GetString("_桜皮エキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _桜皮オウヒ() As String
            Get
                Return ResourceManager.GetString("_桜皮オウヒ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _梔子柏皮湯シシハクヒトウ() As String
            Get
                Return ResourceManager.GetString("_梔子柏皮湯シシハクヒトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _標準化スギ花粉エキス() As String
            Get
                Return ResourceManager.GetString("_標準化スギ花粉エキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _樸樕ボクソク() As String
            Get
                Return ResourceManager.GetString("_樸樕ボクソク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _橘皮キッピ() As String
            Get
                Return ResourceManager.GetString("_橘皮キッピ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _檳榔子ビンロウジ() As String
            Get
                Return ResourceManager.GetString("_檳榔子ビンロウジ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _次没食子酸ビスマス() As String
            Get
                Return ResourceManager.GetString("_次没食子酸ビスマス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _次硝酸ビスマス() As String
            Get
                Return ResourceManager.GetString("_次硝酸ビスマス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水溶性アズレン() As String
            Get
                Return ResourceManager.GetString("_水溶性アズレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水溶性アズレン含嗽用() As String
            Get
                Return ResourceManager.GetString("_水溶性アズレン含嗽用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水溶性ハイドロコートン注() As String
            Get
                Return ResourceManager.GetString("_水溶性ハイドロコートン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水溶性プレドニン() As String
            Get
                Return ResourceManager.GetString("_水溶性プレドニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水痘ワクチン() As String
            Get
                Return ResourceManager.GetString("_水痘ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水痘抗原() As String
            Get
                Return ResourceManager.GetString("_水痘抗原", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水酸化アルミニウムゲル水酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("_水酸化アルミニウムゲル水酸化マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _水酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("_水酸化マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _沈降炭酸カルシウム() As String
            Get
                Return ResourceManager.GetString("_沈降炭酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _沈降炭酸カルシウムコレカルシフェロール炭酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("_沈降炭酸カルシウムコレカルシフェロール炭酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _沢瀉タクシャ() As String
            Get
                Return ResourceManager.GetString("_沢瀉タクシャ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _治打撲一方ヂダボクイッポウ() As String
            Get
                Return ResourceManager.GetString("_治打撲一方ヂダボクイッポウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _治頭瘡一方ヂヅソウイッポウ() As String
            Get
                Return ResourceManager.GetString("_治頭瘡一方ヂヅソウイッポウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用GHRP() As String
            Get
                Return ResourceManager.GetString("_注射用GHRP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用イホマイド三角() As String
            Get
                Return ResourceManager.GetString("_注射用イホマイド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用エフオーワイ() As String
            Get
                Return ResourceManager.GetString("_注射用エフオーワイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用エラスポール() As String
            Get
                Return ResourceManager.GetString("_注射用エラスポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用エンドキサン三角() As String
            Get
                Return ResourceManager.GetString("_注射用エンドキサン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用サイメリン三角() As String
            Get
                Return ResourceManager.GetString("_注射用サイメリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用タゴシッド() As String
            Get
                Return ResourceManager.GetString("_注射用タゴシッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用パニマイシン() As String
            Get
                Return ResourceManager.GetString("_注射用パニマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用ビクシリン() As String
            Get
                Return ResourceManager.GetString("_注射用ビクシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用フィルデシン三角() As String
            Get
                Return ResourceManager.GetString("_注射用フィルデシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用フサン() As String
            Get
                Return ResourceManager.GetString("_注射用フサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用ペニシリンGカリウム() As String
            Get
                Return ResourceManager.GetString("_注射用ペニシリンGカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用メソトレキセート() As String
            Get
                Return ResourceManager.GetString("_注射用メソトレキセート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _注射用レザフィリン三角() As String
            Get
                Return ResourceManager.GetString("_注射用レザフィリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _浜防風ハマボウフウ() As String
            Get
                Return ResourceManager.GetString("_浜防風ハマボウフウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _消風散ショウフウサン() As String
            Get
                Return ResourceManager.GetString("_消風散ショウフウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _液化亜酸化窒素() As String
            Get
                Return ResourceManager.GetString("_液化亜酸化窒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _清上防風湯セイジョウボウフウトウ() As String
            Get
                Return ResourceManager.GetString("_清上防風湯セイジョウボウフウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _清心蓮子飲セイシンレンシイン() As String
            Get
                Return ResourceManager.GetString("_清心蓮子飲セイシンレンシイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _清暑益気湯セイショエッキトウ() As String
            Get
                Return ResourceManager.GetString("_清暑益気湯セイショエッキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _清肺湯セイハイトウ() As String
            Get
                Return ResourceManager.GetString("_清肺湯セイハイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _温清飲ウンセイイン() As String
            Get
                Return ResourceManager.GetString("_温清飲ウンセイイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _温経湯ウンケイトウ() As String
            Get
                Return ResourceManager.GetString("_温経湯ウンケイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _溶性ピロリン酸第二鉄() As String
            Get
                Return ResourceManager.GetString("_溶性ピロリン酸第二鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _溶連菌抽出物三角() As String
            Get
                Return ResourceManager.GetString("_溶連菌抽出物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _滅菌調整タルク三角() As String
            Get
                Return ResourceManager.GetString("_滅菌調整タルク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _滋陰至宝湯ジインシホウトウ() As String
            Get
                Return ResourceManager.GetString("_滋陰至宝湯ジインシホウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _滋陰降火湯ジインコウカトウ() As String
            Get
                Return ResourceManager.GetString("_滋陰降火湯ジインコウカトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _滑石カッセキ() As String
            Get
                Return ResourceManager.GetString("_滑石カッセキ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
