Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property _潤腸湯ジュンチョウトウ() As String
            Get
                Return ResourceManager.GetString("_潤腸湯ジュンチョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _濃グリセリン果糖() As String
            Get
                Return ResourceManager.GetString("_濃グリセリン果糖", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _濃厚ブロチンコデイン() As String
            Get
                Return ResourceManager.GetString("_濃厚ブロチンコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _濃厚ブロチンコデイン配合() As String
            Get
                Return ResourceManager.GetString("_濃厚ブロチンコデイン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炙甘草シャカンゾウ() As String
            Get
                Return ResourceManager.GetString("_炙甘草シャカンゾウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炙甘草湯シャカンゾウトウ() As String
            Get
                Return ResourceManager.GetString("_炙甘草湯シャカンゾウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炭カル() As String
            Get
                Return ResourceManager.GetString("_炭カル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炭酸ランタン() As String
            Get
                Return ResourceManager.GetString("_炭酸ランタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炭酸ランタン水和物() As String
            Get
                Return ResourceManager.GetString("_炭酸ランタン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炭酸リチウム() As String
            Get
                Return ResourceManager.GetString("_炭酸リチウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炭酸水素ナトリウム() As String
            Get
                Return ResourceManager.GetString("_炭酸水素ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _炭酸水素ナトリウム無水リン酸二水素ナトリウム() As String
            Get
                Return ResourceManager.GetString("_炭酸水素ナトリウム無水リン酸二水素ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _点滴静注用ホスカビル注() As String
            Get
                Return ResourceManager.GetString("_点滴静注用ホスカビル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _点眼点鼻用リンデロンＡ() As String
            Get
                Return ResourceManager.GetString("_点眼点鼻用リンデロンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _点眼用エリコリＴ() As String
            Get
                Return ResourceManager.GetString("_点眼用エリコリＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _無水エタノール() As String
            Get
                Return ResourceManager.GetString("_無水エタノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _無水エタノール三角() As String
            Get
                Return ResourceManager.GetString("_無水エタノール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _無水カフェイン() As String
            Get
                Return ResourceManager.GetString("_無水カフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _無水硫酸ナトリウム硫酸カリウム硫酸マグネシウム水和物() As String
            Get
                Return ResourceManager.GetString("_無水硫酸ナトリウム硫酸カリウム硫酸マグネシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _牛膝ゴシツ() As String
            Get
                Return ResourceManager.GetString("_牛膝ゴシツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _牛蒡子ゴボウシ() As String
            Get
                Return ResourceManager.GetString("_牛蒡子ゴボウシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _牛車腎気丸ゴシャジンキガン() As String
            Get
                Return ResourceManager.GetString("_牛車腎気丸ゴシャジンキガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _牡丹皮ボタンピ() As String
            Get
                Return ResourceManager.GetString("_牡丹皮ボタンピ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _牡蛎ボレイ() As String
            Get
                Return ResourceManager.GetString("_牡蛎ボレイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _狂犬病ワクチン() As String
            Get
                Return ResourceManager.GetString("_狂犬病ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _独活ドクカツ() As String
            Get
                Return ResourceManager.GetString("_独活ドクカツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _猪苓チョレイ() As String
            Get
                Return ResourceManager.GetString("_猪苓チョレイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _猪苓湯チョレイトウ() As String
            Get
                Return ResourceManager.GetString("_猪苓湯チョレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _猪苓湯合四物湯チョレイトウゴウシモツトウ() As String
            Get
                Return ResourceManager.GetString("_猪苓湯合四物湯チョレイトウゴウシモツトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _献血アルブミネート静注() As String
            Get
                Return ResourceManager.GetString("_献血アルブミネート静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _献血アルブミン静注() As String
            Get
                Return ResourceManager.GetString("_献血アルブミン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _献血ヴェノグロブリンIH静注() As String
            Get
                Return ResourceManager.GetString("_献血ヴェノグロブリンIH静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _献血グロベニンⅠ静注() As String
            Get
                Return ResourceManager.GetString("_献血グロベニンⅠ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _献血ノンスロン注() As String
            Get
                Return ResourceManager.GetString("_献血ノンスロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _献血ベニロンⅠ静注() As String
            Get
                Return ResourceManager.GetString("_献血ベニロンⅠ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _球形吸着炭() As String
            Get
                Return ResourceManager.GetString("_球形吸着炭", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _甘草カンゾウ() As String
            Get
                Return ResourceManager.GetString("_甘草カンゾウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _甘草湯カンゾウトウ() As String
            Get
                Return ResourceManager.GetString("_甘草湯カンゾウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _甘麦大棗湯カンバクタイソウトウ() As String
            Get
                Return ResourceManager.GetString("_甘麦大棗湯カンバクタイソウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _生姜ショウキョウ() As String
            Get
                Return ResourceManager.GetString("_生姜ショウキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _疎経活血湯ソケイカッケツトウ() As String
            Get
                Return ResourceManager.GetString("_疎経活血湯ソケイカッケツトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _白朮ビャクジュツ() As String
            Get
                Return ResourceManager.GetString("_白朮ビャクジュツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _白色ワセリン() As String
            Get
                Return ResourceManager.GetString("_白色ワセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _白芷ビャクシ() As String
            Get
                Return ResourceManager.GetString("_白芷ビャクシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _白虎加人参湯ビャッコカニンジントウ() As String
            Get
                Return ResourceManager.GetString("_白虎加人参湯ビャッコカニンジントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _百合ビャクゴウ() As String
            Get
                Return ResourceManager.GetString("_百合ビャクゴウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _百日せきジフテリア破傷風不活性化ポリオヘモフィルスｂ型混合ワクチン() As String
            Get
                Return ResourceManager.GetString("_百日せきジフテリア破傷風不活性化ポリオヘモフィルスｂ型混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _百日せきジフテリア破傷風不活性化ポリオ混合ワクチン() As String
            Get
                Return ResourceManager.GetString("_百日せきジフテリア破傷風不活性化ポリオ混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _百日せきジフテリア破傷風混合ワクチン() As String
            Get
                Return ResourceManager.GetString("_百日せきジフテリア破傷風混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _益母草ヤクモソウ() As String
            Get
                Return ResourceManager.GetString("_益母草ヤクモソウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _真武湯シンブトウ() As String
            Get
                Return ResourceManager.GetString("_真武湯シンブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _眼耳科用リンデロンＡ() As String
            Get
                Return ResourceManager.GetString("_眼耳科用リンデロンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _知母チモ() As String
            Get
                Return ResourceManager.GetString("_知母チモ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _石膏セッコウ() As String
            Get
                Return ResourceManager.GetString("_石膏セッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _破トキ() As String
            Get
                Return ResourceManager.GetString("_破トキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _破傷風トキソイド() As String
            Get
                Return ResourceManager.GetString("_破傷風トキソイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _破傷風トキソイド結合インフルエンザ菌b型多糖() As String
            Get
                Return ResourceManager.GetString("_破傷風トキソイド結合インフルエンザ菌b型多糖", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硝酸イソコナゾール() As String
            Get
                Return ResourceManager.GetString("_硝酸イソコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硝酸イソソルビド() As String
            Get
                Return ResourceManager.GetString("_硝酸イソソルビド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硝酸エコナゾール() As String
            Get
                Return ResourceManager.GetString("_硝酸エコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硝酸オキシコナゾール() As String
            Get
                Return ResourceManager.GetString("_硝酸オキシコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硝酸スルコナゾール() As String
            Get
                Return ResourceManager.GetString("_硝酸スルコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硝酸ナファゾリン() As String
            Get
                Return ResourceManager.GetString("_硝酸ナファゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸Mg補正液() As String
            Get
                Return ResourceManager.GetString("_硫酸Mg補正液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸アタザナビル() As String
            Get
                Return ResourceManager.GetString("_硫酸アタザナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸アトロピン() As String
            Get
                Return ResourceManager.GetString("_硫酸アトロピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸アバカビル() As String
            Get
                Return ResourceManager.GetString("_硫酸アバカビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸アルミニウムカリウム水和物タンニン酸() As String
            Get
                Return ResourceManager.GetString("_硫酸アルミニウムカリウム水和物タンニン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸イソプロテレノールデキサメタゾン臭化メチルアトロピン() As String
            Get
                Return ResourceManager.GetString("_硫酸イソプロテレノールデキサメタゾン臭化メチルアトロピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸インジナビルエタノール付加物() As String
            Get
                Return ResourceManager.GetString("_硫酸インジナビルエタノール付加物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸カナマイシン注() As String
            Get
                Return ResourceManager.GetString("_硫酸カナマイシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸キニジン() As String
            Get
                Return ResourceManager.GetString("_硫酸キニジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸クロピドグレル() As String
            Get
                Return ResourceManager.GetString("_硫酸クロピドグレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸クロピドグレルアスピリン() As String
            Get
                Return ResourceManager.GetString("_硫酸クロピドグレルアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸ゲンタマイシン() As String
            Get
                Return ResourceManager.GetString("_硫酸ゲンタマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸ゲンタマイシン点眼() As String
            Get
                Return ResourceManager.GetString("_硫酸ゲンタマイシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸サルブタモール() As String
            Get
                Return ResourceManager.GetString("_硫酸サルブタモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸ジベカシン() As String
            Get
                Return ResourceManager.GetString("_硫酸ジベカシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸ストレプトマイシン注() As String
            Get
                Return ResourceManager.GetString("_硫酸ストレプトマイシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸テルブタリン() As String
            Get
                Return ResourceManager.GetString("_硫酸テルブタリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシントリプシン() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシントリプシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシンフルオシノロンアセトニド() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシンフルオシノロンアセトニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシンプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシンプレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシンメチルプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシンメチルプレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシンリン酸ベタメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシンリン酸ベタメタゾンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸フラジオマイシン吉草酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("_硫酸フラジオマイシン吉草酸ベタメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸ブレオマイシン三角() As String
            Get
                Return ResourceManager.GetString("_硫酸ブレオマイシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸ポリミキシンＢ() As String
            Get
                Return ResourceManager.GetString("_硫酸ポリミキシンＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("_硫酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸モルヒネ三角() As String
            Get
                Return ResourceManager.GetString("_硫酸モルヒネ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸亜鉛() As String
            Get
                Return ResourceManager.GetString("_硫酸亜鉛", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _硫酸鉄() As String
            Get
                Return ResourceManager.GetString("_硫酸鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _神秘湯シンピトウ() As String
            Get
                Return ResourceManager.GetString("_神秘湯シンピトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _立効散リッコウサン() As String
            Get
                Return ResourceManager.GetString("_立効散リッコウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _竜眼肉リュウガンニク() As String
            Get
                Return ResourceManager.GetString("_竜眼肉リュウガンニク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _竜胆リュウタン() As String
            Get
                Return ResourceManager.GetString("_竜胆リュウタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _竜胆瀉肝湯リュウタンシャカントウ() As String
            Get
                Return ResourceManager.GetString("_竜胆瀉肝湯リュウタンシャカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _竜骨リュウコツ() As String
            Get
                Return ResourceManager.GetString("_竜骨リュウコツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _竹筎チクジョ() As String
            Get
                Return ResourceManager.GetString("_竹筎チクジョ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _竹筎温胆湯チクジョウンタントウ() As String
            Get
                Return ResourceManager.GetString("_竹筎温胆湯チクジョウンタントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _第二リン灰() As String
            Get
                Return ResourceManager.GetString("_第二リン灰", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _粳米コウベイ() As String
            Get
                Return ResourceManager.GetString("_粳米コウベイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _精製白糖ポピドンヨード() As String
            Get
                Return ResourceManager.GetString("_精製白糖ポピドンヨード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _糖液キット() As String
            Get
                Return ResourceManager.GetString("_糖液キット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _糖液注() As String
            Get
                Return ResourceManager.GetString("_糖液注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _紅参コウジン() As String
            Get
                Return ResourceManager.GetString("_紅参コウジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _紅花コウカ() As String
            Get
                Return ResourceManager.GetString("_紅花コウカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生アイナ() As String
            Get
                Return ResourceManager.GetString("_純生アイナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生アスピリン() As String
            Get
                Return ResourceManager.GetString("_純生アスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生アルミゲル() As String
            Get
                Return ResourceManager.GetString("_純生アルミゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生エフェドリン() As String
            Get
                Return ResourceManager.GetString("_純生エフェドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生スルピリン() As String
            Get
                Return ResourceManager.GetString("_純生スルピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生タンナルビン() As String
            Get
                Return ResourceManager.GetString("_純生タンナルビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生ノスカピン() As String
            Get
                Return ResourceManager.GetString("_純生ノスカピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生ルゴール() As String
            Get
                Return ResourceManager.GetString("_純生ルゴール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生乳カル() As String
            Get
                Return ResourceManager.GetString("_純生乳カル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生合成ケイ酸アルミ() As String
            Get
                Return ResourceManager.GetString("_純生合成ケイ酸アルミ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生沈炭灰() As String
            Get
                Return ResourceManager.GetString("_純生沈炭灰", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生軽カマ() As String
            Get
                Return ResourceManager.GetString("_純生軽カマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _純生重カマ() As String
            Get
                Return ResourceManager.GetString("_純生重カマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _紫根シコン() As String
            Get
                Return ResourceManager.GetString("_紫根シコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _紫雲膏シウンコウ() As String
            Get
                Return ResourceManager.GetString("_紫雲膏シウンコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _細辛サイシン() As String
            Get
                Return ResourceManager.GetString("_細辛サイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _経口用エンドキサン原末() As String
            Get
                Return ResourceManager.GetString("_経口用エンドキサン原末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _経口用エンドキサン原末三角() As String
            Get
                Return ResourceManager.GetString("_経口用エンドキサン原末三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _経口用トロンビン() As String
            Get
                Return ResourceManager.GetString("_経口用トロンビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _結合型エストロゲン() As String
            Get
                Return ResourceManager.GetString("_結合型エストロゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _結核菌熱水抽出物() As String
            Get
                Return ResourceManager.GetString("_結核菌熱水抽出物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _絨毛性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("_絨毛性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _総合アミノ酸製剤() As String
            Get
                Return ResourceManager.GetString("_総合アミノ酸製剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _縮砂シュクシャ() As String
            Get
                Return ResourceManager.GetString("_縮砂シュクシャ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _羌活キョウカツ() As String
            Get
                Return ResourceManager.GetString("_羌活キョウカツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _耐性乳酸菌() As String
            Get
                Return ResourceManager.GetString("_耐性乳酸菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肝不全用成分栄養剤() As String
            Get
                Return ResourceManager.GetString("_肝不全用成分栄養剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肝硬変用アミノ酸() As String
            Get
                Return ResourceManager.GetString("_肝硬変用アミノ酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肝臓エキスフラビンアデニンジムクレオチド() As String
            Get
                Return ResourceManager.GetString("_肝臓エキスフラビンアデニンジムクレオチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肝臓加水分解物() As String
            Get
                Return ResourceManager.GetString("_肝臓加水分解物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肺サーファクタント() As String
            Get
                Return ResourceManager.GetString("_肺サーファクタント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肺炎球菌ワクチン() As String
            Get
                Return ResourceManager.GetString("_肺炎球菌ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _肺炎球菌結合型ワクチン() As String
            Get
                Return ResourceManager.GetString("_肺炎球菌結合型ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _胃苓湯イレイトウ() As String
            Get
                Return ResourceManager.GetString("_胃苓湯イレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _胡麻ゴマ() As String
            Get
                Return ResourceManager.GetString("_胡麻ゴマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _腎不全用アミノ酸製剤() As String
            Get
                Return ResourceManager.GetString("_腎不全用アミノ酸製剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _腸癰湯チョウヨウトウ() As String
            Get
                Return ResourceManager.GetString("_腸癰湯チョウヨウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _膠飴コウイ() As String
            Get
                Return ResourceManager.GetString("_膠飴コウイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化イプラトロピウム() As String
            Get
                Return ResourceManager.GetString("_臭化イプラトロピウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化オキシトロピウム() As String
            Get
                Return ResourceManager.GetString("_臭化オキシトロピウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化カリウム() As String
            Get
                Return ResourceManager.GetString("_臭化カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化ジスチグミン() As String
            Get
                Return ResourceManager.GetString("_臭化ジスチグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化チオトロピウム水和物() As String
            Get
                Return ResourceManager.GetString("_臭化チオトロピウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化チキジウム() As String
            Get
                Return ResourceManager.GetString("_臭化チキジウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化チメピジウム() As String
            Get
                Return ResourceManager.GetString("_臭化チメピジウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化ドミフェン() As String
            Get
                Return ResourceManager.GetString("_臭化ドミフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化ナトリウム() As String
            Get
                Return ResourceManager.GetString("_臭化ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化ピリドスチグミン() As String
            Get
                Return ResourceManager.GetString("_臭化ピリドスチグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化ブチルスコポラミン() As String
            Get
                Return ResourceManager.GetString("_臭化ブチルスコポラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化ブトロピウム() As String
            Get
                Return ResourceManager.GetString("_臭化ブトロピウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化プロパンテリン() As String
            Get
                Return ResourceManager.GetString("_臭化プロパンテリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化メペンゾラート() As String
            Get
                Return ResourceManager.GetString("_臭化メペンゾラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化水素酸エレトリプタン() As String
            Get
                Return ResourceManager.GetString("_臭化水素酸エレトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化水素酸デキストロメトルファン() As String
            Get
                Return ResourceManager.GetString("_臭化水素酸デキストロメトルファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _臭化水素酸フェノテロール() As String
            Get
                Return ResourceManager.GetString("_臭化水素酸フェノテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _良姜リョウキョウ() As String
            Get
                Return ResourceManager.GetString("_良姜リョウキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _艾葉ガイヨウ() As String
            Get
                Return ResourceManager.GetString("_艾葉ガイヨウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _芍薬シャクヤク() As String
            Get
                Return ResourceManager.GetString("_芍薬シャクヤク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _芍薬甘草湯シャクヤクカンゾウトウ() As String
            Get
                Return ResourceManager.GetString("_芍薬甘草湯シャクヤクカンゾウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _芍薬甘草附子湯シャクヤクカンゾウブシトウ() As String
            Get
                Return ResourceManager.GetString("_芍薬甘草附子湯シャクヤクカンゾウブシトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _芎帰膠艾湯キュウキキョウガイトウ() As String
            Get
                Return ResourceManager.GetString("_芎帰膠艾湯キュウキキョウガイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _芎帰調血飲キュウキチョウケツイン() As String
            Get
                Return ResourceManager.GetString("_芎帰調血飲キュウキチョウケツイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _苓姜朮甘湯リョウキョウジュツカントウ() As String
            Get
                Return ResourceManager.GetString("_苓姜朮甘湯リョウキョウジュツカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _苓桂朮甘湯リョウケイジュツカントウ() As String
            Get
                Return ResourceManager.GetString("_苓桂朮甘湯リョウケイジュツカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _苓甘姜味辛夏仁湯リョウカンキョウミシンゲニントウ() As String
            Get
                Return ResourceManager.GetString("_苓甘姜味辛夏仁湯リョウカンキョウミシンゲニントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _苦參クジン() As String
            Get
                Return ResourceManager.GetString("_苦參クジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茯苓ブクリョウ() As String
            Get
                Return ResourceManager.GetString("_茯苓ブクリョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茯苓飲ブクリョウイン() As String
            Get
                Return ResourceManager.GetString("_茯苓飲ブクリョウイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茯苓飲合半夏厚朴湯ブクリョウインゴウハンゲコウボクトウ() As String
            Get
                Return ResourceManager.GetString("_茯苓飲合半夏厚朴湯ブクリョウインゴウハンゲコウボクトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茴香ウイキョウ() As String
            Get
                Return ResourceManager.GetString("_茴香ウイキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茵蔯五苓散インチンゴレイサン() As String
            Get
                Return ResourceManager.GetString("_茵蔯五苓散インチンゴレイサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茵蔯蒿湯インチンコウトウ() As String
            Get
                Return ResourceManager.GetString("_茵蔯蒿湯インチンコウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _茵陳蒿インチンコウ() As String
            Get
                Return ResourceManager.GetString("_茵陳蒿インチンコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _荊芥ケイガイ() As String
            Get
                Return ResourceManager.GetString("_荊芥ケイガイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _荊芥連翹湯ケイガイレンギョウトウ() As String
            Get
                Return ResourceManager.GetString("_荊芥連翹湯ケイガイレンギョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _菊花キッカ() As String
            Get
                Return ResourceManager.GetString("_菊花キッカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _葉酸() As String
            Get
                Return ResourceManager.GetString("_葉酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _葛根カッコン() As String
            Get
                Return ResourceManager.GetString("_葛根カッコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _葛根加朮附湯カッコンカジュツブトウ() As String
            Get
                Return ResourceManager.GetString("_葛根加朮附湯カッコンカジュツブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _葛根湯カッコントウ() As String
            Get
                Return ResourceManager.GetString("_葛根湯カッコントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _葛根湯加川芎辛夷カッコントウカセンキュウシンイ() As String
            Get
                Return ResourceManager.GetString("_葛根湯加川芎辛夷カッコントウカセンキュウシンイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _蒺藜子シツリシ() As String
            Get
                Return ResourceManager.GetString("_蒺藜子シツリシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _蒼朮ソウジュツ() As String
            Get
                Return ResourceManager.GetString("_蒼朮ソウジュツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _蓮肉レンニク() As String
            Get
                Return ResourceManager.GetString("_蓮肉レンニク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _薄荷ハッカ() As String
            Get
                Return ResourceManager.GetString("_薄荷ハッカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _薏苡仁ヨクイニン() As String
            Get
                Return ResourceManager.GetString("_薏苡仁ヨクイニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _薏苡仁湯ヨクイニントウ() As String
            Get
                Return ResourceManager.GetString("_薏苡仁湯ヨクイニントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _薬用炭() As String
            Get
                Return ResourceManager.GetString("_薬用炭", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
